Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClickToMailTemplates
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

  Friend WithEvents Label1 As DmsLabel
  Friend WithEvents lblServerDirectory As DmsLabel
  Friend WithEvents Label2 As DmsLabel
  Friend WithEvents tblTemplates As DmsTable
  Friend WithEvents DmsButton1 As DmsButton
  Friend WithEvents DmsButton2 As DmsButton
  Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
  Friend WithEvents GroupBox1 As GroupBox
  Friend WithEvents Proofing As GroupBox
  Friend WithEvents Label3 As DmsLabel
  Friend WithEvents lvwTemplates As ListView
  Friend WithEvents ColumnHeader1 As ColumnHeader
  Friend WithEvents ColumnHeader2 As ColumnHeader
  Friend WithEvents lvwFields As ListView
  Friend WithEvents ColumnHeader3 As ColumnHeader
  Friend WithEvents ColumnHeader4 As ColumnHeader
  Friend WithEvents Label4 As DmsLabel
  Friend WithEvents DmsButton3 As DmsButton
  Friend WithEvents DmsButton4 As DmsButton
  Friend WithEvents Label5 As DmsLabel
  Friend WithEvents Label6 As DmsLabel
  Friend WithEvents DmsTextBox1 As DmsTextBox
  Friend WithEvents DmsTextBox2 As DmsTextBox
  Friend WithEvents DmsButton5 As DmsButton
  Friend WithEvents Label7 As DmsLabel
  Friend WithEvents txtDiagnostics As TextBox
  Friend WithEvents DmsButton6 As DmsButton
  Friend WithEvents Label8 As DmsLabel
  Friend WithEvents DmsTextBox3 As DmsTextBox
  Friend WithEvents DmsButton7 As DmsButton

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClickToMailTemplates))
    Me.Label1 = New DorleVo.DmsLabel
    Me.lblServerDirectory = New DorleVo.DmsLabel
    Me.Label2 = New DorleVo.DmsLabel
    Me.tblTemplates = New DorleVo.DmsTable
    Me.DmsButton1 = New DorleVo.DmsButton
    Me.DmsButton2 = New DorleVo.DmsButton
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.DmsButton7 = New DorleVo.DmsButton
    Me.Proofing = New System.Windows.Forms.GroupBox
    Me.DmsTextBox3 = New DorleVo.DmsTextBox
    Me.Label8 = New DorleVo.DmsLabel
    Me.DmsButton6 = New DorleVo.DmsButton
    Me.txtDiagnostics = New System.Windows.Forms.TextBox
    Me.Label7 = New DorleVo.DmsLabel
    Me.DmsButton5 = New DorleVo.DmsButton
    Me.DmsTextBox2 = New DorleVo.DmsTextBox
    Me.DmsTextBox1 = New DorleVo.DmsTextBox
    Me.Label6 = New DorleVo.DmsLabel
    Me.Label5 = New DorleVo.DmsLabel
    Me.DmsButton4 = New DorleVo.DmsButton
    Me.DmsButton3 = New DorleVo.DmsButton
    Me.Label4 = New DorleVo.DmsLabel
    Me.lvwFields = New System.Windows.Forms.ListView
    Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
    Me.lvwTemplates = New System.Windows.Forms.ListView
    Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
    Me.Label3 = New DorleVo.DmsLabel
    Me.GroupBox1.SuspendLayout()
    Me.Proofing.SuspendLayout()
    Me.SuspendLayout()
    '
    'StatusBar1
    '
    Me.StatusBar1.Location = New System.Drawing.Point(24, 728)
    Me.StatusBar1.Size = New System.Drawing.Size(568, 24)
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
    Me.Label1.Size = New System.Drawing.Size(79, 13)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Server Directory"
    Me.Label1.TextAlign = "MiddleLeft"
    '
    'lblServerDirectory
    '
    Me.lblServerDirectory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblServerDirectory.Appearance.Options.UseFont = True
    Me.lblServerDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblServerDirectory.ImageAlign = Nothing
    Me.lblServerDirectory.Location = New System.Drawing.Point(120, 32)
    Me.lblServerDirectory.Name = "lblServerDirectory"
    Me.lblServerDirectory.Size = New System.Drawing.Size(113, 16)
    Me.lblServerDirectory.TabIndex = 2
    Me.lblServerDirectory.Text = "Server Directory"
    Me.lblServerDirectory.TextAlign = "MiddleLeft"
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(16, 56)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(95, 13)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Available Templates"
    Me.Label2.TextAlign = "MiddleLeft"
    '
    'tblTemplates
    '
    Me.tblTemplates.AllowManualSort = False
    Me.tblTemplates.AllowMultiSelect = False
    Me.tblTemplates.Backcolor = System.Drawing.Color.Empty
    Me.tblTemplates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tblTemplates.Checked = False
    Me.tblTemplates.Cols = 2
    Me.tblTemplates.ColumnAutoSize = True
    Me.tblTemplates.DmsDataControl = Nothing
    Me.tblTemplates.Location = New System.Drawing.Point(16, 72)
    Me.tblTemplates.Name = "tblTemplates"
    Me.tblTemplates.NoRefresh = False
    Me.tblTemplates.Size = New System.Drawing.Size(312, 72)
    Me.tblTemplates.TabIndex = 1
    Me.tblTemplates.TableStyle = DorleVo.DmsTable.Style.Classic
    '
    'DmsButton1
    '
    Me.DmsButton1.DefaultButton = False
    Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton1.Location = New System.Drawing.Point(480, 696)
    Me.DmsButton1.Name = "DmsButton1"
    Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
    Me.DmsButton1.TabIndex = 13
    Me.DmsButton1.Text = "Close"
    Me.DmsButton1.UseVisualStyleBackColor = False
    '
    'DmsButton2
    '
    Me.DmsButton2.DefaultButton = False
    Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton2.Location = New System.Drawing.Point(392, 120)
    Me.DmsButton2.Name = "DmsButton2"
    Me.DmsButton2.Size = New System.Drawing.Size(120, 23)
    Me.DmsButton2.TabIndex = 2
    Me.DmsButton2.Text = "Overwrite"
    Me.DmsButton2.UseVisualStyleBackColor = False
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.Title = "Open Local Template"
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.DmsButton7)
    Me.GroupBox1.Controls.Add(Me.DmsButton2)
    Me.GroupBox1.Controls.Add(Me.lblServerDirectory)
    Me.GroupBox1.Controls.Add(Me.Label2)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Controls.Add(Me.tblTemplates)
    Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(552, 160)
    Me.GroupBox1.TabIndex = 7
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Template Management"
    '
    'DmsButton7
    '
    Me.DmsButton7.DefaultButton = False
    Me.DmsButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton7.Location = New System.Drawing.Point(392, 88)
    Me.DmsButton7.Name = "DmsButton7"
    Me.DmsButton7.Size = New System.Drawing.Size(120, 23)
    Me.DmsButton7.TabIndex = 4
    Me.DmsButton7.Text = "Online Config"
    Me.DmsButton7.UseVisualStyleBackColor = False
    '
    'Proofing
    '
    Me.Proofing.Controls.Add(Me.DmsTextBox3)
    Me.Proofing.Controls.Add(Me.Label8)
    Me.Proofing.Controls.Add(Me.DmsButton6)
    Me.Proofing.Controls.Add(Me.txtDiagnostics)
    Me.Proofing.Controls.Add(Me.Label7)
    Me.Proofing.Controls.Add(Me.DmsButton5)
    Me.Proofing.Controls.Add(Me.DmsTextBox2)
    Me.Proofing.Controls.Add(Me.DmsTextBox1)
    Me.Proofing.Controls.Add(Me.Label6)
    Me.Proofing.Controls.Add(Me.Label5)
    Me.Proofing.Controls.Add(Me.DmsButton4)
    Me.Proofing.Controls.Add(Me.DmsButton3)
    Me.Proofing.Controls.Add(Me.Label4)
    Me.Proofing.Controls.Add(Me.lvwFields)
    Me.Proofing.Controls.Add(Me.lvwTemplates)
    Me.Proofing.Controls.Add(Me.Label3)
    Me.Proofing.Location = New System.Drawing.Point(8, 176)
    Me.Proofing.Name = "Proofing"
    Me.Proofing.Size = New System.Drawing.Size(552, 512)
    Me.Proofing.TabIndex = 8
    Me.Proofing.TabStop = False
    Me.Proofing.Text = "Proofing"
    '
    'DmsTextBox3
    '
    Me.DmsTextBox3.Amc = 3
    Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox3.IsSage = False
    Me.DmsTextBox3.Location = New System.Drawing.Point(16, 344)
    Me.DmsTextBox3.MultiLine = False
    Me.DmsTextBox3.MultiLineSeperator = "ü"
    Me.DmsTextBox3.Name = "DmsTextBox3"
    Me.DmsTextBox3.Password = False
    Me.DmsTextBox3.RecordName = "fields"
    Me.DmsTextBox3.SelectionStart = 0
    Me.DmsTextBox3.Size = New System.Drawing.Size(312, 24)
    Me.DmsTextBox3.Svmc = 0
    Me.DmsTextBox3.TabIndex = 11
    Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
    Me.DmsTextBox3.Vmc = 0
    '
    'Label8
    '
    Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label8.ImageAlign = Nothing
    Me.Label8.Location = New System.Drawing.Point(16, 328)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(187, 13)
    Me.Label8.TabIndex = 17
    Me.Label8.Text = "Email Notifications To (this screen only)"
    Me.Label8.TextAlign = "MiddleLeft"
    '
    'DmsButton6
    '
    Me.DmsButton6.DefaultButton = False
    Me.DmsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton6.Location = New System.Drawing.Point(392, 40)
    Me.DmsButton6.Name = "DmsButton6"
    Me.DmsButton6.Size = New System.Drawing.Size(120, 23)
    Me.DmsButton6.TabIndex = 4
    Me.DmsButton6.Text = "Default Fields"
    Me.DmsButton6.UseVisualStyleBackColor = False
    '
    'txtDiagnostics
    '
    Me.txtDiagnostics.BackColor = System.Drawing.Color.WhiteSmoke
    Me.txtDiagnostics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDiagnostics.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDiagnostics.Location = New System.Drawing.Point(16, 400)
    Me.txtDiagnostics.Multiline = True
    Me.txtDiagnostics.Name = "txtDiagnostics"
    Me.txtDiagnostics.ReadOnly = True
    Me.txtDiagnostics.ScrollBars = System.Windows.Forms.ScrollBars.Both
    Me.txtDiagnostics.Size = New System.Drawing.Size(520, 104)
    Me.txtDiagnostics.TabIndex = 12
    '
    'Label7
    '
    Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label7.ImageAlign = Nothing
    Me.Label7.Location = New System.Drawing.Point(16, 384)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(116, 13)
    Me.Label7.TabIndex = 14
    Me.Label7.Text = "Click-To-Mail Diagnostics"
    Me.Label7.TextAlign = "MiddleLeft"
    '
    'DmsButton5
    '
    Me.DmsButton5.DefaultButton = False
    Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton5.Location = New System.Drawing.Point(384, 280)
    Me.DmsButton5.Name = "DmsButton5"
    Me.DmsButton5.Size = New System.Drawing.Size(128, 23)
    Me.DmsButton5.TabIndex = 10
    Me.DmsButton5.Text = "Generate Proof"
    Me.DmsButton5.UseVisualStyleBackColor = False
    '
    'DmsTextBox2
    '
    Me.DmsTextBox2.Amc = 2
    Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox2.IsSage = False
    Me.DmsTextBox2.Location = New System.Drawing.Point(384, 184)
    Me.DmsTextBox2.MultiLine = False
    Me.DmsTextBox2.MultiLineSeperator = "ü"
    Me.DmsTextBox2.Name = "DmsTextBox2"
    Me.DmsTextBox2.Password = False
    Me.DmsTextBox2.RecordName = "fields"
    Me.DmsTextBox2.SelectionStart = 0
    Me.DmsTextBox2.Size = New System.Drawing.Size(128, 24)
    Me.DmsTextBox2.Svmc = 0
    Me.DmsTextBox2.TabIndex = 7
    Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
    Me.DmsTextBox2.Vmc = 0
    '
    'DmsTextBox1
    '
    Me.DmsTextBox1.Amc = 1
    Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox1.IsSage = False
    Me.DmsTextBox1.Location = New System.Drawing.Point(384, 160)
    Me.DmsTextBox1.MultiLine = False
    Me.DmsTextBox1.MultiLineSeperator = "ü"
    Me.DmsTextBox1.Name = "DmsTextBox1"
    Me.DmsTextBox1.Password = False
    Me.DmsTextBox1.RecordName = "fields"
    Me.DmsTextBox1.SelectionStart = 0
    Me.DmsTextBox1.Size = New System.Drawing.Size(128, 24)
    Me.DmsTextBox1.Svmc = 0
    Me.DmsTextBox1.TabIndex = 6
    Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
    Me.DmsTextBox1.Vmc = 0
    '
    'Label6
    '
    Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label6.ImageAlign = Nothing
    Me.Label6.Location = New System.Drawing.Point(336, 184)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(34, 13)
    Me.Label6.TabIndex = 10
    Me.Label6.Text = "Sample"
    Me.Label6.TextAlign = "MiddleLeft"
    '
    'Label5
    '
    Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label5.ImageAlign = Nothing
    Me.Label5.Location = New System.Drawing.Point(344, 160)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(22, 13)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "Field"
    Me.Label5.TextAlign = "MiddleLeft"
    '
    'DmsButton4
    '
    Me.DmsButton4.DefaultButton = False
    Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton4.Location = New System.Drawing.Point(384, 248)
    Me.DmsButton4.Name = "DmsButton4"
    Me.DmsButton4.Size = New System.Drawing.Size(128, 23)
    Me.DmsButton4.TabIndex = 9
    Me.DmsButton4.Text = "Remove"
    Me.DmsButton4.UseVisualStyleBackColor = False
    '
    'DmsButton3
    '
    Me.DmsButton3.DefaultButton = False
    Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsButton3.Location = New System.Drawing.Point(384, 216)
    Me.DmsButton3.Name = "DmsButton3"
    Me.DmsButton3.Size = New System.Drawing.Size(128, 23)
    Me.DmsButton3.TabIndex = 8
    Me.DmsButton3.Text = "Add / Update"
    Me.DmsButton3.UseVisualStyleBackColor = False
    '
    'Label4
    '
    Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label4.ImageAlign = Nothing
    Me.Label4.Location = New System.Drawing.Point(16, 128)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(27, 13)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "Fields"
    Me.Label4.TextAlign = "MiddleLeft"
    '
    'lvwFields
    '
    Me.lvwFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lvwFields.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
    Me.lvwFields.FullRowSelect = True
    Me.lvwFields.Location = New System.Drawing.Point(16, 144)
    Me.lvwFields.MultiSelect = False
    Me.lvwFields.Name = "lvwFields"
    Me.lvwFields.Size = New System.Drawing.Size(312, 160)
    Me.lvwFields.TabIndex = 5
    Me.lvwFields.UseCompatibleStateImageBehavior = False
    Me.lvwFields.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader3
    '
    Me.ColumnHeader3.Text = "Field"
    Me.ColumnHeader3.Width = 87
    '
    'ColumnHeader4
    '
    Me.ColumnHeader4.Text = "Sample"
    Me.ColumnHeader4.Width = 217
    '
    'lvwTemplates
    '
    Me.lvwTemplates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lvwTemplates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
    Me.lvwTemplates.FullRowSelect = True
    Me.lvwTemplates.Location = New System.Drawing.Point(16, 40)
    Me.lvwTemplates.MultiSelect = False
    Me.lvwTemplates.Name = "lvwTemplates"
    Me.lvwTemplates.Size = New System.Drawing.Size(312, 80)
    Me.lvwTemplates.TabIndex = 3
    Me.lvwTemplates.UseCompatibleStateImageBehavior = False
    Me.lvwTemplates.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader1
    '
    Me.ColumnHeader1.Text = "Reminder Type"
    Me.ColumnHeader1.Width = 121
    '
    'ColumnHeader2
    '
    Me.ColumnHeader2.Text = "Filename"
    Me.ColumnHeader2.Width = 182
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(16, 24)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(160, 13)
    Me.Label3.TabIndex = 2
    Me.Label3.Text = "Template (Please Select to Proof)"
    Me.Label3.TextAlign = "MiddleLeft"
    '
    'frmClickToMailTemplates
    '
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(568, 730)
    Me.Controls.Add(Me.Proofing)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.DmsButton1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Name = "frmClickToMailTemplates"
    Me.Text = "Manage Click-To-Mail Templates"
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.DmsButton1, 0)
    Me.Controls.SetChildIndex(Me.GroupBox1, 0)
    Me.Controls.SetChildIndex(Me.Proofing, 0)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.Proofing.ResumeLayout(False)
    Me.Proofing.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
End Class
