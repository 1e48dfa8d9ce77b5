<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesLedgerImportInvoices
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerImportInvoices))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnLocateFile = New DorleVo.DmsButton()
        Me.btnImport = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.lblEmail = New DorleVo.DmsLabel()
        Me.tcImport = New DorleVo.NavTabControl()
        Me.tbImportInvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.lblWarning2 = New DorleVo.DmsLabel()
        Me.lblWarning1 = New DorleVo.DmsLabel()
        Me.tbImportDDR = New DevExpress.XtraTab.XtraTabPage()
        Me.btnUnreconciled = New DorleVo.DmsButton()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.btnDDRCancel = New DorleVo.DmsButton()
        Me.btnDDRImport = New DorleVo.DmsButton()
        Me.btnDDRLocate = New DorleVo.DmsButton()
        Me.txtDDRFile = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.tbImportDDS = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.btnDDSCancel = New DorleVo.DmsButton()
        Me.btnDDSettle = New DorleVo.DmsButton()
        Me.btnDDSLocate = New DorleVo.DmsButton()
        Me.txtDDSFile = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        CType(Me.tcImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcImport.SuspendLayout()
        Me.tbImportInvoice.SuspendLayout()
        Me.tbImportDDR.SuspendLayout()
        Me.tbImportDDS.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(33, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nominal Date"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(33, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Batch Ref"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(33, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "File to Import"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 6
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(137, 129)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(137, 65)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(137, 97)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(160, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'btnLocateFile
        '
        Me.btnLocateFile.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLocateFile.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLocateFile.Appearance.Options.UseBackColor = True
        Me.btnLocateFile.Appearance.Options.UseForeColor = True
        Me.btnLocateFile.DefaultButton = False
        Me.btnLocateFile.DmsDataControl = Nothing
        Me.btnLocateFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLocateFile.Location = New System.Drawing.Point(457, 129)
        Me.btnLocateFile.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLocateFile.Name = "btnLocateFile"
        Me.btnLocateFile.Size = New System.Drawing.Size(75, 23)
        Me.btnLocateFile.TabIndex = 7
        Me.btnLocateFile.Text = "Locate"
        Me.btnLocateFile.UseVisualStyleBackColor = False
        '
        'btnImport
        '
        Me.btnImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Appearance.Options.UseBackColor = True
        Me.btnImport.Appearance.Options.UseForeColor = True
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(545, 177)
        Me.btnImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(87, 32)
        Me.btnImport.TabIndex = 8
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(440, 177)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 32)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblEmail
        '
        Me.lblEmail.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblEmail.Appearance.Options.UseForeColor = True
        Me.lblEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmail.ImageAlign = Nothing
        Me.lblEmail.Location = New System.Drawing.Point(32, 177)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(0, 13)
        Me.lblEmail.TabIndex = 10
        Me.lblEmail.TextAlign = Nothing
        '
        'tcImport
        '
        Me.tcImport.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tcImport.AppearancePage.Header.Options.UseFont = True
        Me.tcImport.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tcImport.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tcImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcImport.Location = New System.Drawing.Point(5, 0)
        Me.tcImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tcImport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tcImport.Name = "tcImport"
        Me.tcImport.SelectedTabPage = Me.tbImportInvoice
        Me.tcImport.Size = New System.Drawing.Size(674, 264)
        Me.tcImport.TabIndex = 11
        Me.tcImport.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbImportInvoice, Me.tbImportDDR, Me.tbImportDDS})
        '
        'tbImportInvoice
        '
        Me.tbImportInvoice.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbImportInvoice.Appearance.PageClient.Options.UseBackColor = True
        Me.tbImportInvoice.Controls.Add(Me.lblWarning2)
        Me.tbImportInvoice.Controls.Add(Me.lblWarning1)
        Me.tbImportInvoice.Controls.Add(Me.Label2)
        Me.tbImportInvoice.Controls.Add(Me.Label1)
        Me.tbImportInvoice.Controls.Add(Me.Label3)
        Me.tbImportInvoice.Controls.Add(Me.lblEmail)
        Me.tbImportInvoice.Controls.Add(Me.DmsTextBox1)
        Me.tbImportInvoice.Controls.Add(Me.btnCancel)
        Me.tbImportInvoice.Controls.Add(Me.DmsTextBox2)
        Me.tbImportInvoice.Controls.Add(Me.btnImport)
        Me.tbImportInvoice.Controls.Add(Me.DmsTextBox3)
        Me.tbImportInvoice.Controls.Add(Me.btnLocateFile)
        Me.tbImportInvoice.Name = "tbImportInvoice"
        Me.tbImportInvoice.Size = New System.Drawing.Size(670, 223)
        Me.tbImportInvoice.Text = "Import Invoice"
        '
        'lblWarning2
        '
        Me.lblWarning2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.lblWarning2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning2.Appearance.Options.UseFont = True
        Me.lblWarning2.Appearance.Options.UseForeColor = True
        Me.lblWarning2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWarning2.ImageAlign = Nothing
        Me.lblWarning2.Location = New System.Drawing.Point(10, 33)
        Me.lblWarning2.Name = "lblWarning2"
        Me.lblWarning2.Size = New System.Drawing.Size(650, 13)
        Me.lblWarning2.TabIndex = 12
        Me.lblWarning2.Text = "Before completing the import, please check that all nominal codes included in the import are valid and do not include a company number."
        Me.lblWarning2.TextAlign = Nothing
        '
        'lblWarning1
        '
        Me.lblWarning1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblWarning1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning1.Appearance.Options.UseFont = True
        Me.lblWarning1.Appearance.Options.UseForeColor = True
        Me.lblWarning1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWarning1.ImageAlign = Nothing
        Me.lblWarning1.Location = New System.Drawing.Point(10, 14)
        Me.lblWarning1.Name = "lblWarning1"
        Me.lblWarning1.Size = New System.Drawing.Size(393, 14)
        Me.lblWarning1.TabIndex = 11
        Me.lblWarning1.Text = "Company Number is not required when importing Sales Ledger invoices."
        Me.lblWarning1.TextAlign = Nothing
        '
        'tbImportDDR
        '
        Me.tbImportDDR.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbImportDDR.Appearance.PageClient.Options.UseBackColor = True
        Me.tbImportDDR.Controls.Add(Me.btnUnreconciled)
        Me.tbImportDDR.Controls.Add(Me.DmsLabel5)
        Me.tbImportDDR.Controls.Add(Me.DmsTextBox4)
        Me.tbImportDDR.Controls.Add(Me.DmsLabel3)
        Me.tbImportDDR.Controls.Add(Me.btnDDRCancel)
        Me.tbImportDDR.Controls.Add(Me.btnDDRImport)
        Me.tbImportDDR.Controls.Add(Me.btnDDRLocate)
        Me.tbImportDDR.Controls.Add(Me.txtDDRFile)
        Me.tbImportDDR.Controls.Add(Me.DmsLabel1)
        Me.tbImportDDR.Name = "tbImportDDR"
        Me.tbImportDDR.Size = New System.Drawing.Size(670, 223)
        Me.tbImportDDR.Text = "Import Direct Debit Recipts"
        '
        'btnUnreconciled
        '
        Me.btnUnreconciled.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUnreconciled.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUnreconciled.Appearance.Options.UseBackColor = True
        Me.btnUnreconciled.Appearance.Options.UseForeColor = True
        Me.btnUnreconciled.DefaultButton = False
        Me.btnUnreconciled.DmsDataControl = Nothing
        Me.btnUnreconciled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnreconciled.Location = New System.Drawing.Point(32, 150)
        Me.btnUnreconciled.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUnreconciled.Name = "btnUnreconciled"
        Me.btnUnreconciled.Size = New System.Drawing.Size(121, 32)
        Me.btnUnreconciled.TabIndex = 15
        Me.btnUnreconciled.Text = "View Unreconciled"
        Me.btnUnreconciled.UseVisualStyleBackColor = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(18, 109)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(78, 13)
        Me.DmsLabel5.TabIndex = 14
        Me.DmsLabel5.Text = "Settlement Date"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(114, 103)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Recipt"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(144, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 13
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(32, 17)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(394, 26)
        Me.DmsLabel3.TabIndex = 12
        Me.DmsLabel3.Text = "Upload a schedule of expected Direct Debit collections to register pending receipts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsLabel3.TextAlign = Nothing
        '
        'btnDDRCancel
        '
        Me.btnDDRCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDRCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDRCancel.Appearance.Options.UseBackColor = True
        Me.btnDDRCancel.Appearance.Options.UseForeColor = True
        Me.btnDDRCancel.DefaultButton = False
        Me.btnDDRCancel.DmsDataControl = Nothing
        Me.btnDDRCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDRCancel.Location = New System.Drawing.Point(429, 150)
        Me.btnDDRCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDRCancel.Name = "btnDDRCancel"
        Me.btnDDRCancel.Size = New System.Drawing.Size(87, 32)
        Me.btnDDRCancel.TabIndex = 11
        Me.btnDDRCancel.Text = "Cancel"
        Me.btnDDRCancel.UseVisualStyleBackColor = False
        '
        'btnDDRImport
        '
        Me.btnDDRImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDRImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDRImport.Appearance.Options.UseBackColor = True
        Me.btnDDRImport.Appearance.Options.UseForeColor = True
        Me.btnDDRImport.DefaultButton = False
        Me.btnDDRImport.DmsDataControl = Nothing
        Me.btnDDRImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDRImport.Location = New System.Drawing.Point(534, 150)
        Me.btnDDRImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDRImport.Name = "btnDDRImport"
        Me.btnDDRImport.Size = New System.Drawing.Size(87, 32)
        Me.btnDDRImport.TabIndex = 10
        Me.btnDDRImport.Text = "Import"
        Me.btnDDRImport.UseVisualStyleBackColor = False
        '
        'btnDDRLocate
        '
        Me.btnDDRLocate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDRLocate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDRLocate.Appearance.Options.UseBackColor = True
        Me.btnDDRLocate.Appearance.Options.UseForeColor = True
        Me.btnDDRLocate.DefaultButton = False
        Me.btnDDRLocate.DmsDataControl = Nothing
        Me.btnDDRLocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDRLocate.Location = New System.Drawing.Point(441, 49)
        Me.btnDDRLocate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDRLocate.Name = "btnDDRLocate"
        Me.btnDDRLocate.Size = New System.Drawing.Size(75, 23)
        Me.btnDDRLocate.TabIndex = 8
        Me.btnDDRLocate.Text = "Locate"
        Me.btnDDRLocate.UseVisualStyleBackColor = False
        '
        'txtDDRFile
        '
        Me.txtDDRFile.AIPrompt = ""
        Me.txtDDRFile.Amc = 3
        Me.txtDDRFile.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDDRFile.DmsDataControl = Nothing
        Me.txtDDRFile.HintText = ""
        Me.txtDDRFile.IsModified = False
        Me.txtDDRFile.IsSage = False
        Me.txtDDRFile.Location = New System.Drawing.Point(114, 49)
        Me.txtDDRFile.MultiLine = False
        Me.txtDDRFile.MultiLineSeperator = "ü"
        Me.txtDDRFile.Name = "txtDDRFile"
        Me.txtDDRFile.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDDRFile.Password = False
        Me.txtDDRFile.ReadOnly = False
        Me.txtDDRFile.RecordName = "Recipt"
        Me.txtDDRFile.SelectionStart = 0
        Me.txtDDRFile.Size = New System.Drawing.Size(310, 26)
        Me.txtDDRFile.Svmc = 0
        Me.txtDDRFile.TabIndex = 1
        Me.txtDDRFile.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDDRFile.Vmc = 0
        Me.txtDDRFile.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(32, 54)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel1.TabIndex = 0
        Me.DmsLabel1.Text = "File to Import"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'tbImportDDS
        '
        Me.tbImportDDS.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbImportDDS.Appearance.PageClient.Options.UseBackColor = True
        Me.tbImportDDS.Controls.Add(Me.DmsLabel4)
        Me.tbImportDDS.Controls.Add(Me.btnDDSCancel)
        Me.tbImportDDS.Controls.Add(Me.btnDDSettle)
        Me.tbImportDDS.Controls.Add(Me.btnDDSLocate)
        Me.tbImportDDS.Controls.Add(Me.txtDDSFile)
        Me.tbImportDDS.Controls.Add(Me.DmsLabel2)
        Me.tbImportDDS.Name = "tbImportDDS"
        Me.tbImportDDS.Size = New System.Drawing.Size(670, 223)
        Me.tbImportDDS.Text = "Import Direct Debit Settlements"
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(34, 18)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(416, 13)
        Me.DmsLabel4.TabIndex = 17
        Me.DmsLabel4.Text = "Upload confirmed Direct Debit settlements to reconcile and clear outstanding payments"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'btnDDSCancel
        '
        Me.btnDDSCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDSCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDSCancel.Appearance.Options.UseBackColor = True
        Me.btnDDSCancel.Appearance.Options.UseForeColor = True
        Me.btnDDSCancel.DefaultButton = False
        Me.btnDDSCancel.DmsDataControl = Nothing
        Me.btnDDSCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDSCancel.Location = New System.Drawing.Point(434, 145)
        Me.btnDDSCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDSCancel.Name = "btnDDSCancel"
        Me.btnDDSCancel.Size = New System.Drawing.Size(87, 32)
        Me.btnDDSCancel.TabIndex = 16
        Me.btnDDSCancel.Text = "Cancel"
        Me.btnDDSCancel.UseVisualStyleBackColor = False
        '
        'btnDDSettle
        '
        Me.btnDDSettle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDSettle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDSettle.Appearance.Options.UseBackColor = True
        Me.btnDDSettle.Appearance.Options.UseForeColor = True
        Me.btnDDSettle.DefaultButton = False
        Me.btnDDSettle.DmsDataControl = Nothing
        Me.btnDDSettle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDSettle.Location = New System.Drawing.Point(539, 145)
        Me.btnDDSettle.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDSettle.Name = "btnDDSettle"
        Me.btnDDSettle.Size = New System.Drawing.Size(87, 32)
        Me.btnDDSettle.TabIndex = 15
        Me.btnDDSettle.Text = "Settle"
        Me.btnDDSettle.UseVisualStyleBackColor = False
        '
        'btnDDSLocate
        '
        Me.btnDDSLocate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDDSLocate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDDSLocate.Appearance.Options.UseBackColor = True
        Me.btnDDSLocate.Appearance.Options.UseForeColor = True
        Me.btnDDSLocate.DefaultButton = False
        Me.btnDDSLocate.DmsDataControl = Nothing
        Me.btnDDSLocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDDSLocate.Location = New System.Drawing.Point(443, 53)
        Me.btnDDSLocate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDDSLocate.Name = "btnDDSLocate"
        Me.btnDDSLocate.Size = New System.Drawing.Size(75, 23)
        Me.btnDDSLocate.TabIndex = 14
        Me.btnDDSLocate.Text = "Locate"
        Me.btnDDSLocate.UseVisualStyleBackColor = False
        '
        'txtDDSFile
        '
        Me.txtDDSFile.AIPrompt = ""
        Me.txtDDSFile.Amc = 3
        Me.txtDDSFile.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDDSFile.DmsDataControl = Nothing
        Me.txtDDSFile.HintText = ""
        Me.txtDDSFile.IsModified = False
        Me.txtDDSFile.IsSage = False
        Me.txtDDSFile.Location = New System.Drawing.Point(116, 53)
        Me.txtDDSFile.MultiLine = False
        Me.txtDDSFile.MultiLineSeperator = "ü"
        Me.txtDDSFile.Name = "txtDDSFile"
        Me.txtDDSFile.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDDSFile.Password = False
        Me.txtDDSFile.ReadOnly = False
        Me.txtDDSFile.RecordName = "Settlement"
        Me.txtDDSFile.SelectionStart = 0
        Me.txtDDSFile.Size = New System.Drawing.Size(310, 26)
        Me.txtDDSFile.Svmc = 0
        Me.txtDDSFile.TabIndex = 13
        Me.txtDDSFile.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDDSFile.Vmc = 0
        Me.txtDDSFile.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(34, 58)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel2.TabIndex = 12
        Me.DmsLabel2.Text = "File to Import"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'frmSalesLedgerImportInvoices
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(679, 286)
        Me.Controls.Add(Me.tcImport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerImportInvoices.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesLedgerImportInvoices.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSalesLedgerImportInvoices"
        Me.Text = "Import Invoices [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tcImport, 0)
        CType(Me.tcImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcImport.ResumeLayout(False)
        Me.tbImportInvoice.ResumeLayout(False)
        Me.tbImportInvoice.PerformLayout()
        Me.tbImportDDR.ResumeLayout(False)
        Me.tbImportDDR.PerformLayout()
        Me.tbImportDDS.ResumeLayout(False)
        Me.tbImportDDS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnLocateFile As DorleVo.DmsButton
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents lblEmail As DorleVo.DmsLabel
    Friend WithEvents tcImport As DorleVo.NavTabControl
    Friend WithEvents tbImportInvoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbImportDDR As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnDDRCancel As DorleVo.DmsButton
    Friend WithEvents btnDDRImport As DorleVo.DmsButton
    Friend WithEvents btnDDRLocate As DorleVo.DmsButton
    Friend WithEvents txtDDRFile As DorleVo.DmsTextBox
    Friend WithEvents tbImportDDS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnDDSCancel As DorleVo.DmsButton
    Friend WithEvents btnDDSettle As DorleVo.DmsButton
    Friend WithEvents btnDDSLocate As DorleVo.DmsButton
    Friend WithEvents txtDDSFile As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents btnUnreconciled As DorleVo.DmsButton
    Friend WithEvents lblWarning2 As DorleVo.DmsLabel
    Friend WithEvents lblWarning1 As DorleVo.DmsLabel
    Friend WithEvents OpenFileDialog3 As OpenFileDialog
End Class
