<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdoptVehicle
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnAdopt As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdoptVehicle))
        Label1 = New DorleVo.DmsLabel()
        DmsTextBox1 = New DorleVo.DmsTextBox()
        btnAdopt = New DorleVo.DmsButton()
        btnCancel = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New Point(34, 134)
        StatusBar1.Size = New Size(341, 30)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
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
        Label1.Location = New Point(38, 33)
        Label1.Name = "Label1"
        Label1.Size = New Size(80, 16)
        Label1.TabIndex = 1
        Label1.Text = "Adoption Date"
        Label1.TextAlign = Nothing
        ' 
        ' DmsTextBox1
        ' 
        DmsTextBox1.Amc = 2
        DmsTextBox1.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox1.Appearance.Options.UseFont = True
        DmsTextBox1.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        DmsTextBox1.Location = New Point(160, 31)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        DmsTextBox1.Name = "DmsTextBox1"
        DmsTextBox1.Password = False
        DmsTextBox1.RecordName = "Data"
        DmsTextBox1.SelectionStart = 0
        DmsTextBox1.Size = New Size(156, 29)
        DmsTextBox1.Svmc = 0
        DmsTextBox1.TabIndex = 1
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox1.Vmc = 0
        ' 
        ' btnAdopt
        ' 
        btnAdopt.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnAdopt.Appearance.Options.UseFont = True
        btnAdopt.DefaultButton = False
        btnAdopt.FlatStyle = FlatStyle.Flat
        btnAdopt.Location = New Point(202, 89)
        btnAdopt.Name = "btnAdopt"
        btnAdopt.Size = New Size(105, 28)
        btnAdopt.TabIndex = 2
        btnAdopt.Text = "Adopt"
        btnAdopt.UseVisualStyleBackColor = False
        ' 
        ' btnCancel
        ' 
        btnCancel.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnCancel.Appearance.Options.UseFont = True
        btnCancel.DefaultButton = False
        btnCancel.FlatStyle = FlatStyle.Flat
        btnCancel.Location = New Point(38, 89)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(105, 28)
        btnCancel.TabIndex = 3
        btnCancel.Text = "Cancel"
        btnCancel.UseVisualStyleBackColor = False
        ' 
        ' frmAdoptVehicle
        ' 
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(7, 16)
        ClientSize = New Size(366, 133)
        Controls.Add(btnCancel)
        Controls.Add(btnAdopt)
        Controls.Add(DmsTextBox1)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "frmAdoptVehicle"
        Text = "Adopt Vehicle"
        Controls.SetChildIndex(Label1, 0)
        Controls.SetChildIndex(DmsTextBox1, 0)
        Controls.SetChildIndex(btnAdopt, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(btnCancel, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
