<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoTraderFeedSetup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoTraderFeedSetup))
        Me.btnClose = New DorleVo.DmsButton()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.txtBranchNotes = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.txtFeedId = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 401)
        Me.StatusBar1.Size = New System.Drawing.Size(107, 0)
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
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(332, 298)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Save"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.DmsLabel6)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl2.Controls.Add(Me.DmsLabel4)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl2.Controls.Add(Me.DmsLabel1)
        Me.GroupControl2.Controls.Add(Me.DmsLabel2)
        Me.GroupControl2.Controls.Add(Me.DmsLabel3)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 9)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(398, 176)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "FTP  Settings"
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(20, 141)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(38, 13)
        Me.DmsLabel6.TabIndex = 18
        Me.DmsLabel6.Text = "API Key"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(137, 140)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "atFeedSettings"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(147, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(20, 113)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(73, 13)
        Me.DmsLabel4.TabIndex = 16
        Me.DmsLabel4.Text = "Feed File Name"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(137, 112)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "atFeedSettings"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(147, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(137, 85)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "atFeedSettings"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(147, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(137, 58)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "atFeedSettings"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(147, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(137, 30)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "atFeedSettings"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(245, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(19, 32)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(62, 13)
        Me.DmsLabel1.TabIndex = 12
        Me.DmsLabel1.Text = "Server Name"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(17, 61)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(55, 13)
        Me.DmsLabel2.TabIndex = 13
        Me.DmsLabel2.Text = " User Name"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(20, 87)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel3.TabIndex = 14
        Me.DmsLabel3.Text = "Password"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtBranchNotes)
        Me.GroupControl1.Controls.Add(Me.DmsLabel5)
        Me.GroupControl1.Controls.Add(Me.txtFeedId)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 193)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(398, 96)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Branch Settings"
        '
        'txtBranchNotes
        '
        Me.txtBranchNotes.Amc = 8
        Me.txtBranchNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranchNotes.Appearance.Options.UseFont = True
        Me.txtBranchNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBranchNotes.DmsDataControl = Nothing
        Me.txtBranchNotes.IsModified = False
        Me.txtBranchNotes.IsSage = False
        Me.txtBranchNotes.Location = New System.Drawing.Point(137, 58)
        Me.txtBranchNotes.MultiLine = False
        Me.txtBranchNotes.MultiLineSeperator = "@SVM"
        Me.txtBranchNotes.Name = "txtBranchNotes"
        Me.txtBranchNotes.Password = False
        Me.txtBranchNotes.RecordName = "atFeedSettings"
        Me.txtBranchNotes.SelectionStart = 0
        Me.txtBranchNotes.Size = New System.Drawing.Size(245, 23)
        Me.txtBranchNotes.Svmc = 0
        Me.txtBranchNotes.TabIndex = 7
        Me.txtBranchNotes.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.txtBranchNotes.Vmc = 0
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(20, 60)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(97, 13)
        Me.DmsLabel5.TabIndex = 13
        Me.DmsLabel5.Text = "Branch Specific Text"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'txtFeedId
        '
        Me.txtFeedId.Amc = 7
        Me.txtFeedId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeedId.Appearance.Options.UseFont = True
        Me.txtFeedId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFeedId.DmsDataControl = Nothing
        Me.txtFeedId.IsModified = False
        Me.txtFeedId.IsSage = False
        Me.txtFeedId.Location = New System.Drawing.Point(137, 30)
        Me.txtFeedId.MultiLine = False
        Me.txtFeedId.MultiLineSeperator = "ü"
        Me.txtFeedId.Name = "txtFeedId"
        Me.txtFeedId.Password = False
        Me.txtFeedId.RecordName = "atFeedSettings"
        Me.txtFeedId.SelectionStart = 0
        Me.txtFeedId.Size = New System.Drawing.Size(147, 24)
        Me.txtFeedId.Svmc = 0
        Me.txtFeedId.TabIndex = 6
        Me.txtFeedId.Type = DorleVo.DmsTextBox.DataType.[Default]
        Me.txtFeedId.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(20, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Feed Id"
        Me.Label8.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 9
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(24, 300)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Feed Enabled"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "atFeedSettings"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(133, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 8
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'frmAutoTraderFeedSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 334)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAutoTraderFeedSetup"
        Me.Text = "AutoTrader Flexible Feed Setup"
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents txtFeedId As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents txtBranchNotes As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
End Class
