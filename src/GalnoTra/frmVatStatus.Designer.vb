Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVatStatus
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Windows Form Designer generated code"
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVatStatus))
        Label1 = New DmsLabel()
        Label2 = New DmsLabel()
        Label3 = New DmsLabel()
        DmsTextBox1 = New DmsTextBox()
        DmsTextBox2 = New DmsTextBox()
        DmsTextBox3 = New DmsTextBox()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New Point(24, 494)
        StatusBar1.Size = New Size(656, 24)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' Label1
        ' 
        Label1.FlatStyle = FlatStyle.Flat
        Label1.ImageAlign = Nothing
        Label1.Location = New Point(24, 32)
        Label1.Name = "Label1"
        Label1.Size = New Size(105, 13)
        Label1.TabIndex = 1
        Label1.Text = "Current Quarter Start"
        Label1.TextAlign = Nothing
        ' 
        ' Label2
        ' 
        Label2.FlatStyle = FlatStyle.Flat
        Label2.ImageAlign = Nothing
        Label2.Location = New Point(24, 112)
        Label2.Name = "Label2"
        Label2.Size = New Size(113, 13)
        Label2.TabIndex = 2
        Label2.Text = "Last Quarter Closed On"
        Label2.TextAlign = Nothing
        ' 
        ' Label3
        ' 
        Label3.FlatStyle = FlatStyle.Flat
        Label3.ImageAlign = Nothing
        Label3.Location = New Point(24, 72)
        Label3.Name = "Label3"
        Label3.Size = New Size(99, 13)
        Label3.TabIndex = 3
        Label3.Text = "Current Quarter End"
        Label3.TextAlign = Nothing
        ' 
        ' DmsTextBox1
        ' 
        DmsTextBox1.Amc = 1
        DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DmsTextBox1.Appearance.Options.UseFont = True
        DmsTextBox1.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.Enabled = False
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        DmsTextBox1.Location = New Point(168, 32)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        DmsTextBox1.Name = "DmsTextBox1"
        DmsTextBox1.Password = False
        DmsTextBox1.RecordName = "Vat"
        DmsTextBox1.SelectionStart = CType(0, Object)
        DmsTextBox1.Size = New Size(120, 24)
        DmsTextBox1.Svmc = 0
        DmsTextBox1.TabIndex = 4
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date__dd_mm_yyyy_
        DmsTextBox1.Vmc = 0
        ' 
        ' DmsTextBox2
        ' 
        DmsTextBox2.Amc = 3
        DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DmsTextBox2.Appearance.Options.UseFont = True
        DmsTextBox2.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox2.DmsDataControl = Nothing
        DmsTextBox2.Enabled = False
        DmsTextBox2.IsModified = False
        DmsTextBox2.IsSage = False
        DmsTextBox2.Location = New Point(168, 112)
        DmsTextBox2.MultiLine = False
        DmsTextBox2.MultiLineSeperator = "ü"
        DmsTextBox2.Name = "DmsTextBox2"
        DmsTextBox2.Password = False
        DmsTextBox2.RecordName = "Vat"
        DmsTextBox2.SelectionStart = CType(0, Object)
        DmsTextBox2.Size = New Size(120, 24)
        DmsTextBox2.Svmc = 0
        DmsTextBox2.TabIndex = 5
        DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date__dd_mm_yyyy_
        DmsTextBox2.Vmc = 0
        ' 
        ' DmsTextBox3
        ' 
        DmsTextBox3.Amc = 2
        DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DmsTextBox3.Appearance.Options.UseFont = True
        DmsTextBox3.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox3.DmsDataControl = Nothing
        DmsTextBox3.Enabled = False
        DmsTextBox3.IsModified = False
        DmsTextBox3.IsSage = False
        DmsTextBox3.Location = New Point(168, 72)
        DmsTextBox3.MultiLine = False
        DmsTextBox3.MultiLineSeperator = "ü"
        DmsTextBox3.Name = "DmsTextBox3"
        DmsTextBox3.Password = False
        DmsTextBox3.RecordName = "Vat"
        DmsTextBox3.SelectionStart = CType(0, Object)
        DmsTextBox3.Size = New Size(120, 24)
        DmsTextBox3.Svmc = 0
        DmsTextBox3.TabIndex = 6
        DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date__dd_mm_yyyy_
        DmsTextBox3.Vmc = 0
        ' 
        ' frmVatStatus
        ' 
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(656, 518)
        Controls.Add(DmsTextBox3)
        Controls.Add(DmsTextBox2)
        Controls.Add(DmsTextBox1)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "frmVatStatus"
        Text = "Status"
        Controls.SetChildIndex(Label1, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(Label2, 0)
        Controls.SetChildIndex(Label3, 0)
        Controls.SetChildIndex(DmsTextBox1, 0)
        Controls.SetChildIndex(DmsTextBox2, 0)
        Controls.SetChildIndex(DmsTextBox3, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub

#End Region

End Class
