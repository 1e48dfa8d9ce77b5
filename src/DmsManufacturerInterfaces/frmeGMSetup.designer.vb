<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmeGMSetup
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
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmeGMSetup))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 222)
        Me.StatusBar1.Size = New System.Drawing.Size(440, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Integration Type"
        Me.Label1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = CType(3, Short)
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Using e-GM Front End", "Interface to Franchise e-GM Hub", "None"}
        Me.DmsLookup1.DmsRecordName = "garsaTro"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(112, 32)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(288, 24)
        Me.DmsLookup1.Svmc = CType(0, Short)
        Me.DmsLookup1.TabIndex = 2
        Me.DmsLookup1.Value = New String() {"1", "2", "0"}
        Me.DmsLookup1.Vmc = CType(0, Short)
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Login"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = CType(1, Short)
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 72)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "garsaTro"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = CType(0, Short)
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = CType(2, Short)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(112, 112)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = True
        Me.DmsTextBox2.RecordName = "garsaTro"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox2.Svmc = CType(0, Short)
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = CType(0, Short)
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Password"
        Me.Label3.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(112, 160)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmeGMSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 246)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmeGMSetup"
        Me.Text = "e-GoodManners Setup"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
