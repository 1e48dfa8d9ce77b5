<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigitalAcceptJob
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitalAcceptJob))
        Me.dateOut = New DevExpress.XtraEditors.DateEdit()
        Me.DmsTimeEditTablet1 = New DorleVo.DmsTimeEditTablet()
        Me.DmsCheckBoxTablet1 = New DorleVo.DmsCheckBoxTablet()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlContact = New DevExpress.XtraEditors.PanelControl()
        Me.DmsContactMethodTablet1 = New DmsContactMethodTablet()
        Me.pnlLoanCar = New DevExpress.XtraEditors.PanelControl()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRequestOverview = New DevExpress.XtraEditors.PanelControl()
        Me.DmsJobListTablet2 = New DmsJobListTablet()
        Me.btnFranchiseSpecific = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNonLabour = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddJob = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRebook = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSupercede = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddRequest = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsGdprTablet1 = New DmsGdprTablet()
        Me.tabAcceptJob = New DorleVo.NavTabControl()
        Me.tpGDPR = New DevExpress.XtraTab.XtraTabPage()
        Me.tpRequest = New DevExpress.XtraTab.XtraTabPage()
        Me.tpScheduling = New DevExpress.XtraTab.XtraTabPage()
        Me.tpContact = New DevExpress.XtraTab.XtraTabPage()
        Me.tpLoan = New DevExpress.XtraTab.XtraTabPage()
        Me.btnGetSignature = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsDateEditTablet3 = New DorleVo.DmsDateEditTablet()
        Me.DmsTextBoxTablet7 = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAllocateNewCar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemoveCar = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsTextBoxTablet6 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBoxTablet5 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBoxTablet4 = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBoxTablet3 = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tpPayment = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsPaymentMethodTablet1 = New DorleVo.DmsPaymentMethodTablet()
        Me.tpDents = New DevExpress.XtraTab.XtraTabPage()
        Me.rptDentsChips = New DorleVo.DmsReportTablet()
        Me.btnViewEditInspection = New DevExpress.XtraEditors.SimpleButton()
        Me.tpConfirm = New DevExpress.XtraTab.XtraTabPage()
        Me.btnFinalSignature = New DevExpress.XtraEditors.SimpleButton()
        Me.chkJobCardEmail = New DorleVo.DmsCheckBoxTablet()
        Me.chkJobCardPrint = New DorleVo.DmsCheckBoxTablet()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAcceptJob = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dateOut.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlLoanCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlRequestOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabAcceptJob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAcceptJob.SuspendLayout()
        Me.tpGDPR.SuspendLayout()
        Me.tpRequest.SuspendLayout()
        Me.tpScheduling.SuspendLayout()
        Me.tpContact.SuspendLayout()
        Me.tpLoan.SuspendLayout()
        Me.tpPayment.SuspendLayout()
        Me.tpDents.SuspendLayout()
        Me.tpConfirm.SuspendLayout()
        Me.SuspendLayout()
        '
        'dateOut
        '
        Me.dateOut.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dateOut.EditValue = Nothing
        Me.dateOut.Location = New System.Drawing.Point(416, 188)
        Me.dateOut.Name = "dateOut"
        Me.dateOut.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dateOut.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.dateOut.Properties.Appearance.Options.UseFont = True
        Me.dateOut.Properties.Appearance.Options.UseForeColor = True
        Me.dateOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOut.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOut.Properties.CalendarTimeProperties.Mask.EditMask = ""
        Me.dateOut.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Office2003
        Me.dateOut.Properties.CalendarTimeProperties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.dateOut.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.dateOut.Properties.DisplayFormat.FormatString = ""
        Me.dateOut.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateOut.Properties.EditFormat.FormatString = ""
        Me.dateOut.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateOut.Properties.HighlightTodayCell = DevExpress.Utils.DefaultBoolean.[True]
        Me.dateOut.Properties.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.dateOut.Properties.LookAndFeel.UseDefaultLookAndFeel = True
        Me.dateOut.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.dateOut.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dateOut.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(47)
        Me.dateOut.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dateOut.Properties.MinValue = New Date(1967, 12, 31, 0, 0, 0, 0)
        Me.dateOut.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Office2003
        Me.dateOut.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dateOut.Size = New System.Drawing.Size(227, 38)
        Me.dateOut.TabIndex = 10
        '
        'DmsTimeEditTablet1
        '
        Me.DmsTimeEditTablet1.Amc = 19
        Me.DmsTimeEditTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTimeEditTablet1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTimeEditTablet1.Appearance.Options.UseFont = True
        Me.DmsTimeEditTablet1.DmsDataControl = Nothing
        Me.DmsTimeEditTablet1.Location = New System.Drawing.Point(416, 253)
        Me.DmsTimeEditTablet1.LookAndFeel.TouchScaleFactor = 1.0!
        Me.DmsTimeEditTablet1.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DmsTimeEditTablet1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTimeEditTablet1.Name = "DmsTimeEditTablet1"
        Me.DmsTimeEditTablet1.RecordName = "Jobcard"
        Me.DmsTimeEditTablet1.Size = New System.Drawing.Size(130, 38)
        Me.DmsTimeEditTablet1.Svmc = 0
        Me.DmsTimeEditTablet1.TabIndex = 9
        Me.DmsTimeEditTablet1.Vmc = 0
        '
        'DmsCheckBoxTablet1
        '
        Me.DmsCheckBoxTablet1.Amc = 15
        Me.DmsCheckBoxTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsCheckBoxTablet1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsCheckBoxTablet1.Appearance.Options.UseBackColor = True
        Me.DmsCheckBoxTablet1.Caption = "Customer Waiting?"
        Me.DmsCheckBoxTablet1.Checked = False
        Me.DmsCheckBoxTablet1.CheckState = False
        Me.DmsCheckBoxTablet1.DmsDataControl = Nothing
        Me.DmsCheckBoxTablet1.Location = New System.Drawing.Point(210, 304)
        Me.DmsCheckBoxTablet1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.DmsCheckBoxTablet1.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DmsCheckBoxTablet1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.DmsCheckBoxTablet1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.DmsCheckBoxTablet1.Name = "DmsCheckBoxTablet1"
        Me.DmsCheckBoxTablet1.RecordName = "Jobcard"
        Me.DmsCheckBoxTablet1.Size = New System.Drawing.Size(284, 52)
        Me.DmsCheckBoxTablet1.Svmc = 0
        Me.DmsCheckBoxTablet1.TabIndex = 7
        Me.DmsCheckBoxTablet1.Vmc = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(210, 252)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 31)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Time Out"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(210, 191)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(88, 31)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Date Out"
        '
        'pnlContact
        '
        Me.pnlContact.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlContact.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.pnlContact.Appearance.Options.UseBackColor = True
        Me.pnlContact.Location = New System.Drawing.Point(759, 570)
        Me.pnlContact.LookAndFeel.SkinName = "Metropolis"
        Me.pnlContact.LookAndFeel.UseDefaultLookAndFeel = True
        Me.pnlContact.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pnlContact.Name = "pnlContact"
        Me.pnlContact.Size = New System.Drawing.Size(98, 0)
        Me.pnlContact.TabIndex = 7
        Me.pnlContact.Visible = False
        '
        'DmsContactMethodTablet1
        '
        Me.DmsContactMethodTablet1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsContactMethodTablet1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsContactMethodTablet1.BackColor = System.Drawing.Color.Transparent
        Me.DmsContactMethodTablet1.DmsDataControl = Nothing
        Me.DmsContactMethodTablet1.Location = New System.Drawing.Point(26, 28)
        Me.DmsContactMethodTablet1.Name = "DmsContactMethodTablet1"
        Me.DmsContactMethodTablet1.RecordName = "Jobcard"
        Me.DmsContactMethodTablet1.Size = New System.Drawing.Size(811, 516)
        Me.DmsContactMethodTablet1.TabIndex = 1
        '
        'pnlLoanCar
        '
        Me.pnlLoanCar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.pnlLoanCar.Appearance.Options.UseBackColor = True
        Me.pnlLoanCar.Location = New System.Drawing.Point(684, 578)
        Me.pnlLoanCar.LookAndFeel.SkinName = "Metropolis"
        Me.pnlLoanCar.LookAndFeel.UseDefaultLookAndFeel = True
        Me.pnlLoanCar.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pnlLoanCar.Name = "pnlLoanCar"
        Me.pnlLoanCar.Size = New System.Drawing.Size(177, 10)
        Me.pnlLoanCar.TabIndex = 8
        Me.pnlLoanCar.Visible = False
        '
        'btnNext
        '
        Me.btnNext.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnNext.Appearance.Font = New System.Drawing.Font("NSimSun", 25.0!)
        Me.btnNext.Appearance.Options.UseFont = True
        Me.btnNext.Location = New System.Drawing.Point(952, 224)
        Me.btnNext.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.btnNext.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnNext.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(42, 198)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = ">"
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPrev.Appearance.Font = New System.Drawing.Font("NSimSun", 25.0!)
        Me.btnPrev.Appearance.Options.UseFont = True
        Me.btnPrev.Location = New System.Drawing.Point(14, 223)
        Me.btnPrev.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.btnPrev.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnPrev.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(42, 198)
        Me.btnPrev.TabIndex = 2
        Me.btnPrev.Text = "<"
        '
        'pnlRequestOverview
        '
        Me.pnlRequestOverview.Location = New System.Drawing.Point(748, 578)
        Me.pnlRequestOverview.LookAndFeel.SkinName = "Metropolis"
        Me.pnlRequestOverview.LookAndFeel.UseDefaultLookAndFeel = True
        Me.pnlRequestOverview.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.pnlRequestOverview.Name = "pnlRequestOverview"
        Me.pnlRequestOverview.Size = New System.Drawing.Size(113, 10)
        Me.pnlRequestOverview.TabIndex = 12
        '
        'DmsJobListTablet2
        '
        Me.DmsJobListTablet2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsJobListTablet2.AutoScroll = True
        Me.DmsJobListTablet2.BackColor = System.Drawing.Color.Transparent
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.DmsJobListTablet2.DmsDataControl = clsDmsData1
        Me.DmsJobListTablet2.Location = New System.Drawing.Point(36, 38)
        Me.DmsJobListTablet2.Name = "DmsJobListTablet2"
        Me.DmsJobListTablet2.RecordName = "Jobcard"
        Me.DmsJobListTablet2.Size = New System.Drawing.Size(812, 402)
        Me.DmsJobListTablet2.TabIndex = 1
        Me.DmsJobListTablet2.TechniciansOnly = False
        '
        'btnFranchiseSpecific
        '
        Me.btnFranchiseSpecific.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFranchiseSpecific.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnFranchiseSpecific.Appearance.Options.UseFont = True
        Me.btnFranchiseSpecific.Location = New System.Drawing.Point(24, 557)
        Me.btnFranchiseSpecific.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnFranchiseSpecific.Name = "btnFranchiseSpecific"
        Me.btnFranchiseSpecific.Size = New System.Drawing.Size(33, 14)
        Me.btnFranchiseSpecific.TabIndex = 17
        Me.btnFranchiseSpecific.Text = "Franchise Spec."
        Me.btnFranchiseSpecific.Visible = False
        '
        'btnNonLabour
        '
        Me.btnNonLabour.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNonLabour.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnNonLabour.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnNonLabour.Appearance.Options.UseFont = True
        Me.btnNonLabour.Appearance.Options.UseForeColor = True
        Me.btnNonLabour.Location = New System.Drawing.Point(108, 557)
        Me.btnNonLabour.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnNonLabour.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnNonLabour.Name = "btnNonLabour"
        Me.btnNonLabour.Size = New System.Drawing.Size(28, 10)
        Me.btnNonLabour.TabIndex = 16
        Me.btnNonLabour.Text = "Non Labour"
        Me.btnNonLabour.Visible = False
        '
        'btnAddJob
        '
        Me.btnAddJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddJob.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.Appearance.Options.UseForeColor = True
        Me.btnAddJob.Location = New System.Drawing.Point(36, 473)
        Me.btnAddJob.LookAndFeel.SkinMaskColor = System.Drawing.Color.Moccasin
        Me.btnAddJob.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddJob.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(252, 64)
        Me.btnAddJob.TabIndex = 15
        Me.btnAddJob.Text = "Add Job"
        '
        'btnRebook
        '
        Me.btnRebook.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRebook.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnRebook.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnRebook.Appearance.Options.UseFont = True
        Me.btnRebook.Appearance.Options.UseForeColor = True
        Me.btnRebook.Location = New System.Drawing.Point(64, 560)
        Me.btnRebook.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnRebook.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnRebook.Name = "btnRebook"
        Me.btnRebook.Size = New System.Drawing.Size(35, 11)
        Me.btnRebook.TabIndex = 14
        Me.btnRebook.Text = "Rebook"
        Me.btnRebook.Visible = False
        '
        'btnSupercede
        '
        Me.btnSupercede.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupercede.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnSupercede.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSupercede.Appearance.Options.UseFont = True
        Me.btnSupercede.Appearance.Options.UseForeColor = True
        Me.btnSupercede.Location = New System.Drawing.Point(310, 473)
        Me.btnSupercede.LookAndFeel.SkinMaskColor = System.Drawing.Color.RosyBrown
        Me.btnSupercede.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnSupercede.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSupercede.Name = "btnSupercede"
        Me.btnSupercede.Size = New System.Drawing.Size(252, 64)
        Me.btnSupercede.TabIndex = 13
        Me.btnSupercede.Text = "Supercede"
        '
        'btnAddRequest
        '
        Me.btnAddRequest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddRequest.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddRequest.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnAddRequest.Appearance.Options.UseFont = True
        Me.btnAddRequest.Appearance.Options.UseForeColor = True
        Me.btnAddRequest.Location = New System.Drawing.Point(580, 473)
        Me.btnAddRequest.LookAndFeel.SkinMaskColor = System.Drawing.Color.LightSkyBlue
        Me.btnAddRequest.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddRequest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnAddRequest.Name = "btnAddRequest"
        Me.btnAddRequest.Size = New System.Drawing.Size(252, 64)
        Me.btnAddRequest.TabIndex = 12
        Me.btnAddRequest.Text = "Add Request"
        '
        'DmsGdprTablet1
        '
        Me.DmsGdprTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsGdprTablet1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsGdprTablet1.Appearance.Options.UseBackColor = True
        Me.DmsGdprTablet1.CustId = ""
        Me.DmsGdprTablet1.DmsDataControl = Nothing
        Me.DmsGdprTablet1.DmsRecordName = "Customer"
        Me.DmsGdprTablet1.GdprReadOnly = False
        Me.DmsGdprTablet1.Location = New System.Drawing.Point(116, 118)
        Me.DmsGdprTablet1.Name = "DmsGdprTablet1"
        Me.DmsGdprTablet1.Size = New System.Drawing.Size(635, 340)
        Me.DmsGdprTablet1.TabIndex = 1
        '
        'tabAcceptJob
        '
        Me.tabAcceptJob.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAcceptJob.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabAcceptJob.Appearance.Options.UseFont = True
        Me.tabAcceptJob.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabAcceptJob.AppearancePage.Header.Options.UseFont = True
        Me.tabAcceptJob.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Never
        Me.tabAcceptJob.Location = New System.Drawing.Point(71, 10)
        Me.tabAcceptJob.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.tabAcceptJob.LookAndFeel.UseDefaultLookAndFeel = True
        Me.tabAcceptJob.Name = "tabAcceptJob"
        Me.tabAcceptJob.SelectedTabPage = Me.tpGDPR
        Me.tabAcceptJob.Size = New System.Drawing.Size(868, 620)
        Me.tabAcceptJob.TabIndex = 14
        Me.tabAcceptJob.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpGDPR, Me.tpRequest, Me.tpScheduling, Me.tpContact, Me.tpLoan, Me.tpPayment, Me.tpDents, Me.tpConfirm})
        '
        'tpGDPR
        '
        Me.tpGDPR.Controls.Add(Me.DmsGdprTablet1)
        Me.tpGDPR.Name = "tpGDPR"
        Me.tpGDPR.Size = New System.Drawing.Size(866, 577)
        Me.tpGDPR.Text = "Marketing Settings"
        '
        'tpRequest
        '
        Me.tpRequest.Controls.Add(Me.btnFranchiseSpecific)
        Me.tpRequest.Controls.Add(Me.DmsJobListTablet2)
        Me.tpRequest.Controls.Add(Me.btnNonLabour)
        Me.tpRequest.Controls.Add(Me.pnlRequestOverview)
        Me.tpRequest.Controls.Add(Me.btnAddJob)
        Me.tpRequest.Controls.Add(Me.btnRebook)
        Me.tpRequest.Controls.Add(Me.btnAddRequest)
        Me.tpRequest.Controls.Add(Me.btnSupercede)
        Me.tpRequest.Name = "tpRequest"
        Me.tpRequest.Size = New System.Drawing.Size(866, 577)
        Me.tpRequest.Text = "Request Overview"
        '
        'tpScheduling
        '
        Me.tpScheduling.Controls.Add(Me.dateOut)
        Me.tpScheduling.Controls.Add(Me.DmsTimeEditTablet1)
        Me.tpScheduling.Controls.Add(Me.DmsCheckBoxTablet1)
        Me.tpScheduling.Controls.Add(Me.LabelControl2)
        Me.tpScheduling.Controls.Add(Me.LabelControl3)
        Me.tpScheduling.Name = "tpScheduling"
        Me.tpScheduling.Size = New System.Drawing.Size(866, 577)
        Me.tpScheduling.Text = "Scheduling"
        '
        'tpContact
        '
        Me.tpContact.Controls.Add(Me.DmsContactMethodTablet1)
        Me.tpContact.Controls.Add(Me.pnlContact)
        Me.tpContact.Name = "tpContact"
        Me.tpContact.Size = New System.Drawing.Size(866, 577)
        Me.tpContact.Text = "Contact"
        '
        'tpLoan
        '
        Me.tpLoan.Controls.Add(Me.btnGetSignature)
        Me.tpLoan.Controls.Add(Me.DmsDateEditTablet3)
        Me.tpLoan.Controls.Add(Me.DmsTextBoxTablet7)
        Me.tpLoan.Controls.Add(Me.LabelControl12)
        Me.tpLoan.Controls.Add(Me.LabelControl11)
        Me.tpLoan.Controls.Add(Me.btnAllocateNewCar)
        Me.tpLoan.Controls.Add(Me.btnRemoveCar)
        Me.tpLoan.Controls.Add(Me.DmsTextBoxTablet6)
        Me.tpLoan.Controls.Add(Me.DmsTextBoxTablet5)
        Me.tpLoan.Controls.Add(Me.DmsTextBoxTablet4)
        Me.tpLoan.Controls.Add(Me.LabelControl10)
        Me.tpLoan.Controls.Add(Me.LabelControl6)
        Me.tpLoan.Controls.Add(Me.LabelControl5)
        Me.tpLoan.Controls.Add(Me.DmsTextBoxTablet3)
        Me.tpLoan.Controls.Add(Me.LabelControl7)
        Me.tpLoan.Controls.Add(Me.pnlLoanCar)
        Me.tpLoan.Name = "tpLoan"
        Me.tpLoan.PageVisible = False
        Me.tpLoan.Size = New System.Drawing.Size(866, 577)
        Me.tpLoan.Text = "Loan Car"
        '
        'btnGetSignature
        '
        Me.btnGetSignature.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnGetSignature.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnGetSignature.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnGetSignature.Appearance.Options.UseFont = True
        Me.btnGetSignature.Appearance.Options.UseForeColor = True
        Me.btnGetSignature.Location = New System.Drawing.Point(464, 392)
        Me.btnGetSignature.LookAndFeel.SkinMaskColor = System.Drawing.Color.Aqua
        Me.btnGetSignature.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnGetSignature.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnGetSignature.Name = "btnGetSignature"
        Me.btnGetSignature.Size = New System.Drawing.Size(226, 45)
        Me.btnGetSignature.TabIndex = 33
        Me.btnGetSignature.Text = "Get Signature"
        '
        'DmsDateEditTablet3
        '
        Me.DmsDateEditTablet3.Amc = 2
        Me.DmsDateEditTablet3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsDateEditTablet3.DmsDataControl = Nothing
        Me.DmsDateEditTablet3.Location = New System.Drawing.Point(393, 303)
        Me.DmsDateEditTablet3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.DmsDateEditTablet3.Name = "DmsDateEditTablet3"
        Me.DmsDateEditTablet3.RecordName = "LoanCar"
        Me.DmsDateEditTablet3.Size = New System.Drawing.Size(153, 38)
        Me.DmsDateEditTablet3.Svmc = 0
        Me.DmsDateEditTablet3.TabIndex = 32
        Me.DmsDateEditTablet3.Vmc = 0
        '
        'DmsTextBoxTablet7
        '
        Me.DmsTextBoxTablet7.Amc = 3
        Me.DmsTextBoxTablet7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DmsTextBoxTablet7.DmsDataControl = Nothing
        Me.DmsTextBoxTablet7.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTextBoxTablet7.Location = New System.Drawing.Point(632, 303)
        Me.DmsTextBoxTablet7.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.DmsTextBoxTablet7.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet7.Name = "DmsTextBoxTablet7"
        Me.DmsTextBoxTablet7.RecordName = "LoanCar"
        Me.DmsTextBoxTablet7.SelectionStart = 0
        Me.DmsTextBoxTablet7.Size = New System.Drawing.Size(92, 38)
        Me.DmsTextBoxTablet7.Svmc = 0
        Me.DmsTextBoxTablet7.TabIndex = 31
        Me.DmsTextBoxTablet7.Type = DorleVo.DmsTextBoxTablet.DataType.TimeType
        Me.DmsTextBoxTablet7.Vmc = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(576, 307)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(21, 31)
        Me.LabelControl12.TabIndex = 30
        Me.LabelControl12.Text = "At"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(141, 306)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(127, 31)
        Me.LabelControl11.TabIndex = 29
        Me.LabelControl11.Text = "Collected On"
        '
        'btnAllocateNewCar
        '
        Me.btnAllocateNewCar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAllocateNewCar.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAllocateNewCar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAllocateNewCar.Appearance.Options.UseFont = True
        Me.btnAllocateNewCar.Appearance.Options.UseForeColor = True
        Me.btnAllocateNewCar.Location = New System.Drawing.Point(173, 456)
        Me.btnAllocateNewCar.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnAllocateNewCar.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAllocateNewCar.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnAllocateNewCar.Name = "btnAllocateNewCar"
        Me.btnAllocateNewCar.Size = New System.Drawing.Size(226, 45)
        Me.btnAllocateNewCar.TabIndex = 28
        Me.btnAllocateNewCar.Text = "Allocate New Car"
        '
        'btnRemoveCar
        '
        Me.btnRemoveCar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRemoveCar.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnRemoveCar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRemoveCar.Appearance.Options.UseFont = True
        Me.btnRemoveCar.Appearance.Options.UseForeColor = True
        Me.btnRemoveCar.Location = New System.Drawing.Point(173, 392)
        Me.btnRemoveCar.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnRemoveCar.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnRemoveCar.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnRemoveCar.Name = "btnRemoveCar"
        Me.btnRemoveCar.Size = New System.Drawing.Size(226, 45)
        Me.btnRemoveCar.TabIndex = 27
        Me.btnRemoveCar.Text = "Remove Car"
        '
        'DmsTextBoxTablet6
        '
        Me.DmsTextBoxTablet6.Amc = 14
        Me.DmsTextBoxTablet6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DmsTextBoxTablet6.DmsDataControl = Nothing
        Me.DmsTextBoxTablet6.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTextBoxTablet6.Location = New System.Drawing.Point(393, 244)
        Me.DmsTextBoxTablet6.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.DmsTextBoxTablet6.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet6.Name = "DmsTextBoxTablet6"
        Me.DmsTextBoxTablet6.RecordName = "JobCard"
        Me.DmsTextBoxTablet6.SelectionStart = 0
        Me.DmsTextBoxTablet6.Size = New System.Drawing.Size(153, 38)
        Me.DmsTextBoxTablet6.Svmc = 0
        Me.DmsTextBoxTablet6.TabIndex = 26
        Me.DmsTextBoxTablet6.Type = DorleVo.DmsTextBoxTablet.DataType.StringType
        Me.DmsTextBoxTablet6.Vmc = 20
        '
        'DmsTextBoxTablet5
        '
        Me.DmsTextBoxTablet5.Amc = 1
        Me.DmsTextBoxTablet5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DmsTextBoxTablet5.DmsDataControl = Nothing
        Me.DmsTextBoxTablet5.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTextBoxTablet5.Location = New System.Drawing.Point(393, 185)
        Me.DmsTextBoxTablet5.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.DmsTextBoxTablet5.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet5.Name = "DmsTextBoxTablet5"
        Me.DmsTextBoxTablet5.RecordName = "LoanCar"
        Me.DmsTextBoxTablet5.SelectionStart = 0
        Me.DmsTextBoxTablet5.Size = New System.Drawing.Size(331, 38)
        Me.DmsTextBoxTablet5.Svmc = 0
        Me.DmsTextBoxTablet5.TabIndex = 25
        Me.DmsTextBoxTablet5.Type = DorleVo.DmsTextBoxTablet.DataType.StringType
        Me.DmsTextBoxTablet5.Vmc = 0
        '
        'DmsTextBoxTablet4
        '
        Me.DmsTextBoxTablet4.Amc = 14
        Me.DmsTextBoxTablet4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DmsTextBoxTablet4.DmsDataControl = Nothing
        Me.DmsTextBoxTablet4.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTextBoxTablet4.Location = New System.Drawing.Point(393, 126)
        Me.DmsTextBoxTablet4.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.DmsTextBoxTablet4.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet4.Name = "DmsTextBoxTablet4"
        Me.DmsTextBoxTablet4.RecordName = "JobCard"
        Me.DmsTextBoxTablet4.SelectionStart = 0
        Me.DmsTextBoxTablet4.Size = New System.Drawing.Size(331, 38)
        Me.DmsTextBoxTablet4.Svmc = 0
        Me.DmsTextBoxTablet4.TabIndex = 24
        Me.DmsTextBoxTablet4.Type = DorleVo.DmsTextBoxTablet.DataType.StringType
        Me.DmsTextBoxTablet4.Vmc = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(141, 247)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(120, 31)
        Me.LabelControl10.TabIndex = 23
        Me.LabelControl10.Text = "Mileage Out"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(141, 188)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(86, 31)
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = "Loan Car"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(141, 129)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(107, 31)
        Me.LabelControl5.TabIndex = 21
        Me.LabelControl5.Text = "Licence No"
        '
        'DmsTextBoxTablet3
        '
        Me.DmsTextBoxTablet3.Amc = 14
        Me.DmsTextBoxTablet3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DmsTextBoxTablet3.DmsDataControl = Nothing
        Me.DmsTextBoxTablet3.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTextBoxTablet3.Location = New System.Drawing.Point(393, 67)
        Me.DmsTextBoxTablet3.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.DmsTextBoxTablet3.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet3.Name = "DmsTextBoxTablet3"
        Me.DmsTextBoxTablet3.RecordName = "JobCard"
        Me.DmsTextBoxTablet3.SelectionStart = 0
        Me.DmsTextBoxTablet3.Size = New System.Drawing.Size(331, 38)
        Me.DmsTextBoxTablet3.Svmc = 0
        Me.DmsTextBoxTablet3.TabIndex = 20
        Me.DmsTextBoxTablet3.Type = DorleVo.DmsTextBoxTablet.DataType.StringType
        Me.DmsTextBoxTablet3.Vmc = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(141, 70)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(136, 31)
        Me.LabelControl7.TabIndex = 19
        Me.LabelControl7.Text = "Driver's Name"
        '
        'tpPayment
        '
        Me.tpPayment.Controls.Add(Me.DmsPaymentMethodTablet1)
        Me.tpPayment.Name = "tpPayment"
        Me.tpPayment.Size = New System.Drawing.Size(866, 577)
        Me.tpPayment.Text = "Payment Method"
        '
        'DmsPaymentMethodTablet1
        '
        Me.DmsPaymentMethodTablet1.AllowDirectPosting = False
        Me.DmsPaymentMethodTablet1.Amc = 24
        Me.DmsPaymentMethodTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsPaymentMethodTablet1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsPaymentMethodTablet1.Appearance.Options.UseBackColor = True
        Me.DmsPaymentMethodTablet1.DmsDataControl = Nothing
        Me.DmsPaymentMethodTablet1.Location = New System.Drawing.Point(131, 67)
        Me.DmsPaymentMethodTablet1.LoyaltyPointsAllocated = 0
        Me.DmsPaymentMethodTablet1.LoyaltyPointsAvailable = 0
        Me.DmsPaymentMethodTablet1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.DmsPaymentMethodTablet1.Name = "DmsPaymentMethodTablet1"
        Me.DmsPaymentMethodTablet1.RecordName = "JobCard"
        Me.DmsPaymentMethodTablet1.Size = New System.Drawing.Size(604, 460)
        Me.DmsPaymentMethodTablet1.TabIndex = 10
        '
        'tpDents
        '
        Me.tpDents.Controls.Add(Me.rptDentsChips)
        Me.tpDents.Controls.Add(Me.btnViewEditInspection)
        Me.tpDents.Name = "tpDents"
        Me.tpDents.Size = New System.Drawing.Size(866, 577)
        Me.tpDents.Text = "Dents/Chips"
        '
        'rptDentsChips
        '
        Me.rptDentsChips.AllowColumnMove = True
        Me.rptDentsChips.AllowSort = True
        Me.rptDentsChips.AllowUpdate = False
        Me.rptDentsChips.AllowUpdateOnBlur = False
        Me.rptDentsChips.AlternatingRows = False
        Me.rptDentsChips.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptDentsChips.AutoFilter = True
        Me.rptDentsChips.CaptionHeight = 0
        Me.rptDentsChips.CollapseColor = System.Drawing.Color.Empty
        Me.rptDentsChips.DataMember = ""
        Me.rptDentsChips.DataSource = Nothing
        Me.rptDentsChips.DataView = Nothing
        Me.rptDentsChips.DmsDataControl = Nothing
        Me.rptDentsChips.ExpandColor = System.Drawing.Color.Empty
        Me.rptDentsChips.FetchRowStyles = False
        Me.rptDentsChips.FilterBar = False
        Me.rptDentsChips.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDentsChips.GroupBar = False
        Me.rptDentsChips.GroupByCaption = Nothing
        Me.rptDentsChips.GroupSummary = DorleVo.DmsReportTablet.GroupFooterMode.ShowFooterWithGroupFooterRow
        Me.rptDentsChips.Heading = Nothing
        Me.rptDentsChips.Location = New System.Drawing.Point(50, 76)
        Me.rptDentsChips.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.rptDentsChips.MarqueeStyle = Nothing
        Me.rptDentsChips.MultiSelect = False
        Me.rptDentsChips.Name = "rptDentsChips"
        Me.rptDentsChips.ScrollTrack = False
        Me.rptDentsChips.ShowSelectedCell = True
        Me.rptDentsChips.Size = New System.Drawing.Size(766, 337)
        Me.rptDentsChips.SourceDataView = Nothing
        Me.rptDentsChips.TabIndex = 133
        Me.rptDentsChips.WrapCellPointer = False
        '
        'btnViewEditInspection
        '
        Me.btnViewEditInspection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewEditInspection.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnViewEditInspection.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnViewEditInspection.Appearance.Options.UseFont = True
        Me.btnViewEditInspection.Appearance.Options.UseForeColor = True
        Me.btnViewEditInspection.Location = New System.Drawing.Point(273, 444)
        Me.btnViewEditInspection.LookAndFeel.SkinMaskColor = System.Drawing.Color.Orange
        Me.btnViewEditInspection.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnViewEditInspection.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnViewEditInspection.Name = "btnViewEditInspection"
        Me.btnViewEditInspection.Size = New System.Drawing.Size(320, 57)
        Me.btnViewEditInspection.TabIndex = 132
        Me.btnViewEditInspection.Text = "View/Edit Inspection"
        '
        'tpConfirm
        '
        Me.tpConfirm.Controls.Add(Me.btnFinalSignature)
        Me.tpConfirm.Controls.Add(Me.chkJobCardEmail)
        Me.tpConfirm.Controls.Add(Me.chkJobCardPrint)
        Me.tpConfirm.Controls.Add(Me.btnCancel)
        Me.tpConfirm.Controls.Add(Me.btnAcceptJob)
        Me.tpConfirm.Name = "tpConfirm"
        Me.tpConfirm.Size = New System.Drawing.Size(866, 577)
        Me.tpConfirm.Text = "Confirm Job"
        '
        'btnFinalSignature
        '
        Me.btnFinalSignature.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFinalSignature.Appearance.BackColor = System.Drawing.Color.Lime
        Me.btnFinalSignature.Appearance.BackColor2 = System.Drawing.Color.LimeGreen
        Me.btnFinalSignature.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.btnFinalSignature.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.btnFinalSignature.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnFinalSignature.Appearance.Options.UseBackColor = True
        Me.btnFinalSignature.Appearance.Options.UseBorderColor = True
        Me.btnFinalSignature.Appearance.Options.UseFont = True
        Me.btnFinalSignature.Appearance.Options.UseForeColor = True
        Me.btnFinalSignature.Location = New System.Drawing.Point(665, 182)
        Me.btnFinalSignature.LookAndFeel.SkinMaskColor = System.Drawing.Color.Aqua
        Me.btnFinalSignature.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnFinalSignature.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnFinalSignature.Name = "btnFinalSignature"
        Me.btnFinalSignature.Size = New System.Drawing.Size(97, 44)
        Me.btnFinalSignature.TabIndex = 16
        Me.btnFinalSignature.Text = "Sign"
        Me.btnFinalSignature.Visible = False
        '
        'chkJobCardEmail
        '
        Me.chkJobCardEmail.Amc = 0
        Me.chkJobCardEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkJobCardEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkJobCardEmail.Appearance.Options.UseBackColor = True
        Me.chkJobCardEmail.Caption = "Email to Customer"
        Me.chkJobCardEmail.Checked = False
        Me.chkJobCardEmail.CheckState = False
        Me.chkJobCardEmail.DmsDataControl = Nothing
        Me.chkJobCardEmail.Location = New System.Drawing.Point(301, 234)
        Me.chkJobCardEmail.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.chkJobCardEmail.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkJobCardEmail.LookAndFeel.UseDefaultLookAndFeel = True
        Me.chkJobCardEmail.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkJobCardEmail.Name = "chkJobCardEmail"
        Me.chkJobCardEmail.RecordName = "settings"
        Me.chkJobCardEmail.Size = New System.Drawing.Size(282, 51)
        Me.chkJobCardEmail.Svmc = 0
        Me.chkJobCardEmail.TabIndex = 15
        Me.chkJobCardEmail.Vmc = 2
        '
        'chkJobCardPrint
        '
        Me.chkJobCardPrint.Amc = 0
        Me.chkJobCardPrint.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkJobCardPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkJobCardPrint.Appearance.Options.UseBackColor = True
        Me.chkJobCardPrint.Caption = "Print Job Card"
        Me.chkJobCardPrint.Checked = False
        Me.chkJobCardPrint.CheckState = False
        Me.chkJobCardPrint.DmsDataControl = Nothing
        Me.chkJobCardPrint.Location = New System.Drawing.Point(301, 173)
        Me.chkJobCardPrint.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.chkJobCardPrint.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkJobCardPrint.LookAndFeel.UseDefaultLookAndFeel = True
        Me.chkJobCardPrint.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkJobCardPrint.Name = "chkJobCardPrint"
        Me.chkJobCardPrint.RecordName = "settings"
        Me.chkJobCardPrint.Size = New System.Drawing.Size(282, 49)
        Me.chkJobCardPrint.Svmc = 0
        Me.chkJobCardPrint.TabIndex = 14
        Me.chkJobCardPrint.Vmc = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.BackColor2 = System.Drawing.Color.DarkRed
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Location = New System.Drawing.Point(104, 358)
        Me.btnCancel.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(282, 62)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        '
        'btnAcceptJob
        '
        Me.btnAcceptJob.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAcceptJob.Appearance.BackColor = System.Drawing.Color.Lime
        Me.btnAcceptJob.Appearance.BackColor2 = System.Drawing.Color.LimeGreen
        Me.btnAcceptJob.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.btnAcceptJob.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.btnAcceptJob.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAcceptJob.Appearance.Options.UseBackColor = True
        Me.btnAcceptJob.Appearance.Options.UseBorderColor = True
        Me.btnAcceptJob.Appearance.Options.UseFont = True
        Me.btnAcceptJob.Appearance.Options.UseForeColor = True
        Me.btnAcceptJob.Location = New System.Drawing.Point(480, 358)
        Me.btnAcceptJob.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnAcceptJob.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.LimeGreen
        Me.btnAcceptJob.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAcceptJob.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnAcceptJob.Name = "btnAcceptJob"
        Me.btnAcceptJob.Size = New System.Drawing.Size(282, 62)
        Me.btnAcceptJob.TabIndex = 12
        Me.btnAcceptJob.Text = "Accept"
        '
        'frmDigitalAcceptJob
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tabAcceptJob)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Margin = New System.Windows.Forms.Padding(8, 13, 8, 13)
        Me.Name = "frmDigitalAcceptJob"
        Me.ShowIcon = False
        Me.Text = "frmDigitalAcceptJob"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dateOut.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlLoanCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlRequestOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabAcceptJob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAcceptJob.ResumeLayout(False)
        Me.tpGDPR.ResumeLayout(False)
        Me.tpRequest.ResumeLayout(False)
        Me.tpScheduling.ResumeLayout(False)
        Me.tpScheduling.PerformLayout()
        Me.tpContact.ResumeLayout(False)
        Me.tpLoan.ResumeLayout(False)
        Me.tpLoan.PerformLayout()
        Me.tpPayment.ResumeLayout(False)
        Me.tpDents.ResumeLayout(False)
        Me.tpConfirm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsTextBoxTablet1 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsDateEditTablet1 As DorleVo.DmsDateEditTablet
    Friend WithEvents pnlContact As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlLoanCar As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRequestOverview As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRebook As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSupercede As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddRequest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFranchiseSpecific As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNonLabour As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddJob As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsCheckBoxTablet1 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsContactMethodTablet1 As DmsContactMethodTablet
    Friend WithEvents DmsTimeEditTablet1 As DorleVo.DmsTimeEditTablet
    Friend WithEvents dateOut As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DmsGdprTablet1 As DmsGdprTablet
    Friend WithEvents DmsJobListTablet2 As DmsJobListTablet
    Friend WithEvents tabAcceptJob As DorleVo.NavTabControl
    Friend WithEvents tpGDPR As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpRequest As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpScheduling As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpContact As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpPayment As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpDents As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpConfirm As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpLoan As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnGetSignature As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsDateEditTablet3 As DorleVo.DmsDateEditTablet
    Friend WithEvents DmsTextBoxTablet7 As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAllocateNewCar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemoveCar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsTextBoxTablet6 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBoxTablet5 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBoxTablet4 As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBoxTablet3 As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsPaymentMethodTablet1 As DorleVo.DmsPaymentMethodTablet
    Friend WithEvents rptDentsChips As DorleVo.DmsReportTablet
    Friend WithEvents btnViewEditInspection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFinalSignature As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkJobCardEmail As DorleVo.DmsCheckBoxTablet
    Friend WithEvents chkJobCardPrint As DorleVo.DmsCheckBoxTablet
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAcceptJob As DevExpress.XtraEditors.SimpleButton
End Class
