<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
  Inherits DorleVo.frmDmsBase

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
    Me.Label1 = New DorleVo.DmsLabel()
    Me.Label2 = New DorleVo.DmsLabel()
    Me.Label3 = New DorleVo.DmsLabel()
    Me.Label4 = New DorleVo.DmsLabel()
    Me.Label5 = New DorleVo.DmsLabel()
    Me.btnSend = New DorleVo.DmsButton()
    Me.txtTo = New DorleVo.DmsTextBox()
    Me.DmsTextBox2 = New DorleVo.DmsTextBox()
    Me.DmsTextBox3 = New DorleVo.DmsTextBox()
    Me.DmsTextBox4 = New DorleVo.DmsTextBox()
    Me.txtBody = New DorleVo.DmsTextBox()
    Me.btnAddTo = New DorleVo.DmsButton()
    Me.btnAddcc = New DorleVo.DmsButton()
    Me.btnDelTo = New DorleVo.DmsButton()
    Me.btnDelCC = New DorleVo.DmsButton()
    Me.Label6 = New DorleVo.DmsLabel()
    Me.dmsBtnAttach = New DorleVo.DmsButton()
    Me.pnlButtons = New DevExpress.XtraEditors.PanelControl()
    Me.pnlHeads = New DevExpress.XtraEditors.PanelControl()
    Me.txtFrom = New DorleVo.DmsTextBox()
    Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
    Me.Label7 = New DorleVo.DmsLabel()
    Me.lvwAttachments = New System.Windows.Forms.ListView()
    Me.ofd = New System.Windows.Forms.OpenFileDialog()
    CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlButtons.SuspendLayout()
    CType(Me.pnlHeads, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlHeads.SuspendLayout()
    CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlBody.SuspendLayout()
    Me.SuspendLayout()
    '
    'StatusBar1
    '
    Me.StatusBar1.Location = New System.Drawing.Point(0, 480)
    Me.StatusBar1.Size = New System.Drawing.Size(854, 0)
    '
    'Label1
    '
    Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label1.ImageAlign = Nothing
    Me.Label1.Location = New System.Drawing.Point(20, 42)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(16, 13)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "To:"
    Me.Label1.TextAlign = Nothing
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(20, 69)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(14, 13)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "cc:"
    Me.Label2.TextAlign = Nothing
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(20, 96)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(40, 13)
    Me.Label3.TabIndex = 3
    Me.Label3.Text = "Subject:"
    Me.Label3.TextAlign = Nothing
    '
    'Label4
    '
    Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label4.ImageAlign = Nothing
    Me.Label4.Location = New System.Drawing.Point(432, 336)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(56, 13)
    Me.Label4.TabIndex = 4
    Me.Label4.Text = "Attachment"
    Me.Label4.TextAlign = Nothing
    '
    'Label5
    '
    Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label5.ImageAlign = Nothing
    Me.Label5.Location = New System.Drawing.Point(8, 8)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(49, 13)
    Me.Label5.TabIndex = 5
    Me.Label5.Text = "Body Text"
    Me.Label5.TextAlign = Nothing
    '
    'btnSend
    '
    Me.btnSend.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnSend.Appearance.Options.UseFont = True
    Me.btnSend.DefaultButton = False
    Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnSend.Location = New System.Drawing.Point(20, 13)
    Me.btnSend.Name = "btnSend"
    Me.btnSend.Size = New System.Drawing.Size(75, 23)
    Me.btnSend.TabIndex = 6
    Me.btnSend.Text = "Send"
    Me.btnSend.UseVisualStyleBackColor = False
    '
    'txtTo
    '
    Me.txtTo.Amc = 1
    Me.txtTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtTo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTo.Appearance.Options.UseFont = True
    Me.txtTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.txtTo.DmsDataControl = Nothing
    Me.txtTo.Enabled = False
    Me.txtTo.IsModified = False
    Me.txtTo.IsSage = False
    Me.txtTo.Location = New System.Drawing.Point(93, 37)
    Me.txtTo.MultiLine = False
    Me.txtTo.MultiLineSeperator = "ü"
    Me.txtTo.Name = "txtTo"
    Me.txtTo.Password = False
    Me.txtTo.RecordName = "Email"
    Me.txtTo.SelectionStart = 0
    Me.txtTo.Size = New System.Drawing.Size(640, 24)
    Me.txtTo.Svmc = 0
    Me.txtTo.TabIndex = 7
    Me.txtTo.Type = DorleVo.DmsTextBox.DataType.Text
    Me.txtTo.Vmc = 0
    '
    'DmsTextBox2
    '
    Me.DmsTextBox2.Amc = 2
    Me.DmsTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox2.Appearance.Options.UseFont = True
    Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox2.DmsDataControl = Nothing
    Me.DmsTextBox2.Enabled = False
    Me.DmsTextBox2.IsModified = False
    Me.DmsTextBox2.IsSage = False
    Me.DmsTextBox2.Location = New System.Drawing.Point(93, 65)
    Me.DmsTextBox2.MultiLine = False
    Me.DmsTextBox2.MultiLineSeperator = "ü"
    Me.DmsTextBox2.Name = "DmsTextBox2"
    Me.DmsTextBox2.Password = False
    Me.DmsTextBox2.RecordName = "Email"
    Me.DmsTextBox2.SelectionStart = 0
    Me.DmsTextBox2.Size = New System.Drawing.Size(640, 24)
    Me.DmsTextBox2.Svmc = 0
    Me.DmsTextBox2.TabIndex = 8
    Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
    Me.DmsTextBox2.Vmc = 0
    '
    'DmsTextBox3
    '
    Me.DmsTextBox3.Amc = 3
    Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox3.Appearance.Options.UseFont = True
    Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox3.DmsDataControl = Nothing
    Me.DmsTextBox3.Enabled = False
    Me.DmsTextBox3.IsModified = False
    Me.DmsTextBox3.IsSage = False
    Me.DmsTextBox3.Location = New System.Drawing.Point(432, 384)
    Me.DmsTextBox3.MultiLine = False
    Me.DmsTextBox3.MultiLineSeperator = "ü"
    Me.DmsTextBox3.Name = "DmsTextBox3"
    Me.DmsTextBox3.Password = False
    Me.DmsTextBox3.RecordName = "Email"
    Me.DmsTextBox3.SelectionStart = 0
    Me.DmsTextBox3.Size = New System.Drawing.Size(288, 24)
    Me.DmsTextBox3.Svmc = 0
    Me.DmsTextBox3.TabIndex = 9
    Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
    Me.DmsTextBox3.Vmc = 0
    '
    'DmsTextBox4
    '
    Me.DmsTextBox4.Amc = 4
    Me.DmsTextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox4.Appearance.Options.UseFont = True
    Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox4.DmsDataControl = Nothing
    Me.DmsTextBox4.IsModified = False
    Me.DmsTextBox4.IsSage = False
    Me.DmsTextBox4.Location = New System.Drawing.Point(93, 93)
    Me.DmsTextBox4.MultiLine = False
    Me.DmsTextBox4.MultiLineSeperator = "ü"
    Me.DmsTextBox4.Name = "DmsTextBox4"
    Me.DmsTextBox4.Password = False
    Me.DmsTextBox4.RecordName = "Email"
    Me.DmsTextBox4.SelectionStart = 0
    Me.DmsTextBox4.Size = New System.Drawing.Size(640, 24)
    Me.DmsTextBox4.Svmc = 0
    Me.DmsTextBox4.TabIndex = 10
    Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
    Me.DmsTextBox4.Vmc = 0
    '
    'txtBody
    '
    Me.txtBody.Amc = 5
    Me.txtBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtBody.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBody.Appearance.Options.UseFont = True
    Me.txtBody.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.txtBody.DmsDataControl = Nothing
    Me.txtBody.IsModified = False
    Me.txtBody.IsSage = False
    Me.txtBody.Location = New System.Drawing.Point(9, 34)
    Me.txtBody.MultiLine = True
    Me.txtBody.MultiLineSeperator = "ü"
    Me.txtBody.Name = "txtBody"
    Me.txtBody.Password = False
    Me.txtBody.RecordName = "Email"
    Me.txtBody.SelectionStart = 0
    Me.txtBody.Size = New System.Drawing.Size(656, 261)
    Me.txtBody.Svmc = 0
    Me.txtBody.TabIndex = 11
    Me.txtBody.Type = DorleVo.DmsTextBox.DataType.Text
    Me.txtBody.Vmc = 0
    '
    'btnAddTo
    '
    Me.btnAddTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAddTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAddTo.Appearance.Options.UseFont = True
    Me.btnAddTo.DefaultButton = False
    Me.btnAddTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnAddTo.Location = New System.Drawing.Point(757, 35)
    Me.btnAddTo.Name = "btnAddTo"
    Me.btnAddTo.Size = New System.Drawing.Size(32, 23)
    Me.btnAddTo.TabIndex = 12
    Me.btnAddTo.Text = "+"
    Me.btnAddTo.UseVisualStyleBackColor = False
    '
    'btnAddcc
    '
    Me.btnAddcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAddcc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAddcc.Appearance.Options.UseFont = True
    Me.btnAddcc.DefaultButton = False
    Me.btnAddcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnAddcc.Location = New System.Drawing.Point(757, 67)
    Me.btnAddcc.Name = "btnAddcc"
    Me.btnAddcc.Size = New System.Drawing.Size(32, 23)
    Me.btnAddcc.TabIndex = 13
    Me.btnAddcc.Text = "+"
    Me.btnAddcc.UseVisualStyleBackColor = False
    '
    'btnDelTo
    '
    Me.btnDelTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnDelTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDelTo.Appearance.Options.UseFont = True
    Me.btnDelTo.DefaultButton = False
    Me.btnDelTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnDelTo.Location = New System.Drawing.Point(793, 35)
    Me.btnDelTo.Name = "btnDelTo"
    Me.btnDelTo.Size = New System.Drawing.Size(32, 23)
    Me.btnDelTo.TabIndex = 14
    Me.btnDelTo.Text = "-"
    Me.btnDelTo.UseVisualStyleBackColor = False
    '
    'btnDelCC
    '
    Me.btnDelCC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnDelCC.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDelCC.Appearance.Options.UseFont = True
    Me.btnDelCC.DefaultButton = False
    Me.btnDelCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnDelCC.Location = New System.Drawing.Point(793, 67)
    Me.btnDelCC.Name = "btnDelCC"
    Me.btnDelCC.Size = New System.Drawing.Size(32, 23)
    Me.btnDelCC.TabIndex = 15
    Me.btnDelCC.Text = "-"
    Me.btnDelCC.UseVisualStyleBackColor = False
    '
    'Label6
    '
    Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label6.ImageAlign = Nothing
    Me.Label6.Location = New System.Drawing.Point(20, 15)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(28, 13)
    Me.Label6.TabIndex = 16
    Me.Label6.Text = "From:"
    Me.Label6.TextAlign = Nothing
    '
    'dmsBtnAttach
    '
    Me.dmsBtnAttach.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dmsBtnAttach.Appearance.Options.UseFont = True
    Me.dmsBtnAttach.DefaultButton = True
    Me.dmsBtnAttach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.dmsBtnAttach.Location = New System.Drawing.Point(108, 13)
    Me.dmsBtnAttach.Name = "dmsBtnAttach"
    Me.dmsBtnAttach.Size = New System.Drawing.Size(75, 23)
    Me.dmsBtnAttach.TabIndex = 17
    Me.dmsBtnAttach.Text = "Attach"
    Me.dmsBtnAttach.UseVisualStyleBackColor = False
    '
    'pnlButtons
    '
    Me.pnlButtons.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.pnlButtons.Controls.Add(Me.btnSend)
    Me.pnlButtons.Controls.Add(Me.dmsBtnAttach)
    Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.pnlButtons.Location = New System.Drawing.Point(0, 432)
    Me.pnlButtons.Name = "pnlButtons"
    Me.pnlButtons.Size = New System.Drawing.Size(854, 48)
    Me.pnlButtons.TabIndex = 18
    '
    'pnlHeads
    '
    Me.pnlHeads.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.pnlHeads.Controls.Add(Me.txtFrom)
    Me.pnlHeads.Controls.Add(Me.Label1)
    Me.pnlHeads.Controls.Add(Me.DmsTextBox2)
    Me.pnlHeads.Controls.Add(Me.Label6)
    Me.pnlHeads.Controls.Add(Me.Label2)
    Me.pnlHeads.Controls.Add(Me.Label3)
    Me.pnlHeads.Controls.Add(Me.DmsTextBox4)
    Me.pnlHeads.Controls.Add(Me.txtTo)
    Me.pnlHeads.Controls.Add(Me.btnAddTo)
    Me.pnlHeads.Controls.Add(Me.btnAddcc)
    Me.pnlHeads.Controls.Add(Me.btnDelTo)
    Me.pnlHeads.Controls.Add(Me.btnDelCC)
    Me.pnlHeads.Dock = System.Windows.Forms.DockStyle.Top
    Me.pnlHeads.Location = New System.Drawing.Point(0, 0)
    Me.pnlHeads.Name = "pnlHeads"
    Me.pnlHeads.Size = New System.Drawing.Size(854, 128)
    Me.pnlHeads.TabIndex = 21
    '
    'txtFrom
    '
    Me.txtFrom.Amc = 1
    Me.txtFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFrom.Appearance.Options.UseFont = True
    Me.txtFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.txtFrom.DmsDataControl = Nothing
    Me.txtFrom.Enabled = False
    Me.txtFrom.IsModified = False
    Me.txtFrom.IsSage = False
    Me.txtFrom.Location = New System.Drawing.Point(93, 9)
    Me.txtFrom.MultiLine = False
    Me.txtFrom.MultiLineSeperator = "ü"
    Me.txtFrom.Name = "txtFrom"
    Me.txtFrom.Password = False
    Me.txtFrom.RecordName = "From"
    Me.txtFrom.SelectionStart = 0
    Me.txtFrom.Size = New System.Drawing.Size(640, 24)
    Me.txtFrom.Svmc = 0
    Me.txtFrom.TabIndex = 21
    Me.txtFrom.Type = DorleVo.DmsTextBox.DataType.Text
    Me.txtFrom.Vmc = 0
    '
    'pnlBody
    '
    Me.pnlBody.Appearance.BackColor = System.Drawing.Color.White
    Me.pnlBody.Appearance.Options.UseBackColor = True
    Me.pnlBody.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.pnlBody.Controls.Add(Me.Label7)
    Me.pnlBody.Controls.Add(Me.lvwAttachments)
    Me.pnlBody.Controls.Add(Me.Label5)
    Me.pnlBody.Controls.Add(Me.txtBody)
    Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
    Me.pnlBody.Location = New System.Drawing.Point(0, 128)
    Me.pnlBody.Name = "pnlBody"
    Me.pnlBody.Size = New System.Drawing.Size(854, 304)
    Me.pnlBody.TabIndex = 22
    '
    'Label7
    '
    Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label7.ImageAlign = Nothing
    Me.Label7.Location = New System.Drawing.Point(724, 8)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(61, 13)
    Me.Label7.TabIndex = 13
    Me.Label7.Text = "Attachments"
    Me.Label7.TextAlign = Nothing
    '
    'lvwAttachments
    '
    Me.lvwAttachments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lvwAttachments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lvwAttachments.FullRowSelect = True
    Me.lvwAttachments.HideSelection = False
    Me.lvwAttachments.Location = New System.Drawing.Point(672, 34)
    Me.lvwAttachments.MultiSelect = False
    Me.lvwAttachments.Name = "lvwAttachments"
    Me.lvwAttachments.Size = New System.Drawing.Size(173, 261)
    Me.lvwAttachments.TabIndex = 12
    Me.lvwAttachments.UseCompatibleStateImageBehavior = False
    Me.lvwAttachments.View = System.Windows.Forms.View.List
    '
    'ofd
    '
    Me.ofd.Filter = "PDF files|*.pdf|Word files|*.docx|All Files|*.*"
    Me.ofd.Title = "Please Select File "
    '
    'frmEmail
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(854, 480)
    Me.Controls.Add(Me.pnlBody)
    Me.Controls.Add(Me.pnlHeads)
    Me.Controls.Add(Me.pnlButtons)
    Me.Controls.Add(Me.DmsTextBox3)
    Me.Controls.Add(Me.Label4)
    Me.Name = "frmEmail"
    Me.Text = "Send Email"
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.Label4, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
    Me.Controls.SetChildIndex(Me.pnlButtons, 0)
    Me.Controls.SetChildIndex(Me.pnlHeads, 0)
    Me.Controls.SetChildIndex(Me.pnlBody, 0)
    CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlButtons.ResumeLayout(False)
    CType(Me.pnlHeads, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlHeads.ResumeLayout(False)
    Me.pnlHeads.PerformLayout()
    CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlBody.ResumeLayout(False)
    Me.pnlBody.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents Label1 As DorleVo.DmsLabel
  Friend WithEvents Label2 As DorleVo.DmsLabel
  Friend WithEvents Label3 As DorleVo.DmsLabel
  Friend WithEvents Label4 As DorleVo.DmsLabel
  Friend WithEvents Label5 As DorleVo.DmsLabel
  Friend WithEvents btnSend As DorleVo.DmsButton
  Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
  Friend WithEvents btnAddTo As DorleVo.DmsButton
  Friend WithEvents btnAddcc As DorleVo.DmsButton
  Friend WithEvents txtBody As DorleVo.DmsTextBox
  Friend WithEvents txtTo As DorleVo.DmsTextBox
  Friend WithEvents btnDelTo As DorleVo.DmsButton
  Friend WithEvents btnDelCC As DorleVo.DmsButton
  Friend WithEvents Label6 As DorleVo.DmsLabel
  Friend WithEvents dmsBtnAttach As DorleVo.DmsButton
  Friend WithEvents pnlButtons As DevExpress.XtraEditors.PanelControl
  Friend WithEvents pnlHeads As DevExpress.XtraEditors.PanelControl
  Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
  Friend WithEvents lvwAttachments As System.Windows.Forms.ListView
  Friend WithEvents Label7 As DorleVo.DmsLabel
  Friend WithEvents txtFrom As DorleVo.DmsTextBox
  Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
End Class
