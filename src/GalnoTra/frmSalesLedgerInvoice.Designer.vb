<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesLedgerInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerInvoice))
        Me.btnBatchComplete = New DorleVo.DmsButton()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.txtVat = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnNominal = New DorleVo.DmsButton()
        Me.tableNominal = New DorleVo.DmsTable()
        Me.InvoicePrint = New System.Windows.Forms.CheckBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtBatchRef = New DorleVo.DmsTextBox()
        Me.txtNominalDate = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnMatchCredit = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.txtNomCode = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 664)
        Me.StatusBar1.Size = New System.Drawing.Size(416, 0)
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
        'btnBatchComplete
        '
        Me.btnBatchComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBatchComplete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBatchComplete.Appearance.Options.UseFont = True
        Me.btnBatchComplete.DefaultButton = True
        Me.btnBatchComplete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBatchComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBatchComplete.Location = New System.Drawing.Point(1228, 518)
        Me.btnBatchComplete.Name = "btnBatchComplete"
        Me.btnBatchComplete.Size = New System.Drawing.Size(108, 32)
        Me.btnBatchComplete.TabIndex = 23
        Me.btnBatchComplete.Text = "&Complete Batch"
        Me.btnBatchComplete.UseVisualStyleBackColor = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 7
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(575, 83)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Invoice"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(575, 51)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Invoice"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 8
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'txtVat
        '
        Me.txtVat.Amc = 5
        Me.txtVat.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.txtVat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVat.IsSage = False
        Me.txtVat.Location = New System.Drawing.Point(160, 141)
        Me.txtVat.MultiLine = False
        Me.txtVat.MultiLineSeperator = "ü"
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Password = False
        Me.txtVat.RecordName = "Invoice"
        Me.txtVat.SelectionStart = 0
        Me.txtVat.Size = New System.Drawing.Size(96, 24)
        Me.txtVat.Svmc = 0
        Me.txtVat.TabIndex = 7
        Me.txtVat.Type = DorleVo.DmsTextBox.DataType.Money
        Me.txtVat.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(160, 112)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Invoice"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(160, 83)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Invoice"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(160, 53)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Invoice"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(40, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Invoice Date"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(40, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Invoice Total (inc VAT)"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(40, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "less Discount"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(40, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "VAT"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(492, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Invoice Ref"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(492, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Order No"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'btnNominal
        '
        Me.btnNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNominal.Appearance.Options.UseFont = True
        Me.btnNominal.DefaultButton = False
        Me.btnNominal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNominal.Location = New System.Drawing.Point(376, 107)
        Me.btnNominal.Name = "btnNominal"
        Me.btnNominal.Size = New System.Drawing.Size(75, 23)
        Me.btnNominal.TabIndex = 12
        Me.btnNominal.Text = "&Add Nominal"
        Me.btnNominal.UseVisualStyleBackColor = False
        '
        'tableNominal
        '
        Me.tableNominal.AllowManualSort = False
        Me.tableNominal.AllowMultiSelect = False
        Me.tableNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableNominal.Appearance.Options.UseFont = True
        Me.tableNominal.Backcolor = System.Drawing.Color.Empty
        Me.tableNominal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tableNominal.Checked = False
        Me.tableNominal.Cols = 0
        Me.tableNominal.ColumnAutoSize = True
        Me.tableNominal.DmsDataControl = Nothing
        Me.tableNominal.Location = New System.Drawing.Point(494, 60)
        Me.tableNominal.Name = "tableNominal"
        Me.tableNominal.NoRefresh = False
        Me.tableNominal.Size = New System.Drawing.Size(296, 72)
        Me.tableNominal.TabIndex = 25
        Me.tableNominal.TableStyle = DorleVo.DmsTable.Style.Grid
        Me.tableNominal.TabStop = False
        '
        'InvoicePrint
        '
        Me.InvoicePrint.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InvoicePrint.Location = New System.Drawing.Point(36, 70)
        Me.InvoicePrint.Name = "InvoicePrint"
        Me.InvoicePrint.Size = New System.Drawing.Size(122, 24)
        Me.InvoicePrint.TabIndex = 10
        Me.InvoicePrint.Text = "Print Invoice"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(144, 29)
        Me.DmsTextBox7.MultiLine = True
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Invoice"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(464, 34)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 11
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(40, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Invoice Text"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(160, 26)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Invoice"
        Me.DmsAccountList1.Size = New System.Drawing.Size(309, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 3
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.SalesLedger
        Me.DmsAccountList1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(40, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Account"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(1107, 518)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(108, 32)
        Me.DmsButton1.TabIndex = 13
        Me.DmsButton1.Text = "&Post Invoice"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.txtBatchRef)
        Me.GroupBox1.Controls.Add(Me.txtNominalDate)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 54)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Batch Details"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(827, 26)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "BatchTot"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(113, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.TabStop = False
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox4.Vmc = 0
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(744, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Batch Total"
        Me.Label15.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 16
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(607, 25)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Print Batch?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Batch"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(112, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 3
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'txtBatchRef
        '
        Me.txtBatchRef.Amc = 2
        Me.txtBatchRef.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.txtBatchRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchRef.IsSage = False
        Me.txtBatchRef.Location = New System.Drawing.Point(397, 26)
        Me.txtBatchRef.MultiLine = False
        Me.txtBatchRef.MultiLineSeperator = "ü"
        Me.txtBatchRef.Name = "txtBatchRef"
        Me.txtBatchRef.Password = False
        Me.txtBatchRef.RecordName = "Batch"
        Me.txtBatchRef.SelectionStart = 0
        Me.txtBatchRef.Size = New System.Drawing.Size(152, 24)
        Me.txtBatchRef.Svmc = 0
        Me.txtBatchRef.TabIndex = 2
        Me.txtBatchRef.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtBatchRef.Visible = False
        Me.txtBatchRef.Vmc = 0
        '
        'txtNominalDate
        '
        Me.txtNominalDate.Amc = 1
        Me.txtNominalDate.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.txtNominalDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalDate.IsSage = False
        Me.txtNominalDate.Location = New System.Drawing.Point(148, 26)
        Me.txtNominalDate.MultiLine = False
        Me.txtNominalDate.MultiLineSeperator = "ü"
        Me.txtNominalDate.Name = "txtNominalDate"
        Me.txtNominalDate.Password = False
        Me.txtNominalDate.RecordName = "Batch"
        Me.txtNominalDate.SelectionStart = 0
        Me.txtNominalDate.Size = New System.Drawing.Size(120, 24)
        Me.txtNominalDate.Svmc = 0
        Me.txtNominalDate.TabIndex = 1
        Me.txtNominalDate.Type = DorleVo.DmsTextBox.DataType.NominalDate
        Me.txtNominalDate.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(305, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Reference"
        Me.Label11.TextAlign = Nothing
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(41, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Nominal Date"
        Me.Label10.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnMatchCredit)
        Me.GroupBox2.Controls.Add(Me.DmsButton2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtVat)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.DmsAccountList1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1332, 173)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Invoice Details"
        '
        'btnMatchCredit
        '
        Me.btnMatchCredit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMatchCredit.Appearance.Options.UseFont = True
        Me.btnMatchCredit.DefaultButton = False
        Me.btnMatchCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMatchCredit.Location = New System.Drawing.Point(288, 140)
        Me.btnMatchCredit.Name = "btnMatchCredit"
        Me.btnMatchCredit.Size = New System.Drawing.Size(112, 24)
        Me.btnMatchCredit.TabIndex = 27
        Me.btnMatchCredit.Text = "Match against Inv"
        Me.btnMatchCredit.UseVisualStyleBackColor = False
        Me.btnMatchCredit.Visible = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(530, 141)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(152, 24)
        Me.DmsButton2.TabIndex = 26
        Me.DmsButton2.Text = "Change Name/Address"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtNomCode)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.btnNominal)
        Me.GroupBox3.Controls.Add(Me.tableNominal)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 253)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1332, 140)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.Text = "Nominal Analysis"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(144, 108)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Nominal"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 33
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(41, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Text"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 3
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(144, 81)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Nominal"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 31
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(40, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Quantity"
        Me.Label12.TextAlign = "MiddleLeft"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 2
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(144, 55)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Nominal"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 11
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox10.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(40, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Amount"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'txtNomCode
        '
        Me.txtNomCode.Amc = 1
        Me.txtNomCode.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.txtNomCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomCode.IsSage = False
        Me.txtNomCode.Location = New System.Drawing.Point(144, 29)
        Me.txtNomCode.MultiLine = False
        Me.txtNomCode.MultiLineSeperator = "ü"
        Me.txtNomCode.Name = "txtNomCode"
        Me.txtNomCode.Password = False
        Me.txtNomCode.RecordName = "Nominal"
        Me.txtNomCode.SelectionStart = 0
        Me.txtNomCode.Size = New System.Drawing.Size(256, 24)
        Me.txtNomCode.Svmc = 0
        Me.txtNomCode.TabIndex = 10
        Me.txtNomCode.Type = DorleVo.DmsTextBox.DataType.NominalCode
        Me.txtNomCode.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(40, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Nominal Code"
        Me.Label14.TextAlign = "MiddleLeft"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.InvoicePrint)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 401)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1332, 101)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.Text = "Invoice Text"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Controls.Add(Me.GroupBox2)
        Me.PanelControl2.Controls.Add(Me.GroupBox3)
        Me.PanelControl2.Controls.Add(Me.DmsButton1)
        Me.PanelControl2.Controls.Add(Me.GroupBox5)
        Me.PanelControl2.Controls.Add(Me.btnBatchComplete)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1350, 688)
        Me.PanelControl2.TabIndex = 34
        '
        'frmSalesLedgerInvoice
        '
        Me.AcceptButton = Me.btnBatchComplete
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBatchComplete
        Me.ClientSize = New System.Drawing.Size(1350, 688)
        Me.Controls.Add(Me.PanelControl2)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSalesLedgerInvoice"
        Me.Text = "Sales Ledger Invoice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.PanelControl2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBatchComplete As DorleVo.DmsButton
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnNominal As DorleVo.DmsButton
    Friend WithEvents tableNominal As DorleVo.DmsTable
    Friend WithEvents InvoicePrint As System.Windows.Forms.CheckBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents txtBatchRef As DorleVo.DmsTextBox
    Friend WithEvents txtNominalDate As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtNomCode As DorleVo.DmsTextBox
    Friend WithEvents txtVat As DorleVo.DmsTextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents btnMatchCredit As DorleVo.DmsButton
End Class
