<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAdyenSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdyenSetup))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelectEcom = New DorleVo.DmsButton()
        Me.btnSelectInPerson = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.lupCashAccount = New DorleVo.DmsLookup()
        Me.rptCashAccountsHidden = New DorleVo.DmsReport()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPaymentDown = New DorleVo.DmsButton()
        Me.btnPaymentUp = New DorleVo.DmsButton()
        Me.btnP = New DorleVo.DmsButton()
        Me.btnAddPayment = New DorleVo.DmsButton()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.tblPaymentTypesAvailable = New DorleVo.DmsTable()
        Me.tblPaymentsAllowed = New DorleVo.DmsTable()
        Me.btnPaymentRemove = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.grpKlarna = New DevExpress.XtraEditors.GroupControl()
        Me.chkKlarnaVhc = New DorleVo.DmsCheckBox()
        Me.lblKlarnaMin = New DorleVo.DmsLabel()
        Me.txtKlarnaMin = New DorleVo.DmsTextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grpKlarna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKlarna.SuspendLayout()
        CType(Me.chkKlarnaVhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSelectEcom)
        Me.PanelControl1.Controls.Add(Me.btnSelectInPerson)
        Me.PanelControl1.Controls.Add(Me.DmsTextBox2)
        Me.PanelControl1.Controls.Add(Me.DmsTextBox1)
        Me.PanelControl1.Controls.Add(Me.DmsLabel2)
        Me.PanelControl1.Controls.Add(Me.DmsLabel1)
        Me.PanelControl1.Controls.Add(Me.DmsLabel5)
        Me.PanelControl1.Controls.Add(Me.lupCashAccount)
        Me.PanelControl1.Location = New System.Drawing.Point(19, 13)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(760, 165)
        Me.PanelControl1.TabIndex = 2
        '
        'btnSelectEcom
        '
        Me.btnSelectEcom.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectEcom.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSelectEcom.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSelectEcom.Appearance.Options.UseBackColor = True
        Me.btnSelectEcom.Appearance.Options.UseBorderColor = True
        Me.btnSelectEcom.Appearance.Options.UseForeColor = True
        Me.btnSelectEcom.Appearance.Options.UseTextOptions = True
        Me.btnSelectEcom.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSelectEcom.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSelectEcom.AppearanceHovered.Options.UseBackColor = True
        Me.btnSelectEcom.AppearanceHovered.Options.UseForeColor = True
        Me.btnSelectEcom.DefaultButton = False
        Me.btnSelectEcom.DmsDataControl = Nothing
        Me.btnSelectEcom.Location = New System.Drawing.Point(509, 65)
        Me.btnSelectEcom.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSelectEcom.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSelectEcom.Name = "btnSelectEcom"
        Me.btnSelectEcom.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectEcom.TabIndex = 5
        Me.btnSelectEcom.Text = "Select"
        Me.btnSelectEcom.UseVisualStyleBackColor = False
        '
        'btnSelectInPerson
        '
        Me.btnSelectInPerson.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectInPerson.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSelectInPerson.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSelectInPerson.Appearance.Options.UseBackColor = True
        Me.btnSelectInPerson.Appearance.Options.UseBorderColor = True
        Me.btnSelectInPerson.Appearance.Options.UseForeColor = True
        Me.btnSelectInPerson.Appearance.Options.UseTextOptions = True
        Me.btnSelectInPerson.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSelectInPerson.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSelectInPerson.AppearanceHovered.Options.UseBackColor = True
        Me.btnSelectInPerson.AppearanceHovered.Options.UseForeColor = True
        Me.btnSelectInPerson.DefaultButton = False
        Me.btnSelectInPerson.DmsDataControl = Nothing
        Me.btnSelectInPerson.Location = New System.Drawing.Point(509, 24)
        Me.btnSelectInPerson.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSelectInPerson.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSelectInPerson.Name = "btnSelectInPerson"
        Me.btnSelectInPerson.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectInPerson.TabIndex = 4
        Me.btnSelectInPerson.Text = "Select"
        Me.btnSelectInPerson.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(171, 62)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "SETUP"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox2.Svmc = CType(0, Short)
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = CType(0, Short)
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(171, 19)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "SETUP"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = CType(0, Short)
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(18, 62)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(115, 13)
        Me.DmsLabel2.TabIndex = 1
        Me.DmsLabel2.Text = "Store - ECOM Payments"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(18, 19)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(132, 13)
        Me.DmsLabel1.TabIndex = 0
        Me.DmsLabel1.Text = "Store - In Person Payments"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(18, 105)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(115, 13)
        Me.DmsLabel5.TabIndex = 6
        Me.DmsLabel5.Text = "Parts Cash Account"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'lupCashAccount
        '
        Me.lupCashAccount.AllowCreate = False
        Me.lupCashAccount.Amc = CType(1, Short)
        Me.lupCashAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lupCashAccount.Appearance.Options.UseFont = True
        Me.lupCashAccount.DefaultValue = Nothing
        Me.lupCashAccount.Description = Nothing
        Me.lupCashAccount.DmsDataControl = Nothing
        Me.lupCashAccount.DmsRecordName = "CashAccount"
        Me.lupCashAccount.IsCompany = False
        Me.lupCashAccount.Location = New System.Drawing.Point(171, 105)
        Me.lupCashAccount.LookupAmc = "0"
        Me.lupCashAccount.LookupData = ""
        Me.lupCashAccount.LookupFileName = ""
        Me.lupCashAccount.LookupItemName = ""
        Me.lupCashAccount.Name = "lupCashAccount"
        Me.lupCashAccount.Size = New System.Drawing.Size(310, 24)
        Me.lupCashAccount.Svmc = CType(0, Short)
        Me.lupCashAccount.TabIndex = 7
        Me.lupCashAccount.Value = Nothing
        Me.lupCashAccount.Vmc = CType(0, Short)
        '
        'rptCashAccountsHidden
        '
        Me.rptCashAccountsHidden.AllowColumnMove = True
        Me.rptCashAccountsHidden.AllowSort = True
        Me.rptCashAccountsHidden.AllowUpdate = False
        Me.rptCashAccountsHidden.AllowUpdateOnBlur = False
        Me.rptCashAccountsHidden.AlternatingRows = False
        Me.rptCashAccountsHidden.AutoFilter = True
        Me.rptCashAccountsHidden.CaptionHeight = 17
        Me.rptCashAccountsHidden.CollapseColor = System.Drawing.Color.Black
        Me.rptCashAccountsHidden.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCashAccountsHidden.DataMember = ""
        Me.rptCashAccountsHidden.DataSource = Nothing
        Me.rptCashAccountsHidden.DataView = Nothing
        Me.rptCashAccountsHidden.DmsDataControl = Nothing
        Me.rptCashAccountsHidden.ExpandColor = System.Drawing.Color.Black
        Me.rptCashAccountsHidden.FetchRowStyles = True
        Me.rptCashAccountsHidden.FilterBar = False
        Me.rptCashAccountsHidden.GroupBar = False
        Me.rptCashAccountsHidden.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptCashAccountsHidden.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hidden
        Me.rptCashAccountsHidden.Heading = "Report"
        Me.rptCashAccountsHidden.Location = New System.Drawing.Point(736, 4)
        Me.rptCashAccountsHidden.MarqueeStyle = Nothing
        Me.rptCashAccountsHidden.MultiSelect = False
        Me.rptCashAccountsHidden.Name = "rptCashAccountsHidden"
        Me.rptCashAccountsHidden.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCashAccountsHidden.ScrollTrack = False
        Me.rptCashAccountsHidden.ShowSelectedCell = True
        Me.rptCashAccountsHidden.Size = New System.Drawing.Size(4, 4)
        Me.rptCashAccountsHidden.SourceDataView = Nothing
        Me.rptCashAccountsHidden.TabIndex = 8
        Me.rptCashAccountsHidden.Visible = False
        Me.rptCashAccountsHidden.WrapCellPointer = True
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.Appearance.Options.UseTextOptions = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(676, 406)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(112, 52)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnPaymentDown)
        Me.GroupControl1.Controls.Add(Me.btnPaymentUp)
        Me.GroupControl1.Controls.Add(Me.btnP)
        Me.GroupControl1.Controls.Add(Me.btnAddPayment)
        Me.GroupControl1.Controls.Add(Me.DmsLabel4)
        Me.GroupControl1.Controls.Add(Me.DmsLabel3)
        Me.GroupControl1.Controls.Add(Me.tblPaymentTypesAvailable)
        Me.GroupControl1.Controls.Add(Me.tblPaymentsAllowed)
        Me.GroupControl1.Location = New System.Drawing.Point(19, 195)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(641, 263)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Payment Types Allowed (Ecom)"
        '
        'btnPaymentDown
        '
        Me.btnPaymentDown.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPaymentDown.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentDown.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentDown.Appearance.Options.UseBackColor = True
        Me.btnPaymentDown.Appearance.Options.UseBorderColor = True
        Me.btnPaymentDown.Appearance.Options.UseForeColor = True
        Me.btnPaymentDown.Appearance.Options.UseTextOptions = True
        Me.btnPaymentDown.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentDown.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPaymentDown.AppearanceHovered.Options.UseBackColor = True
        Me.btnPaymentDown.AppearanceHovered.Options.UseForeColor = True
        Me.btnPaymentDown.DefaultButton = False
        Me.btnPaymentDown.DmsDataControl = Nothing
        Me.btnPaymentDown.Enabled = False
        Me.btnPaymentDown.Location = New System.Drawing.Point(272, 152)
        Me.btnPaymentDown.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPaymentDown.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPaymentDown.Name = "btnPaymentDown"
        Me.btnPaymentDown.Size = New System.Drawing.Size(57, 23)
        Me.btnPaymentDown.TabIndex = 7
        Me.btnPaymentDown.Text = "Down"
        Me.btnPaymentDown.UseVisualStyleBackColor = False
        '
        'btnPaymentUp
        '
        Me.btnPaymentUp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPaymentUp.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentUp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentUp.Appearance.Options.UseBackColor = True
        Me.btnPaymentUp.Appearance.Options.UseBorderColor = True
        Me.btnPaymentUp.Appearance.Options.UseForeColor = True
        Me.btnPaymentUp.Appearance.Options.UseTextOptions = True
        Me.btnPaymentUp.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentUp.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPaymentUp.AppearanceHovered.Options.UseBackColor = True
        Me.btnPaymentUp.AppearanceHovered.Options.UseForeColor = True
        Me.btnPaymentUp.DefaultButton = False
        Me.btnPaymentUp.DmsDataControl = Nothing
        Me.btnPaymentUp.Enabled = False
        Me.btnPaymentUp.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnPaymentUp.Location = New System.Drawing.Point(272, 110)
        Me.btnPaymentUp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPaymentUp.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPaymentUp.Name = "btnPaymentUp"
        Me.btnPaymentUp.Size = New System.Drawing.Size(57, 23)
        Me.btnPaymentUp.TabIndex = 6
        Me.btnPaymentUp.Text = "Up"
        Me.btnPaymentUp.UseVisualStyleBackColor = False
        '
        'btnP
        '
        Me.btnP.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnP.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnP.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnP.Appearance.Options.UseBackColor = True
        Me.btnP.Appearance.Options.UseBorderColor = True
        Me.btnP.Appearance.Options.UseForeColor = True
        Me.btnP.Appearance.Options.UseTextOptions = True
        Me.btnP.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnP.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnP.AppearanceHovered.Options.UseBackColor = True
        Me.btnP.AppearanceHovered.Options.UseForeColor = True
        Me.btnP.DefaultButton = False
        Me.btnP.DmsDataControl = Nothing
        Me.btnP.Enabled = False
        Me.btnP.Location = New System.Drawing.Point(272, 211)
        Me.btnP.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(57, 23)
        Me.btnP.TabIndex = 5
        Me.btnP.Text = ">>>>>"
        Me.btnP.UseVisualStyleBackColor = False
        '
        'btnAddPayment
        '
        Me.btnAddPayment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddPayment.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddPayment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddPayment.Appearance.Options.UseBackColor = True
        Me.btnAddPayment.Appearance.Options.UseBorderColor = True
        Me.btnAddPayment.Appearance.Options.UseForeColor = True
        Me.btnAddPayment.Appearance.Options.UseTextOptions = True
        Me.btnAddPayment.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddPayment.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddPayment.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddPayment.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddPayment.DefaultButton = False
        Me.btnAddPayment.DmsDataControl = Nothing
        Me.btnAddPayment.Enabled = False
        Me.btnAddPayment.Location = New System.Drawing.Point(272, 62)
        Me.btnAddPayment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddPayment.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddPayment.Name = "btnAddPayment"
        Me.btnAddPayment.Size = New System.Drawing.Size(57, 23)
        Me.btnAddPayment.TabIndex = 4
        Me.btnAddPayment.Text = "<<<<<"
        Me.btnAddPayment.UseVisualStyleBackColor = False
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(335, 24)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(237, 13)
        Me.DmsLabel4.TabIndex = 3
        Me.DmsLabel4.Text = "Payment Types Available (in order of preference)"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(8, 26)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(232, 13)
        Me.DmsLabel3.TabIndex = 2
        Me.DmsLabel3.Text = "Payment Types Offered (in order of preference)"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'tblPaymentTypesAvailable
        '
        Me.tblPaymentTypesAvailable.AllowManualSort = False
        Me.tblPaymentTypesAvailable.AllowMultiSelect = False
        Me.tblPaymentTypesAvailable.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPaymentTypesAvailable.Appearance.Options.UseFont = True
        Me.tblPaymentTypesAvailable.Backcolor = System.Drawing.Color.Empty
        Me.tblPaymentTypesAvailable.CacheResults = False
        Me.tblPaymentTypesAvailable.Checked = False
        Me.tblPaymentTypesAvailable.Cols = 0
        Me.tblPaymentTypesAvailable.ColumnAutoSize = True
        Me.tblPaymentTypesAvailable.DmsDataControl = Nothing
        Me.tblPaymentTypesAvailable.Location = New System.Drawing.Point(335, 43)
        Me.tblPaymentTypesAvailable.Name = "tblPaymentTypesAvailable"
        Me.tblPaymentTypesAvailable.NoRefresh = False
        Me.tblPaymentTypesAvailable.Size = New System.Drawing.Size(249, 215)
        Me.tblPaymentTypesAvailable.TabIndex = 1
        Me.tblPaymentTypesAvailable.TableStyle = DorleVo.DmsTable.Style.Column
        '
        'tblPaymentsAllowed
        '
        Me.tblPaymentsAllowed.AllowManualSort = False
        Me.tblPaymentsAllowed.AllowMultiSelect = False
        Me.tblPaymentsAllowed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPaymentsAllowed.Appearance.Options.UseFont = True
        Me.tblPaymentsAllowed.Backcolor = System.Drawing.Color.Empty
        Me.tblPaymentsAllowed.CacheResults = False
        Me.tblPaymentsAllowed.Checked = False
        Me.tblPaymentsAllowed.Cols = 0
        Me.tblPaymentsAllowed.ColumnAutoSize = True
        Me.tblPaymentsAllowed.DmsDataControl = Nothing
        Me.tblPaymentsAllowed.Location = New System.Drawing.Point(5, 43)
        Me.tblPaymentsAllowed.Name = "tblPaymentsAllowed"
        Me.tblPaymentsAllowed.NoRefresh = False
        Me.tblPaymentsAllowed.Size = New System.Drawing.Size(249, 215)
        Me.tblPaymentsAllowed.TabIndex = 0
        Me.tblPaymentsAllowed.TableStyle = DorleVo.DmsTable.Style.Column
        '
        'btnPaymentRemove
        '
        Me.btnPaymentRemove.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPaymentRemove.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentRemove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentRemove.Appearance.Options.UseBackColor = True
        Me.btnPaymentRemove.Appearance.Options.UseBorderColor = True
        Me.btnPaymentRemove.Appearance.Options.UseForeColor = True
        Me.btnPaymentRemove.Appearance.Options.UseTextOptions = True
        Me.btnPaymentRemove.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPaymentRemove.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPaymentRemove.AppearanceHovered.Options.UseBackColor = True
        Me.btnPaymentRemove.AppearanceHovered.Options.UseForeColor = True
        Me.btnPaymentRemove.DefaultButton = False
        Me.btnPaymentRemove.DmsDataControl = Nothing
        Me.btnPaymentRemove.Enabled = False
        Me.btnPaymentRemove.Location = New System.Drawing.Point(272, 211)
        Me.btnPaymentRemove.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPaymentRemove.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPaymentRemove.Name = "btnPaymentRemove"
        Me.btnPaymentRemove.Size = New System.Drawing.Size(57, 23)
        Me.btnPaymentRemove.TabIndex = 5
        Me.btnPaymentRemove.Text = ">>>>>"
        Me.btnPaymentRemove.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.Appearance.Options.UseTextOptions = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.Enabled = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.DmsButton2.Location = New System.Drawing.Point(272, 110)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(57, 23)
        Me.DmsButton2.TabIndex = 6
        Me.DmsButton2.Text = "Up"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseBorderColor = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.Appearance.Options.UseTextOptions = True
        Me.DmsButton3.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton3.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.Enabled = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.DmsButton3.Location = New System.Drawing.Point(272, 152)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(57, 23)
        Me.DmsButton3.TabIndex = 7
        Me.DmsButton3.Text = "Down"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'grpKlarna
        '
        Me.grpKlarna.Controls.Add(Me.txtKlarnaMin)
        Me.grpKlarna.Controls.Add(Me.lblKlarnaMin)
        Me.grpKlarna.Controls.Add(Me.chkKlarnaVhc)
        Me.grpKlarna.Location = New System.Drawing.Point(666, 195)
        Me.grpKlarna.Name = "grpKlarna"
        Me.grpKlarna.Size = New System.Drawing.Size(220, 180)
        Me.grpKlarna.TabIndex = 5
        Me.grpKlarna.Text = "Klarna Finance (VHC)"
        '
        'chkKlarnaVhc
        '
        Me.chkKlarnaVhc.Amc = CType(1, Short)
        Me.chkKlarnaVhc.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkKlarnaVhc.DmsDataControl = Nothing
        Me.chkKlarnaVhc.enabled = True
        Me.chkKlarnaVhc.FlatStyle = Nothing
        Me.chkKlarnaVhc.Location = New System.Drawing.Point(12, 33)
        Me.chkKlarnaVhc.Name = "chkKlarnaVhc"
        Me.chkKlarnaVhc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKlarnaVhc.Properties.Appearance.Options.UseFont = True
        Me.chkKlarnaVhc.Properties.Caption = "Enable Klarna for VHC"
        Me.chkKlarnaVhc.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkKlarnaVhc.RecordName = "KLARNA"
        Me.chkKlarnaVhc.Size = New System.Drawing.Size(196, 19)
        Me.chkKlarnaVhc.Svmc = CType(0, Short)
        Me.chkKlarnaVhc.TabIndex = 0
        Me.chkKlarnaVhc.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkKlarnaVhc.TextImageRelation = Nothing
        Me.chkKlarnaVhc.UseVisualStyleBackColor = False
        Me.chkKlarnaVhc.Vmc = CType(0, Short)
        '
        'lblKlarnaMin
        '
        Me.lblKlarnaMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKlarnaMin.ImageAlign = Nothing
        Me.lblKlarnaMin.Location = New System.Drawing.Point(12, 74)
        Me.lblKlarnaMin.Name = "lblKlarnaMin"
        Me.lblKlarnaMin.Size = New System.Drawing.Size(196, 13)
        Me.lblKlarnaMin.TabIndex = 1
        Me.lblKlarnaMin.Text = "Minimum amount (£)"
        Me.lblKlarnaMin.TextAlign = Nothing
        '
        'txtKlarnaMin
        '
        Me.txtKlarnaMin.AIPrompt = ""
        Me.txtKlarnaMin.Amc = 2
        Me.txtKlarnaMin.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtKlarnaMin.DmsDataControl = Nothing
        Me.txtKlarnaMin.HintText = ""
        Me.txtKlarnaMin.IsModified = False
        Me.txtKlarnaMin.IsSage = False
        Me.txtKlarnaMin.Location = New System.Drawing.Point(12, 92)
        Me.txtKlarnaMin.MultiLine = False
        Me.txtKlarnaMin.MultiLineSeperator = "ü"
        Me.txtKlarnaMin.Name = "txtKlarnaMin"
        Me.txtKlarnaMin.Padding = New System.Windows.Forms.Padding(1)
        Me.txtKlarnaMin.Password = False
        Me.txtKlarnaMin.ReadOnly = False
        Me.txtKlarnaMin.RecordName = "KLARNA"
        Me.txtKlarnaMin.SelectionStart = CType(0, Object)
        Me.txtKlarnaMin.Size = New System.Drawing.Size(120, 26)
        Me.txtKlarnaMin.Svmc = CType(0, Short)
        Me.txtKlarnaMin.TabIndex = 2
        Me.txtKlarnaMin.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtKlarnaMin.Vmc = CType(0, Short)
        Me.txtKlarnaMin.WordWrap = False
        '
        'frmAdyenSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpKlarna)
        Me.ClientSize = New System.Drawing.Size(900, 493)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.rptCashAccountsHidden)
        Me.IconOptions.Icon = CType(resources.GetObject("frmAdyenSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAdyenSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAdyenSetup"
        Me.Text = "Merchant Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.PanelControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.rptCashAccountsHidden, 0)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkKlarnaVhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKlarna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKlarna.ResumeLayout(False)
        Me.grpKlarna.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelectEcom As DorleVo.DmsButton
    Friend WithEvents btnSelectInPerson As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents lupCashAccount As DorleVo.DmsLookup
    Friend WithEvents rptCashAccountsHidden As DorleVo.DmsReport
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnP As DorleVo.DmsButton
    Friend WithEvents btnAddPayment As DorleVo.DmsButton
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents tblPaymentTypesAvailable As DorleVo.DmsTable
    Friend WithEvents tblPaymentsAllowed As DorleVo.DmsTable
    Friend WithEvents btnPaymentDown As DorleVo.DmsButton
    Friend WithEvents btnPaymentUp As DorleVo.DmsButton
    Friend WithEvents btnPaymentRemove As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents grpKlarna As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkKlarnaVhc As DorleVo.DmsCheckBox
    Friend WithEvents lblKlarnaMin As DorleVo.DmsLabel
    Friend WithEvents txtKlarnaMin As DorleVo.DmsTextBox
End Class
