<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsRenameBinLocs
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dmsTxtSearchFor As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsBtnFind As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtReplace As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnReplace As DorleVo.DmsButton
    Friend WithEvents chkEquals As System.Windows.Forms.CheckBox
    Friend WithEvents chkSW As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfo As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsRenameBinLocs))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New DorleVo.DmsLabel
        Me.lblInfo = New DorleVo.DmsLabel
        Me.chkSW = New System.Windows.Forms.CheckBox
        Me.chkEquals = New System.Windows.Forms.CheckBox
        Me.dmsBtnFind = New DorleVo.DmsButton
        Me.Label1 = New DorleVo.DmsLabel
        Me.dmsTxtSearchFor = New DorleVo.DmsTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dmsBtnReplace = New DorleVo.DmsButton
        Me.dmsTxtReplace = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 618)
        Me.StatusBar1.Size = New System.Drawing.Size(776, 24)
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
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblInfo)
        Me.Panel1.Controls.Add(Me.chkSW)
        Me.Panel1.Controls.Add(Me.chkEquals)
        Me.Panel1.Controls.Add(Me.dmsBtnFind)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dmsTxtSearchFor)
        Me.Panel1.Location = New System.Drawing.Point(8, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 142)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(320, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "* Case Sensitive Search"
        Me.Label2.TextAlign = Nothing
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Appearance.Options.UseFont = True
        Me.lblInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInfo.ImageAlign = Nothing
        Me.lblInfo.Location = New System.Drawing.Point(56, 56)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(19, 16)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "Bin"
        Me.lblInfo.TextAlign = Nothing
        '
        'chkSW
        '
        Me.chkSW.Location = New System.Drawing.Point(280, 16)
        Me.chkSW.Name = "chkSW"
        Me.chkSW.Size = New System.Drawing.Size(96, 16)
        Me.chkSW.TabIndex = 6
        Me.chkSW.Text = "Starts With"
        '
        'chkEquals
        '
        Me.chkEquals.Checked = True
        Me.chkEquals.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEquals.Location = New System.Drawing.Point(208, 16)
        Me.chkEquals.Name = "chkEquals"
        Me.chkEquals.Size = New System.Drawing.Size(64, 16)
        Me.chkEquals.TabIndex = 5
        Me.chkEquals.Text = "Equals"
        '
        'dmsBtnFind
        '
        Me.dmsBtnFind.DefaultButton = False
        Me.dmsBtnFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnFind.Location = New System.Drawing.Point(384, 16)
        Me.dmsBtnFind.Name = "dmsBtnFind"
        Me.dmsBtnFind.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnFind.TabIndex = 2
        Me.dmsBtnFind.Text = "Search"
        Me.dmsBtnFind.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Bin"
        Me.Label1.TextAlign = Nothing
        '
        'dmsTxtSearchFor
        '
        Me.dmsTxtSearchFor.Amc = 2
        Me.dmsTxtSearchFor.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtSearchFor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtSearchFor.IsSage = False
        Me.dmsTxtSearchFor.Location = New System.Drawing.Point(56, 16)
        Me.dmsTxtSearchFor.MultiLine = False
        Me.dmsTxtSearchFor.MultiLineSeperator = "ü"
        Me.dmsTxtSearchFor.Name = "dmsTxtSearchFor"
        Me.dmsTxtSearchFor.Password = False
        Me.dmsTxtSearchFor.RecordName = "data"
        Me.dmsTxtSearchFor.SelectionStart = 0
        Me.dmsTxtSearchFor.Size = New System.Drawing.Size(136, 24)
        Me.dmsTxtSearchFor.Svmc = 0
        Me.dmsTxtSearchFor.TabIndex = 0
        Me.dmsTxtSearchFor.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.dmsTxtSearchFor.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 176)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search For..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dmsBtnReplace)
        Me.GroupBox2.Controls.Add(Me.dmsTxtReplace)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 88)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Replace With..."
        '
        'dmsBtnReplace
        '
        Me.dmsBtnReplace.DefaultButton = False
        Me.dmsBtnReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnReplace.Location = New System.Drawing.Point(400, 32)
        Me.dmsBtnReplace.Name = "dmsBtnReplace"
        Me.dmsBtnReplace.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnReplace.TabIndex = 4
        Me.dmsBtnReplace.Text = "Replace"
        Me.dmsBtnReplace.UseVisualStyleBackColor = False
        '
        'dmsTxtReplace
        '
        Me.dmsTxtReplace.Amc = 5
        Me.dmsTxtReplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtReplace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtReplace.IsSage = False
        Me.dmsTxtReplace.Location = New System.Drawing.Point(64, 32)
        Me.dmsTxtReplace.MultiLine = False
        Me.dmsTxtReplace.MultiLineSeperator = "ü"
        Me.dmsTxtReplace.Name = "dmsTxtReplace"
        Me.dmsTxtReplace.Password = False
        Me.dmsTxtReplace.RecordName = "data"
        Me.dmsTxtReplace.SelectionStart = 0
        Me.dmsTxtReplace.Size = New System.Drawing.Size(192, 24)
        Me.dmsTxtReplace.Svmc = 0
        Me.dmsTxtReplace.TabIndex = 3
        Me.dmsTxtReplace.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.dmsTxtReplace.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(32, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Bin"
        Me.Label3.TextAlign = Nothing
        '
        'frmPartsRenameBinLocs
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 304)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPartsRenameBinLocs"
        Me.Text = "Find and Rename Bin Location"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
