<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigitalReleaseJob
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
        Me.btnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAmountToCollect = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsPaymentMethod1 = New DorleVo.DmsPaymentMethodTablet()
        Me.btnViewMileageLog = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsCheckBoxTablet1 = New DorleVo.DmsCheckBoxTablet()
        Me.txtMotExpiry = New DorleVo.DmsDateEditTablet()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsDateEditTablet1 = New DorleVo.DmsDateEditTablet()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsDateEditTablet2 = New DorleVo.DmsDateEditTablet()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dmsLookupTester = New DorleVo.DmsLookupTablet()
        Me.dmsLookupPassFail = New DorleVo.DmsLookupTablet()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.tabReleaseJob = New DorleVo.NavTabControl()
        Me.tbMonies = New DevExpress.XtraTab.XtraTabPage()
        Me.tbVwEvents = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBoxTablet2 = New DorleVo.DmsTextBoxTablet()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.txtNoVms = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBoxTablet()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox40 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox32 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox29 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox35 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox34 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox33 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox39 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox37 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox36 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox38 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox28 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox41 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox31 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox30 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBoxTablet()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBoxTablet()
        Me.tbMarketing = New DevExpress.XtraTab.XtraTabPage()
        Me.tbLoan = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsBtnLoanCarPrevNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsTextBoxMultilineTablet1 = New DorleVo.DmsTextBoxMultilineTablet()
        Me.DmsTextBoxTablet4 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBoxTablet3 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBoxTablet1 = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsDateEditTablet4 = New DorleVo.DmsDateEditTablet()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.tbMotInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.tbRelease = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRelease = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.tabReleaseJob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReleaseJob.SuspendLayout()
        Me.tbMonies.SuspendLayout()
        Me.tbVwEvents.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tbMarketing.SuspendLayout()
        Me.tbLoan.SuspendLayout()
        Me.tbMotInfo.SuspendLayout()
        Me.tbRelease.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPrev.Appearance.Font = New System.Drawing.Font("NSimSun", 25.0!)
        Me.btnPrev.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnPrev.Appearance.Options.UseFont = True
        Me.btnPrev.Appearance.Options.UseForeColor = True
        Me.btnPrev.Location = New System.Drawing.Point(14, 223)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(42, 198)
        Me.btnPrev.TabIndex = 3
        Me.btnPrev.Text = "<"
        '
        'btnNext
        '
        Me.btnNext.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnNext.Appearance.Font = New System.Drawing.Font("NSimSun", 25.0!)
        Me.btnNext.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnNext.Appearance.Options.UseFont = True
        Me.btnNext.Appearance.Options.UseForeColor = True
        Me.btnNext.Location = New System.Drawing.Point(952, 224)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(42, 198)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = ">"
        '
        'txtAmountToCollect
        '
        Me.txtAmountToCollect.Amc = 9
        Me.txtAmountToCollect.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtAmountToCollect.BackColor = System.Drawing.Color.Transparent
        Me.txtAmountToCollect.DmsDataControl = Nothing
        Me.txtAmountToCollect.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtAmountToCollect.Location = New System.Drawing.Point(406, 46)
        Me.txtAmountToCollect.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtAmountToCollect.MaximumSize = New System.Drawing.Size(195, 38)
        Me.txtAmountToCollect.Name = "txtAmountToCollect"
        Me.txtAmountToCollect.RecordName = "Release"
        Me.txtAmountToCollect.SelectionStart = CType(0, Object)
        Me.txtAmountToCollect.Size = New System.Drawing.Size(195, 38)
        Me.txtAmountToCollect.Svmc = 0
        Me.txtAmountToCollect.TabIndex = 6
        Me.txtAmountToCollect.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.txtAmountToCollect.Vmc = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(189, 49)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(175, 31)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Amount to Collect"
        '
        'DmsPaymentMethod1
        '
        Me.DmsPaymentMethod1.AllowDirectPosting = False
        Me.DmsPaymentMethod1.Amc = 2
        Me.DmsPaymentMethod1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsPaymentMethod1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsPaymentMethod1.Appearance.Options.UseBackColor = True
        Me.DmsPaymentMethod1.DmsDataControl = Nothing
        Me.DmsPaymentMethod1.Location = New System.Drawing.Point(134, 94)
        Me.DmsPaymentMethod1.LoyaltyPointsAllocated = 0
        Me.DmsPaymentMethod1.LoyaltyPointsAvailable = 0
        Me.DmsPaymentMethod1.Name = "DmsPaymentMethod1"
        Me.DmsPaymentMethod1.RecordName = "Release"
        Me.DmsPaymentMethod1.Size = New System.Drawing.Size(606, 469)
        Me.DmsPaymentMethod1.TabIndex = 1
        '
        'btnViewMileageLog
        '
        Me.btnViewMileageLog.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnViewMileageLog.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnViewMileageLog.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnViewMileageLog.Appearance.Options.UseFont = True
        Me.btnViewMileageLog.Appearance.Options.UseForeColor = True
        Me.btnViewMileageLog.Location = New System.Drawing.Point(348, 409)
        Me.btnViewMileageLog.Name = "btnViewMileageLog"
        Me.btnViewMileageLog.Size = New System.Drawing.Size(206, 38)
        Me.btnViewMileageLog.TabIndex = 306
        Me.btnViewMileageLog.Text = "View Mileage Log"
        Me.btnViewMileageLog.Visible = False
        '
        'DmsCheckBoxTablet1
        '
        Me.DmsCheckBoxTablet1.Amc = 10
        Me.DmsCheckBoxTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsCheckBoxTablet1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsCheckBoxTablet1.Appearance.Options.UseBackColor = True
        Me.DmsCheckBoxTablet1.Caption = "Follow up from This Branch"
        Me.DmsCheckBoxTablet1.Checked = False
        Me.DmsCheckBoxTablet1.CheckState = False
        Me.DmsCheckBoxTablet1.DmsDataControl = Nothing
        Me.DmsCheckBoxTablet1.Location = New System.Drawing.Point(260, 283)
        Me.DmsCheckBoxTablet1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.DmsCheckBoxTablet1.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DmsCheckBoxTablet1.Name = "DmsCheckBoxTablet1"
        Me.DmsCheckBoxTablet1.RecordName = "Release"
        Me.DmsCheckBoxTablet1.Size = New System.Drawing.Size(337, 46)
        Me.DmsCheckBoxTablet1.Svmc = 0
        Me.DmsCheckBoxTablet1.TabIndex = 9
        Me.DmsCheckBoxTablet1.Vmc = 0
        '
        'txtMotExpiry
        '
        Me.txtMotExpiry.Amc = 12
        Me.txtMotExpiry.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMotExpiry.DmsDataControl = Nothing
        Me.txtMotExpiry.Location = New System.Drawing.Point(456, 183)
        Me.txtMotExpiry.Name = "txtMotExpiry"
        Me.txtMotExpiry.QmData = Nothing
        Me.txtMotExpiry.RecordName = "Release"
        Me.txtMotExpiry.Size = New System.Drawing.Size(142, 38)
        Me.txtMotExpiry.Svmc = 0
        Me.txtMotExpiry.TabIndex = 7
        Me.txtMotExpiry.Vmc = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(261, 183)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(164, 31)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "MOT Expiry Date"
        '
        'DmsDateEditTablet1
        '
        Me.DmsDateEditTablet1.Amc = 18
        Me.DmsDateEditTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsDateEditTablet1.DmsDataControl = Nothing
        Me.DmsDateEditTablet1.Location = New System.Drawing.Point(456, 236)
        Me.DmsDateEditTablet1.Name = "DmsDateEditTablet1"
        Me.DmsDateEditTablet1.QmData = Nothing
        Me.DmsDateEditTablet1.RecordName = "Release"
        Me.DmsDateEditTablet1.Size = New System.Drawing.Size(142, 38)
        Me.DmsDateEditTablet1.Svmc = 0
        Me.DmsDateEditTablet1.TabIndex = 5
        Me.DmsDateEditTablet1.Vmc = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(261, 236)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(146, 31)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Next VHC Date"
        '
        'DmsDateEditTablet2
        '
        Me.DmsDateEditTablet2.Amc = 5
        Me.DmsDateEditTablet2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsDateEditTablet2.DmsDataControl = Nothing
        Me.DmsDateEditTablet2.Location = New System.Drawing.Point(456, 132)
        Me.DmsDateEditTablet2.Name = "DmsDateEditTablet2"
        Me.DmsDateEditTablet2.QmData = Nothing
        Me.DmsDateEditTablet2.RecordName = "Release"
        Me.DmsDateEditTablet2.Size = New System.Drawing.Size(142, 38)
        Me.DmsDateEditTablet2.Svmc = 0
        Me.DmsDateEditTablet2.TabIndex = 3
        Me.DmsDateEditTablet2.Vmc = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(261, 132)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(119, 31)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Next Service"
        '
        'dmsLookupTester
        '
        Me.dmsLookupTester.AllowCreate = False
        Me.dmsLookupTester.Amc = 13
        Me.dmsLookupTester.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dmsLookupTester.DefaultValue = ""
        Me.dmsLookupTester.Description = Nothing
        Me.dmsLookupTester.DmsDataControl = Nothing
        Me.dmsLookupTester.DmsRecordName = "Release"
        Me.dmsLookupTester.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsLookupTester.Location = New System.Drawing.Point(431, 222)
        Me.dmsLookupTester.LookupAmc = "1"
        Me.dmsLookupTester.LookupFileName = "PROFILE.TABLES"
        Me.dmsLookupTester.LookupItemName = "6"
        Me.dmsLookupTester.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.dmsLookupTester.Name = "dmsLookupTester"
        Me.dmsLookupTester.Size = New System.Drawing.Size(246, 42)
        Me.dmsLookupTester.Svmc = 0
        Me.dmsLookupTester.TabIndex = 8
        Me.dmsLookupTester.Value = Nothing
        Me.dmsLookupTester.Vmc = 0
        '
        'dmsLookupPassFail
        '
        Me.dmsLookupPassFail.AllowCreate = False
        Me.dmsLookupPassFail.Amc = 11
        Me.dmsLookupPassFail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dmsLookupPassFail.DefaultValue = "1"
        Me.dmsLookupPassFail.Description = New String() {"Pass", "Fail"}
        Me.dmsLookupPassFail.DmsDataControl = Nothing
        Me.dmsLookupPassFail.DmsRecordName = "Release"
        Me.dmsLookupPassFail.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsLookupPassFail.Location = New System.Drawing.Point(431, 168)
        Me.dmsLookupPassFail.LookupAmc = "0"
        Me.dmsLookupPassFail.LookupFileName = "PROFILE.TABLES"
        Me.dmsLookupPassFail.LookupItemName = Nothing
        Me.dmsLookupPassFail.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.dmsLookupPassFail.Name = "dmsLookupPassFail"
        Me.dmsLookupPassFail.Size = New System.Drawing.Size(138, 42)
        Me.dmsLookupPassFail.Svmc = 0
        Me.dmsLookupPassFail.TabIndex = 7
        Me.dmsLookupPassFail.Value = New String() {"1", "0"}
        Me.dmsLookupPassFail.Vmc = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(223, 222)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(60, 31)
        Me.LabelControl14.TabIndex = 6
        Me.LabelControl14.Text = "Tester"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(223, 172)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(117, 31)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Pass or Fail?"
        '
        'tabReleaseJob
        '
        Me.tabReleaseJob.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabReleaseJob.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabReleaseJob.Appearance.Options.UseFont = True
        Me.tabReleaseJob.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabReleaseJob.AppearancePage.Header.Options.UseFont = True
        Me.tabReleaseJob.Location = New System.Drawing.Point(71, 10)
        Me.tabReleaseJob.Name = "tabReleaseJob"
        Me.tabReleaseJob.SelectedTabPage = Me.tbMonies
        Me.tabReleaseJob.Size = New System.Drawing.Size(868, 620)
        Me.tabReleaseJob.TabIndex = 15
        Me.tabReleaseJob.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbVwEvents, Me.tbMonies, Me.tbMarketing, Me.tbLoan, Me.tbMotInfo, Me.tbRelease})
        '
        'tbMonies
        '
        Me.tbMonies.Controls.Add(Me.txtAmountToCollect)
        Me.tbMonies.Controls.Add(Me.DmsPaymentMethod1)
        Me.tbMonies.Controls.Add(Me.LabelControl3)
        Me.tbMonies.Name = "tbMonies"
        Me.tbMonies.Size = New System.Drawing.Size(866, 577)
        Me.tbMonies.Text = "Monies to Collect"
        '
        'tbVwEvents
        '
        Me.tbVwEvents.AllowTouchScroll = True
        Me.tbVwEvents.AutoScroll = True
        Me.tbVwEvents.Controls.Add(Me.DmsLabel1)
        Me.tbVwEvents.Controls.Add(Me.Label2)
        Me.tbVwEvents.Controls.Add(Me.DmsTextBoxTablet2)
        Me.tbVwEvents.Controls.Add(Me.GroupBox2)
        Me.tbVwEvents.Controls.Add(Me.GroupBox1)
        Me.tbVwEvents.Name = "tbVwEvents"
        Me.tbVwEvents.Size = New System.Drawing.Size(866, 577)
        Me.tbVwEvents.Text = "VW Events"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(367, 1017)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(0, 31)
        Me.DmsLabel1.TabIndex = 18
        Me.DmsLabel1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(38, 986)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 31)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Franchise Transaction Number"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBoxTablet2
        '
        Me.DmsTextBoxTablet2.Amc = 156
        Me.DmsTextBoxTablet2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBoxTablet2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxTablet2.DmsDataControl = Nothing
        Me.DmsTextBoxTablet2.Location = New System.Drawing.Point(422, 986)
        Me.DmsTextBoxTablet2.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBoxTablet2.Name = "DmsTextBoxTablet2"
        Me.DmsTextBoxTablet2.RecordName = "JobCard"
        Me.DmsTextBoxTablet2.SelectionStart = CType(0, Object)
        Me.DmsTextBoxTablet2.Size = New System.Drawing.Size(395, 38)
        Me.DmsTextBoxTablet2.Svmc = 43
        Me.DmsTextBoxTablet2.TabIndex = 16
        Me.DmsTextBoxTablet2.Type = DorleVo.DmsTextBoxTablet.DataType.[String]
        Me.DmsTextBoxTablet2.Vmc = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupBox2.AppearanceCaption.Options.UseFont = True
        Me.GroupBox2.Controls.Add(Me.txtNoVms)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox13)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox12)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox11)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox10)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox9)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 787)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(807, 187)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.Text = "Marketing Preferences"
        '
        'txtNoVms
        '
        Me.txtNoVms.Amc = 156
        Me.txtNoVms.Caption = "Do not upload to VMS"
        Me.txtNoVms.Checked = False
        Me.txtNoVms.CheckState = False
        Me.txtNoVms.DmsDataControl = Nothing
        Me.txtNoVms.Location = New System.Drawing.Point(479, 129)
        Me.txtNoVms.Name = "txtNoVms"
        Me.txtNoVms.RecordName = "JobCard"
        Me.txtNoVms.Size = New System.Drawing.Size(287, 38)
        Me.txtNoVms.Svmc = 30
        Me.txtNoVms.TabIndex = 13
        Me.txtNoVms.Visible = False
        Me.txtNoVms.Vmc = 1
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 156
        Me.DmsCheckBox13.Caption = "Allow Contact by SMS?"
        Me.DmsCheckBox13.Checked = False
        Me.DmsCheckBox13.CheckState = False
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.Location = New System.Drawing.Point(479, 91)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.RecordName = "JobCard"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(287, 27)
        Me.DmsCheckBox13.Svmc = 14
        Me.DmsCheckBox13.TabIndex = 12
        Me.DmsCheckBox13.Vmc = 1
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 156
        Me.DmsCheckBox12.Caption = "Allow Contact by Email?"
        Me.DmsCheckBox12.Checked = False
        Me.DmsCheckBox12.CheckState = False
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.Location = New System.Drawing.Point(85, 88)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.RecordName = "JobCard"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(317, 35)
        Me.DmsCheckBox12.Svmc = 13
        Me.DmsCheckBox12.TabIndex = 11
        Me.DmsCheckBox12.Vmc = 1
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 156
        Me.DmsCheckBox11.Caption = "Allow Contact by Letter?"
        Me.DmsCheckBox11.Checked = False
        Me.DmsCheckBox11.CheckState = False
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(85, 129)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.RecordName = "JobCard"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(317, 38)
        Me.DmsCheckBox11.Svmc = 12
        Me.DmsCheckBox11.TabIndex = 10
        Me.DmsCheckBox11.Vmc = 1
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 156
        Me.DmsCheckBox10.Caption = "Allow Contact by Phone?"
        Me.DmsCheckBox10.Checked = False
        Me.DmsCheckBox10.CheckState = False
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(479, 55)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.RecordName = "JobCard"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(287, 27)
        Me.DmsCheckBox10.Svmc = 11
        Me.DmsCheckBox10.TabIndex = 9
        Me.DmsCheckBox10.Vmc = 1
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 156
        Me.DmsCheckBox9.Caption = "Allow Brand Marketing"
        Me.DmsCheckBox9.Checked = False
        Me.DmsCheckBox9.CheckState = False
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(85, 55)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.RecordName = "JobCard"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(317, 26)
        Me.DmsCheckBox9.Svmc = 10
        Me.DmsCheckBox9.TabIndex = 8
        Me.DmsCheckBox9.Vmc = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupBox1.AppearanceCaption.Options.UseFont = True
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox40)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox32)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox29)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox27)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox26)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox25)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox35)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox34)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox33)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox17)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox20)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox19)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox39)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox37)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox36)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox24)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox23)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox22)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox21)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox8)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox7)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox6)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox38)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox28)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox41)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox31)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox30)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox18)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox16)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox15)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox14)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(807, 764)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.Text = "VW Service Events"
        '
        'DmsCheckBox40
        '
        Me.DmsCheckBox40.Amc = 156
        Me.DmsCheckBox40.Caption = "Repair Non Warranty"
        Me.DmsCheckBox40.Checked = False
        Me.DmsCheckBox40.CheckState = False
        Me.DmsCheckBox40.DmsDataControl = Nothing
        Me.DmsCheckBox40.Location = New System.Drawing.Point(479, 664)
        Me.DmsCheckBox40.Name = "DmsCheckBox40"
        Me.DmsCheckBox40.RecordName = "JobCard"
        Me.DmsCheckBox40.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox40.Svmc = 41
        Me.DmsCheckBox40.TabIndex = 72
        Me.DmsCheckBox40.Vmc = 1
        '
        'DmsCheckBox32
        '
        Me.DmsCheckBox32.Amc = 156
        Me.DmsCheckBox32.Caption = "Major/Full Service"
        Me.DmsCheckBox32.Checked = False
        Me.DmsCheckBox32.CheckState = False
        Me.DmsCheckBox32.DmsDataControl = Nothing
        Me.DmsCheckBox32.Location = New System.Drawing.Point(479, 701)
        Me.DmsCheckBox32.Name = "DmsCheckBox32"
        Me.DmsCheckBox32.RecordName = "JobCard"
        Me.DmsCheckBox32.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox32.Svmc = 31
        Me.DmsCheckBox32.TabIndex = 71
        Me.DmsCheckBox32.Vmc = 1
        '
        'DmsCheckBox29
        '
        Me.DmsCheckBox29.Amc = 156
        Me.DmsCheckBox29.Caption = "Tyre"
        Me.DmsCheckBox29.Checked = False
        Me.DmsCheckBox29.CheckState = False
        Me.DmsCheckBox29.DmsDataControl = Nothing
        Me.DmsCheckBox29.Location = New System.Drawing.Point(479, 627)
        Me.DmsCheckBox29.Name = "DmsCheckBox29"
        Me.DmsCheckBox29.RecordName = "JobCard"
        Me.DmsCheckBox29.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox29.Svmc = 29
        Me.DmsCheckBox29.TabIndex = 70
        Me.DmsCheckBox29.Vmc = 1
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 156
        Me.DmsCheckBox27.Caption = "Promotion"
        Me.DmsCheckBox27.Checked = False
        Me.DmsCheckBox27.CheckState = False
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.Location = New System.Drawing.Point(479, 590)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.RecordName = "JobCard"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox27.Svmc = 27
        Me.DmsCheckBox27.TabIndex = 69
        Me.DmsCheckBox27.Vmc = 1
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 156
        Me.DmsCheckBox26.Caption = "Haldex Oil Change"
        Me.DmsCheckBox26.Checked = False
        Me.DmsCheckBox26.CheckState = False
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.Location = New System.Drawing.Point(479, 553)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.RecordName = "JobCard"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox26.Svmc = 26
        Me.DmsCheckBox26.TabIndex = 68
        Me.DmsCheckBox26.Vmc = 1
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 156
        Me.DmsCheckBox25.Caption = "Clutch"
        Me.DmsCheckBox25.Checked = False
        Me.DmsCheckBox25.CheckState = False
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.Location = New System.Drawing.Point(479, 516)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.RecordName = "JobCard"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox25.Svmc = 25
        Me.DmsCheckBox25.TabIndex = 67
        Me.DmsCheckBox25.Vmc = 1
        '
        'DmsCheckBox35
        '
        Me.DmsCheckBox35.Amc = 156
        Me.DmsCheckBox35.Caption = "Brake Discs Front"
        Me.DmsCheckBox35.Checked = False
        Me.DmsCheckBox35.CheckState = False
        Me.DmsCheckBox35.DmsDataControl = Nothing
        Me.DmsCheckBox35.Location = New System.Drawing.Point(85, 553)
        Me.DmsCheckBox35.Name = "DmsCheckBox35"
        Me.DmsCheckBox35.RecordName = "JobCard"
        Me.DmsCheckBox35.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox35.Svmc = 33
        Me.DmsCheckBox35.TabIndex = 66
        Me.DmsCheckBox35.Vmc = 1
        '
        'DmsCheckBox34
        '
        Me.DmsCheckBox34.Amc = 156
        Me.DmsCheckBox34.Caption = "Brake Discs Rear"
        Me.DmsCheckBox34.Checked = False
        Me.DmsCheckBox34.CheckState = False
        Me.DmsCheckBox34.DmsDataControl = Nothing
        Me.DmsCheckBox34.Location = New System.Drawing.Point(85, 590)
        Me.DmsCheckBox34.Name = "DmsCheckBox34"
        Me.DmsCheckBox34.RecordName = "JobCard"
        Me.DmsCheckBox34.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox34.Svmc = 34
        Me.DmsCheckBox34.TabIndex = 65
        Me.DmsCheckBox34.Vmc = 1
        '
        'DmsCheckBox33
        '
        Me.DmsCheckBox33.Amc = 156
        Me.DmsCheckBox33.Caption = "Brake Pads Front"
        Me.DmsCheckBox33.Checked = False
        Me.DmsCheckBox33.CheckState = False
        Me.DmsCheckBox33.DmsDataControl = Nothing
        Me.DmsCheckBox33.Location = New System.Drawing.Point(85, 627)
        Me.DmsCheckBox33.Name = "DmsCheckBox33"
        Me.DmsCheckBox33.RecordName = "JobCard"
        Me.DmsCheckBox33.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox33.Svmc = 35
        Me.DmsCheckBox33.TabIndex = 64
        Me.DmsCheckBox33.Vmc = 1
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 156
        Me.DmsCheckBox17.Caption = "Brake Pads Rear"
        Me.DmsCheckBox17.Checked = False
        Me.DmsCheckBox17.CheckState = False
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.Location = New System.Drawing.Point(85, 664)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.RecordName = "JobCard"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox17.Svmc = 36
        Me.DmsCheckBox17.TabIndex = 63
        Me.DmsCheckBox17.Vmc = 1
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 156
        Me.DmsCheckBox20.Caption = "Cambelt Change"
        Me.DmsCheckBox20.Checked = False
        Me.DmsCheckBox20.CheckState = False
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.Location = New System.Drawing.Point(85, 701)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.RecordName = "JobCard"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox20.Svmc = 20
        Me.DmsCheckBox20.TabIndex = 62
        Me.DmsCheckBox20.Vmc = 1
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 156
        Me.DmsCheckBox19.Caption = "Brake Fluid Change"
        Me.DmsCheckBox19.Checked = False
        Me.DmsCheckBox19.CheckState = False
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.Location = New System.Drawing.Point(85, 516)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.RecordName = "JobCard"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox19.Svmc = 19
        Me.DmsCheckBox19.TabIndex = 61
        Me.DmsCheckBox19.Vmc = 1
        '
        'DmsCheckBox39
        '
        Me.DmsCheckBox39.Amc = 156
        Me.DmsCheckBox39.Caption = "Emissions Fix"
        Me.DmsCheckBox39.Checked = False
        Me.DmsCheckBox39.CheckState = False
        Me.DmsCheckBox39.DmsDataControl = Nothing
        Me.DmsCheckBox39.Location = New System.Drawing.Point(479, 463)
        Me.DmsCheckBox39.Name = "DmsCheckBox39"
        Me.DmsCheckBox39.RecordName = "JobCard"
        Me.DmsCheckBox39.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox39.Svmc = 40
        Me.DmsCheckBox39.TabIndex = 60
        Me.DmsCheckBox39.Vmc = 1
        '
        'DmsCheckBox37
        '
        Me.DmsCheckBox37.Amc = 156
        Me.DmsCheckBox37.Caption = "Water Pump Change"
        Me.DmsCheckBox37.Checked = False
        Me.DmsCheckBox37.CheckState = False
        Me.DmsCheckBox37.DmsDataControl = Nothing
        Me.DmsCheckBox37.Location = New System.Drawing.Point(479, 426)
        Me.DmsCheckBox37.Name = "DmsCheckBox37"
        Me.DmsCheckBox37.RecordName = "JobCard"
        Me.DmsCheckBox37.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox37.Svmc = 38
        Me.DmsCheckBox37.TabIndex = 59
        Me.DmsCheckBox37.Vmc = 1
        '
        'DmsCheckBox36
        '
        Me.DmsCheckBox36.Amc = 156
        Me.DmsCheckBox36.Caption = "MOT Pre-Inspection"
        Me.DmsCheckBox36.Checked = False
        Me.DmsCheckBox36.CheckState = False
        Me.DmsCheckBox36.DmsDataControl = Nothing
        Me.DmsCheckBox36.Location = New System.Drawing.Point(479, 167)
        Me.DmsCheckBox36.Name = "DmsCheckBox36"
        Me.DmsCheckBox36.RecordName = "JobCard"
        Me.DmsCheckBox36.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox36.Svmc = 37
        Me.DmsCheckBox36.TabIndex = 58
        Me.DmsCheckBox36.Vmc = 1
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 156
        Me.DmsCheckBox24.Caption = "Spark Plug Change"
        Me.DmsCheckBox24.Checked = False
        Me.DmsCheckBox24.CheckState = False
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.Location = New System.Drawing.Point(479, 315)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.RecordName = "JobCard"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox24.Svmc = 24
        Me.DmsCheckBox24.TabIndex = 57
        Me.DmsCheckBox24.Vmc = 1
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 156
        Me.DmsCheckBox23.Caption = "Pollen Filter Change"
        Me.DmsCheckBox23.Checked = False
        Me.DmsCheckBox23.CheckState = False
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.Location = New System.Drawing.Point(479, 241)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.RecordName = "JobCard"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox23.Svmc = 23
        Me.DmsCheckBox23.TabIndex = 56
        Me.DmsCheckBox23.Vmc = 1
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 156
        Me.DmsCheckBox22.Caption = "MOT (Failed)"
        Me.DmsCheckBox22.Checked = False
        Me.DmsCheckBox22.CheckState = False
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.Location = New System.Drawing.Point(479, 93)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.RecordName = "JobCard"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox22.Svmc = 22
        Me.DmsCheckBox22.TabIndex = 55
        Me.DmsCheckBox22.Vmc = 1
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 156
        Me.DmsCheckBox21.Caption = "Fuel Filter Change"
        Me.DmsCheckBox21.Checked = False
        Me.DmsCheckBox21.CheckState = False
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.Location = New System.Drawing.Point(479, 56)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.RecordName = "JobCard"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox21.Svmc = 21
        Me.DmsCheckBox21.TabIndex = 54
        Me.DmsCheckBox21.Vmc = 1
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 156
        Me.DmsCheckBox8.Caption = "Paint && Body Repair"
        Me.DmsCheckBox8.Checked = False
        Me.DmsCheckBox8.CheckState = False
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(479, 204)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.RecordName = "JobCard"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox8.Svmc = 8
        Me.DmsCheckBox8.TabIndex = 53
        Me.DmsCheckBox8.Vmc = 1
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 156
        Me.DmsCheckBox7.Caption = "MOT (Passed)"
        Me.DmsCheckBox7.Checked = False
        Me.DmsCheckBox7.CheckState = False
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(479, 130)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.RecordName = "JobCard"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox7.Svmc = 7
        Me.DmsCheckBox7.TabIndex = 52
        Me.DmsCheckBox7.Vmc = 1
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 156
        Me.DmsCheckBox6.Caption = "Used Car Multipoint Check"
        Me.DmsCheckBox6.Checked = False
        Me.DmsCheckBox6.CheckState = False
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.Location = New System.Drawing.Point(479, 352)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.RecordName = "JobCard"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox6.Svmc = 6
        Me.DmsCheckBox6.TabIndex = 51
        Me.DmsCheckBox6.Vmc = 1
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 156
        Me.DmsCheckBox5.Caption = "Warranty"
        Me.DmsCheckBox5.Checked = False
        Me.DmsCheckBox5.CheckState = False
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(479, 389)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.RecordName = "JobCard"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox5.Svmc = 5
        Me.DmsCheckBox5.TabIndex = 50
        Me.DmsCheckBox5.Vmc = 1
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 156
        Me.DmsCheckBox4.Caption = "Repair"
        Me.DmsCheckBox4.Checked = False
        Me.DmsCheckBox4.CheckState = False
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(479, 278)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.RecordName = "JobCard"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(287, 34)
        Me.DmsCheckBox4.Svmc = 4
        Me.DmsCheckBox4.TabIndex = 49
        Me.DmsCheckBox4.Vmc = 1
        '
        'DmsCheckBox38
        '
        Me.DmsCheckBox38.Amc = 156
        Me.DmsCheckBox38.Caption = "EA189 Extended RSA"
        Me.DmsCheckBox38.Checked = False
        Me.DmsCheckBox38.CheckState = False
        Me.DmsCheckBox38.DmsDataControl = Nothing
        Me.DmsCheckBox38.Location = New System.Drawing.Point(85, 476)
        Me.DmsCheckBox38.Name = "DmsCheckBox38"
        Me.DmsCheckBox38.RecordName = "JobCard"
        Me.DmsCheckBox38.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox38.Svmc = 42
        Me.DmsCheckBox38.TabIndex = 48
        Me.DmsCheckBox38.Vmc = 1
        '
        'DmsCheckBox28
        '
        Me.DmsCheckBox28.Amc = 156
        Me.DmsCheckBox28.Caption = "Seasonal Check"
        Me.DmsCheckBox28.Checked = False
        Me.DmsCheckBox28.CheckState = False
        Me.DmsCheckBox28.DmsDataControl = Nothing
        Me.DmsCheckBox28.Location = New System.Drawing.Point(85, 438)
        Me.DmsCheckBox28.Name = "DmsCheckBox28"
        Me.DmsCheckBox28.RecordName = "JobCard"
        Me.DmsCheckBox28.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox28.Svmc = 28
        Me.DmsCheckBox28.TabIndex = 47
        Me.DmsCheckBox28.Vmc = 1
        '
        'DmsCheckBox41
        '
        Me.DmsCheckBox41.Amc = 156
        Me.DmsCheckBox41.Caption = "Air Filter Change"
        Me.DmsCheckBox41.Checked = False
        Me.DmsCheckBox41.CheckState = False
        Me.DmsCheckBox41.DmsDataControl = Nothing
        Me.DmsCheckBox41.Location = New System.Drawing.Point(85, 360)
        Me.DmsCheckBox41.Name = "DmsCheckBox41"
        Me.DmsCheckBox41.RecordName = "JobCard"
        Me.DmsCheckBox41.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox41.Svmc = 17
        Me.DmsCheckBox41.TabIndex = 46
        Me.DmsCheckBox41.Vmc = 1
        '
        'DmsCheckBox31
        '
        Me.DmsCheckBox31.Amc = 156
        Me.DmsCheckBox31.Caption = "Minor/Interim Service"
        Me.DmsCheckBox31.Checked = False
        Me.DmsCheckBox31.CheckState = False
        Me.DmsCheckBox31.DmsDataControl = Nothing
        Me.DmsCheckBox31.Location = New System.Drawing.Point(85, 284)
        Me.DmsCheckBox31.Name = "DmsCheckBox31"
        Me.DmsCheckBox31.RecordName = "JobCard"
        Me.DmsCheckBox31.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox31.Svmc = 32
        Me.DmsCheckBox31.TabIndex = 45
        Me.DmsCheckBox31.Vmc = 1
        '
        'DmsCheckBox30
        '
        Me.DmsCheckBox30.Amc = 156
        Me.DmsCheckBox30.Caption = "Inspection with add./ex.scope"
        Me.DmsCheckBox30.Checked = False
        Me.DmsCheckBox30.CheckState = False
        Me.DmsCheckBox30.DmsDataControl = Nothing
        Me.DmsCheckBox30.Location = New System.Drawing.Point(85, 246)
        Me.DmsCheckBox30.Name = "DmsCheckBox30"
        Me.DmsCheckBox30.RecordName = "JobCard"
        Me.DmsCheckBox30.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox30.Svmc = 39
        Me.DmsCheckBox30.TabIndex = 44
        Me.DmsCheckBox30.Vmc = 1
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 156
        Me.DmsCheckBox18.Caption = "Aircon Service"
        Me.DmsCheckBox18.Checked = False
        Me.DmsCheckBox18.CheckState = False
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.Location = New System.Drawing.Point(85, 398)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.RecordName = "JobCard"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox18.Svmc = 18
        Me.DmsCheckBox18.TabIndex = 43
        Me.DmsCheckBox18.Vmc = 1
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 156
        Me.DmsCheckBox16.Caption = "Adblue Top Up"
        Me.DmsCheckBox16.Checked = False
        Me.DmsCheckBox16.CheckState = False
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.Location = New System.Drawing.Point(85, 322)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.RecordName = "JobCard"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox16.Svmc = 16
        Me.DmsCheckBox16.TabIndex = 42
        Me.DmsCheckBox16.Vmc = 1
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 156
        Me.DmsCheckBox15.Caption = "Internal Service"
        Me.DmsCheckBox15.Checked = False
        Me.DmsCheckBox15.CheckState = False
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.Location = New System.Drawing.Point(85, 208)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.RecordName = "JobCard"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox15.Svmc = 15
        Me.DmsCheckBox15.TabIndex = 41
        Me.DmsCheckBox15.Vmc = 1
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 156
        Me.DmsCheckBox14.Caption = "Interval  Service"
        Me.DmsCheckBox14.Checked = False
        Me.DmsCheckBox14.CheckState = False
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.Location = New System.Drawing.Point(85, 132)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.RecordName = "JobCard"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox14.Svmc = 9
        Me.DmsCheckBox14.TabIndex = 40
        Me.DmsCheckBox14.Vmc = 1
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 156
        Me.DmsCheckBox3.Caption = "Oil Change Service"
        Me.DmsCheckBox3.Checked = False
        Me.DmsCheckBox3.CheckState = False
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(85, 56)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.RecordName = "JobCard"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox3.Svmc = 3
        Me.DmsCheckBox3.TabIndex = 39
        Me.DmsCheckBox3.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 156
        Me.DmsCheckBox2.Caption = "Inspection Service"
        Me.DmsCheckBox2.Checked = False
        Me.DmsCheckBox2.CheckState = False
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(85, 94)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.RecordName = "JobCard"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox2.Svmc = 2
        Me.DmsCheckBox2.TabIndex = 38
        Me.DmsCheckBox2.Vmc = 1
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 156
        Me.DmsCheckBox1.Caption = "Interval Service Inspection"
        Me.DmsCheckBox1.Checked = False
        Me.DmsCheckBox1.CheckState = False
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(85, 170)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "JobCard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(317, 34)
        Me.DmsCheckBox1.Svmc = 1
        Me.DmsCheckBox1.TabIndex = 37
        Me.DmsCheckBox1.Vmc = 1
        '
        'tbMarketing
        '
        Me.tbMarketing.Controls.Add(Me.btnViewMileageLog)
        Me.tbMarketing.Controls.Add(Me.DmsCheckBoxTablet1)
        Me.tbMarketing.Controls.Add(Me.LabelControl2)
        Me.tbMarketing.Controls.Add(Me.txtMotExpiry)
        Me.tbMarketing.Controls.Add(Me.DmsDateEditTablet2)
        Me.tbMarketing.Controls.Add(Me.LabelControl4)
        Me.tbMarketing.Controls.Add(Me.LabelControl1)
        Me.tbMarketing.Controls.Add(Me.DmsDateEditTablet1)
        Me.tbMarketing.Name = "tbMarketing"
        Me.tbMarketing.Size = New System.Drawing.Size(866, 577)
        Me.tbMarketing.Text = "Marketing Information"
        '
        'tbLoan
        '
        Me.tbLoan.Controls.Add(Me.dmsBtnLoanCarPrevNotes)
        Me.tbLoan.Controls.Add(Me.DmsTextBoxMultilineTablet1)
        Me.tbLoan.Controls.Add(Me.DmsTextBoxTablet4)
        Me.tbLoan.Controls.Add(Me.DmsTextBoxTablet3)
        Me.tbLoan.Controls.Add(Me.DmsTextBoxTablet1)
        Me.tbLoan.Controls.Add(Me.LabelControl11)
        Me.tbLoan.Controls.Add(Me.LabelControl10)
        Me.tbLoan.Controls.Add(Me.DmsDateEditTablet4)
        Me.tbLoan.Controls.Add(Me.LabelControl6)
        Me.tbLoan.Controls.Add(Me.LabelControl7)
        Me.tbLoan.Controls.Add(Me.LabelControl8)
        Me.tbLoan.Name = "tbLoan"
        Me.tbLoan.PageVisible = False
        Me.tbLoan.Size = New System.Drawing.Size(866, 577)
        Me.tbLoan.Text = "Loan Car"
        '
        'dmsBtnLoanCarPrevNotes
        '
        Me.dmsBtnLoanCarPrevNotes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dmsBtnLoanCarPrevNotes.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsBtnLoanCarPrevNotes.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dmsBtnLoanCarPrevNotes.Appearance.Options.UseFont = True
        Me.dmsBtnLoanCarPrevNotes.Appearance.Options.UseForeColor = True
        Me.dmsBtnLoanCarPrevNotes.Location = New System.Drawing.Point(371, 512)
        Me.dmsBtnLoanCarPrevNotes.Name = "dmsBtnLoanCarPrevNotes"
        Me.dmsBtnLoanCarPrevNotes.Size = New System.Drawing.Size(206, 38)
        Me.dmsBtnLoanCarPrevNotes.TabIndex = 305
        Me.dmsBtnLoanCarPrevNotes.Text = "Previous Notes"
        '
        'DmsTextBoxMultilineTablet1
        '
        Me.DmsTextBoxMultilineTablet1.Amc = 5
        Me.DmsTextBoxMultilineTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxMultilineTablet1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxMultilineTablet1.DmsDataControl = Nothing
        Me.DmsTextBoxMultilineTablet1.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBoxMultilineTablet1.IsSage = False
        Me.DmsTextBoxMultilineTablet1.Location = New System.Drawing.Point(283, 270)
        Me.DmsTextBoxMultilineTablet1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBoxMultilineTablet1.MultiLine = False
        Me.DmsTextBoxMultilineTablet1.MultiLineSeperator = "ü"
        Me.DmsTextBoxMultilineTablet1.Name = "DmsTextBoxMultilineTablet1"
        Me.DmsTextBoxMultilineTablet1.RecordName = "loancar"
        Me.DmsTextBoxMultilineTablet1.SelectionStart = CType(0, Object)
        Me.DmsTextBoxMultilineTablet1.Size = New System.Drawing.Size(442, 218)
        Me.DmsTextBoxMultilineTablet1.Svmc = 0
        Me.DmsTextBoxMultilineTablet1.TabIndex = 24
        Me.DmsTextBoxMultilineTablet1.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.[String]
        Me.DmsTextBoxMultilineTablet1.Vmc = 0
        '
        'DmsTextBoxTablet4
        '
        Me.DmsTextBoxTablet4.Amc = 4
        Me.DmsTextBoxTablet4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxTablet4.DmsDataControl = Nothing
        Me.DmsTextBoxTablet4.Location = New System.Drawing.Point(598, 193)
        Me.DmsTextBoxTablet4.MaximumSize = New System.Drawing.Size(0, 38)
        Me.DmsTextBoxTablet4.MinimumSize = New System.Drawing.Size(127, 0)
        Me.DmsTextBoxTablet4.Name = "DmsTextBoxTablet4"
        Me.DmsTextBoxTablet4.RecordName = "loancar"
        Me.DmsTextBoxTablet4.SelectionStart = CType(0, Object)
        Me.DmsTextBoxTablet4.Size = New System.Drawing.Size(127, 38)
        Me.DmsTextBoxTablet4.Svmc = 0
        Me.DmsTextBoxTablet4.TabIndex = 23
        Me.DmsTextBoxTablet4.Type = DorleVo.DmsTextBoxTablet.DataType.Time
        Me.DmsTextBoxTablet4.Vmc = 0
        '
        'DmsTextBoxTablet3
        '
        Me.DmsTextBoxTablet3.Amc = 2
        Me.DmsTextBoxTablet3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxTablet3.DmsDataControl = Nothing
        Me.DmsTextBoxTablet3.Location = New System.Drawing.Point(283, 141)
        Me.DmsTextBoxTablet3.MaximumSize = New System.Drawing.Size(0, 38)
        Me.DmsTextBoxTablet3.MinimumSize = New System.Drawing.Size(127, 0)
        Me.DmsTextBoxTablet3.Name = "DmsTextBoxTablet3"
        Me.DmsTextBoxTablet3.RecordName = "loancar"
        Me.DmsTextBoxTablet3.SelectionStart = CType(0, Object)
        Me.DmsTextBoxTablet3.Size = New System.Drawing.Size(127, 38)
        Me.DmsTextBoxTablet3.Svmc = 0
        Me.DmsTextBoxTablet3.TabIndex = 22
        Me.DmsTextBoxTablet3.Type = DorleVo.DmsTextBoxTablet.DataType.[Integer]
        Me.DmsTextBoxTablet3.Vmc = 0
        '
        'DmsTextBoxTablet1
        '
        Me.DmsTextBoxTablet1.Amc = 1
        Me.DmsTextBoxTablet1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsTextBoxTablet1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxTablet1.DmsDataControl = Nothing
        Me.DmsTextBoxTablet1.Location = New System.Drawing.Point(283, 89)
        Me.DmsTextBoxTablet1.MaximumSize = New System.Drawing.Size(0, 38)
        Me.DmsTextBoxTablet1.MinimumSize = New System.Drawing.Size(442, 0)
        Me.DmsTextBoxTablet1.Name = "DmsTextBoxTablet1"
        Me.DmsTextBoxTablet1.RecordName = "loancar"
        Me.DmsTextBoxTablet1.SelectionStart = CType(0, Object)
        Me.DmsTextBoxTablet1.Size = New System.Drawing.Size(442, 38)
        Me.DmsTextBoxTablet1.Svmc = 0
        Me.DmsTextBoxTablet1.TabIndex = 21
        Me.DmsTextBoxTablet1.Type = DorleVo.DmsTextBoxTablet.DataType.[String]
        Me.DmsTextBoxTablet1.Vmc = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(462, 193)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(48, 31)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Time"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(142, 270)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(57, 31)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Notes"
        '
        'DmsDateEditTablet4
        '
        Me.DmsDateEditTablet4.Amc = 3
        Me.DmsDateEditTablet4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsDateEditTablet4.DmsDataControl = Nothing
        Me.DmsDateEditTablet4.Location = New System.Drawing.Point(598, 141)
        Me.DmsDateEditTablet4.Name = "DmsDateEditTablet4"
        Me.DmsDateEditTablet4.QmData = Nothing
        Me.DmsDateEditTablet4.RecordName = "loancar"
        Me.DmsDateEditTablet4.Size = New System.Drawing.Size(127, 38)
        Me.DmsDateEditTablet4.Svmc = 0
        Me.DmsDateEditTablet4.TabIndex = 18
        Me.DmsDateEditTablet4.Vmc = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(142, 141)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 31)
        Me.LabelControl6.TabIndex = 17
        Me.LabelControl6.Text = "Mileage In"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(462, 141)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(115, 31)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "Return Date"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(142, 89)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 31)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "Vehicle"
        '
        'tbMotInfo
        '
        Me.tbMotInfo.Controls.Add(Me.dmsLookupTester)
        Me.tbMotInfo.Controls.Add(Me.dmsLookupPassFail)
        Me.tbMotInfo.Controls.Add(Me.LabelControl17)
        Me.tbMotInfo.Controls.Add(Me.LabelControl14)
        Me.tbMotInfo.Name = "tbMotInfo"
        Me.tbMotInfo.PageVisible = False
        Me.tbMotInfo.Size = New System.Drawing.Size(866, 577)
        Me.tbMotInfo.Text = "MOT Information"
        '
        'tbRelease
        '
        Me.tbRelease.Controls.Add(Me.btnCancel)
        Me.tbRelease.Controls.Add(Me.btnRelease)
        Me.tbRelease.Name = "tbRelease"
        Me.tbRelease.Size = New System.Drawing.Size(866, 577)
        Me.tbRelease.Text = "Release Job"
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
        Me.btnCancel.Location = New System.Drawing.Point(495, 231)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(244, 113)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'btnRelease
        '
        Me.btnRelease.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRelease.Appearance.BackColor = System.Drawing.Color.Lime
        Me.btnRelease.Appearance.BackColor2 = System.Drawing.Color.LimeGreen
        Me.btnRelease.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.btnRelease.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.btnRelease.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRelease.Appearance.Options.UseBackColor = True
        Me.btnRelease.Appearance.Options.UseBorderColor = True
        Me.btnRelease.Appearance.Options.UseFont = True
        Me.btnRelease.Appearance.Options.UseForeColor = True
        Me.btnRelease.Location = New System.Drawing.Point(128, 232)
        Me.btnRelease.Name = "btnRelease"
        Me.btnRelease.Size = New System.Drawing.Size(260, 113)
        Me.btnRelease.TabIndex = 8
        Me.btnRelease.Text = "Release"
        '
        'frmDigitalReleaseJob
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tabReleaseJob)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Name = "frmDigitalReleaseJob"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tabReleaseJob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReleaseJob.ResumeLayout(False)
        Me.tbMonies.ResumeLayout(False)
        Me.tbMonies.PerformLayout()
        Me.tbVwEvents.ResumeLayout(False)
        Me.tbVwEvents.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.tbMarketing.ResumeLayout(False)
        Me.tbMarketing.PerformLayout()
        Me.tbLoan.ResumeLayout(False)
        Me.tbLoan.PerformLayout()
        Me.tbMotInfo.ResumeLayout(False)
        Me.tbMotInfo.PerformLayout()
        Me.tbRelease.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsPaymentMethod1 As DorleVo.DmsPaymentMethodTablet
    Friend WithEvents txtAmountToCollect As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMotExpiry As DorleVo.DmsDateEditTablet
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsDateEditTablet1 As DorleVo.DmsDateEditTablet
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsDateEditTablet2 As DorleVo.DmsDateEditTablet
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsCheckBoxTablet1 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents dmsLookupTester As DorleVo.DmsLookupTablet
    Friend WithEvents dmsLookupPassFail As DorleVo.DmsLookupTablet
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnViewMileageLog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabReleaseJob As DorleVo.NavTabControl
    Friend WithEvents tbMonies As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbMarketing As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbMotInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbLoan As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBoxMultilineTablet1 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents DmsTextBoxTablet4 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBoxTablet3 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBoxTablet1 As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsDateEditTablet4 As DorleVo.DmsDateEditTablet
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbRelease As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRelease As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsBtnLoanCarPrevNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbVwEvents As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBoxTablet2 As DorleVo.DmsTextBoxTablet
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents txtNoVms As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox40 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox32 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox29 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox27 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox26 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox25 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox35 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox34 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox33 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox17 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox20 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox19 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox39 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox37 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox36 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox24 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox23 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox22 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox21 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox38 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox28 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox41 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox31 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox30 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox18 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox16 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox15 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
End Class
