Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsOnly))
        Me.Tabpages1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnMassMOT = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.btnMassVrm = New DorleVo.DmsButton()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.chkNewHpi = New System.Windows.Forms.CheckBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txtSolvaTixUser = New DorleVo.DmsTextBox()
        Me.chkSolvaTixOn = New DorleVo.DmsCheckBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.dmsTxtValLimit = New DorleVo.DmsTextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pnlUsage = New System.Windows.Forms.Panel()
        Me.pnlUsageTitle = New System.Windows.Forms.Panel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.pnlUsageDets = New System.Windows.Forms.Panel()
        Me.lblPrevCapValCount = New DorleVo.DmsLabel()
        Me.lblPrevCapCount = New DorleVo.DmsLabel()
        Me.lblCapValAve = New DorleVo.DmsLabel()
        Me.lblTotCapVal = New DorleVo.DmsLabel()
        Me.lblCapAve = New DorleVo.DmsLabel()
        Me.lblEtgValCount = New DorleVo.DmsLabel()
        Me.lblCapCount = New DorleVo.DmsLabel()
        Me.lblCapValCount = New DorleVo.DmsLabel()
        Me.lblPrevEtgCount = New DorleVo.DmsLabel()
        Me.lblEtgAve = New DorleVo.DmsLabel()
        Me.lblTotEtg = New DorleVo.DmsLabel()
        Me.lblTotEtgVal = New DorleVo.DmsLabel()
        Me.lblTotCap = New DorleVo.DmsLabel()
        Me.lblEtgValAve = New DorleVo.DmsLabel()
        Me.lblPrevEtgValCount = New DorleVo.DmsLabel()
        Me.lblEtgCount = New DorleVo.DmsLabel()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.chkEtgSpec = New System.Windows.Forms.CheckBox()
        Me.chkVal = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.dmsTxtMaxCall = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.dmsCboDefaultNatCodeSystem = New DorleVo.DmsComboBox()
        Me.chkVrm2 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlExts = New System.Windows.Forms.Panel()
        Me.dmsTblExtensions = New DorleVo.DmsTable()
        Me.dmsBtnDmTest = New DorleVo.DmsButton()
        Me.dmsBtnRemoveExtension = New DorleVo.DmsButton()
        Me.dmsBtnAddExtension = New DorleVo.DmsButton()
        Me.dmsTxtPaymentMethod = New DorleVo.DmsTextBox()
        Me.dmsTxtTemplateTypes = New DorleVo.DmsTextBox()
        Me.pnlDocMailTop = New System.Windows.Forms.Panel()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.dmsBtnSaveMailaDoc = New DorleVo.DmsButton()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.dmdTxtDirectory = New DorleVo.DmsTextBox()
        Me.dmsCboPaymeth = New DorleVo.DmsComboBox()
        Me.dmsTxtEmError = New DorleVo.DmsTextBox()
        Me.dmsTxtEmSuccess = New DorleVo.DmsTextBox()
        Me.dmsTxtPassword = New DorleVo.DmsTextBox()
        Me.dmsTxtUsername = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextCC = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextID = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextPC = New DorleVo.DmsTextBox()
        Me.TabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.HtmlEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.Signable = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton5 = New DorleVo.DmsButton()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.Email = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.UserName = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.CompanyName = New DorleVo.DmsTextBox()
        Me.DmsButton6 = New DorleVo.DmsButton()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.SignableSubC = New DorleVo.DmsReport()
        Me.TpMotorviseSettings = New DevExpress.XtraTab.XtraTabPage()
        Me.ChkMotorviseAccountCreated = New DorleVo.DmsCheckBox()
        Me.BtnSaveMotorviseSettings = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGenerateMotorviseAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseApiKey = New DorleVo.DmsTextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseAuthUrl = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseDealerEmail = New DorleVo.DmsTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseDealerPassword = New DorleVo.DmsTextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseDealerName = New DorleVo.DmsTextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMotorviseEndpointUrl = New DorleVo.DmsTextBox()
        Me.TbpForce24 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsReport2 = New DorleVo.DmsReport()
        Me.BtnSaveForce24Settings = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.VehicleMonitoring = New DevExpress.XtraTab.XtraTabPage()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.btnHowManyRec = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.ChkMonitorSolution = New DorleVo.DmsCheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        CType(Me.Tabpages1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabpages1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.chkSolvaTixOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlUsage.SuspendLayout()
        Me.pnlUsageTitle.SuspendLayout()
        Me.pnlUsageDets.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlExts.SuspendLayout()
        Me.pnlDocMailTop.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.HtmlEditor.Toolbar1.SuspendLayout()
        Me.HtmlEditor.Toolbar2.SuspendLayout()
        Me.HtmlEditor.SuspendLayout()
        Me.Signable.SuspendLayout()
        Me.TpMotorviseSettings.SuspendLayout()
        CType(Me.ChkMotorviseAccountCreated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpForce24.SuspendLayout()
        Me.VehicleMonitoring.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.ChkMonitorSolution.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Tabpages1
        '
        Me.Tabpages1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Tabpages1.Location = New System.Drawing.Point(3, 8)
        Me.Tabpages1.Name = "Tabpages1"
        Me.Tabpages1.SelectedTabPage = Me.TabPage1
        Me.Tabpages1.Size = New System.Drawing.Size(994, 722)
        Me.Tabpages1.TabIndex = 1
        Me.Tabpages1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage3, Me.TabPage4, Me.TabPage2, Me.TabPage5, Me.TabPage6, Me.XtraTabPage1, Me.XtraTabPage2, Me.Signable, Me.TpMotorviseSettings, Me.TbpForce24, Me.VehicleMonitoring})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnMassMOT)
        Me.TabPage1.Controls.Add(Me.DmsButton2)
        Me.TabPage1.Controls.Add(Me.btnMassVrm)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(988, 694)
        Me.TabPage1.Text = "VRM (DMS Use Only)"
        '
        'btnMassMOT
        '
        Me.btnMassMOT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMassMOT.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMassMOT.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMassMOT.Appearance.Options.UseBackColor = True
        Me.btnMassMOT.Appearance.Options.UseFont = True
        Me.btnMassMOT.Appearance.Options.UseForeColor = True
        Me.btnMassMOT.DefaultButton = False
        Me.btnMassMOT.DmsDataControl = Nothing
        Me.btnMassMOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMassMOT.Location = New System.Drawing.Point(888, 171)
        Me.btnMassMOT.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMassMOT.Name = "btnMassMOT"
        Me.btnMassMOT.Size = New System.Drawing.Size(75, 23)
        Me.btnMassMOT.TabIndex = 9
        Me.btnMassMOT.Text = "Mass MOT"
        Me.btnMassMOT.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(383, 171)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 8
        Me.DmsButton2.Text = "HPI Test"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'btnMassVrm
        '
        Me.btnMassVrm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMassVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMassVrm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMassVrm.Appearance.Options.UseBackColor = True
        Me.btnMassVrm.Appearance.Options.UseFont = True
        Me.btnMassVrm.Appearance.Options.UseForeColor = True
        Me.btnMassVrm.DefaultButton = False
        Me.btnMassVrm.DmsDataControl = Nothing
        Me.btnMassVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMassVrm.Location = New System.Drawing.Point(798, 171)
        Me.btnMassVrm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMassVrm.Name = "btnMassVrm"
        Me.btnMassVrm.Size = New System.Drawing.Size(75, 23)
        Me.btnMassVrm.TabIndex = 7
        Me.btnMassVrm.Text = "Mass VRM"
        Me.btnMassVrm.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox3.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Location = New System.Drawing.Point(480, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(488, 139)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.Text = "Experian"
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 4
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(13, 113)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Allow CAP Valuation?"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "SolvaTix"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(336, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 6
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 3
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(13, 88)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Allow Glasses Valuations?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "SolvaTix"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(336, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 5
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 2
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(136, 59)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "SolvaTix"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 4
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 2
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 2
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(136, 29)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "SolvaTix"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 3
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 1
        Me.DmsTextBox12.WordWrap = False
        '
        'Label39
        '
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(16, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Password"
        Me.Label39.TextAlign = Nothing
        '
        'Label38
        '
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(16, 34)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Login"
        Me.Label38.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.chkNewHpi)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.DmsLookup1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtSolvaTixUser)
        Me.GroupBox2.Controls.Add(Me.chkSolvaTixOn)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(442, 139)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = "VRM Configuration"
        '
        'chkNewHpi
        '
        Me.chkNewHpi.AutoSize = True
        Me.chkNewHpi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNewHpi.Location = New System.Drawing.Point(111, 112)
        Me.chkNewHpi.Name = "chkNewHpi"
        Me.chkNewHpi.Size = New System.Drawing.Size(128, 17)
        Me.chkNewHpi.TabIndex = 7
        Me.chkNewHpi.Text = "Use Client-Based HPI"
        Me.chkNewHpi.UseVisualStyleBackColor = True
        Me.chkNewHpi.Visible = False
        '
        'Label37
        '
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(18, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Supplier"
        Me.Label37.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "experian"
        Me.DmsLookup1.Description = New String() {"solvatix", "experian", "none"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "SolvaTix"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(251, 43)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = New String() {"solvatix", "experian", "none"}
        Me.DmsLookup1.Vmc = 1
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(14, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = " Dealer Name"
        Me.Label9.TextAlign = "MiddleRight"
        '
        'txtSolvaTixUser
        '
        Me.txtSolvaTixUser.AIPrompt = ""
        Me.txtSolvaTixUser.Amc = 1
        Me.txtSolvaTixUser.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSolvaTixUser.Appearance.Options.UseFont = True
        Me.txtSolvaTixUser.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSolvaTixUser.DmsDataControl = Nothing
        Me.txtSolvaTixUser.HintText = ""
        Me.txtSolvaTixUser.IsModified = False
        Me.txtSolvaTixUser.IsSage = False
        Me.txtSolvaTixUser.Location = New System.Drawing.Point(111, 81)
        Me.txtSolvaTixUser.MultiLine = False
        Me.txtSolvaTixUser.MultiLineSeperator = "ü"
        Me.txtSolvaTixUser.Name = "txtSolvaTixUser"
        Me.txtSolvaTixUser.Password = False
        Me.txtSolvaTixUser.ReadOnly = False
        Me.txtSolvaTixUser.RecordName = "SolvaTix"
        Me.txtSolvaTixUser.SelectionStart = 0
        Me.txtSolvaTixUser.Size = New System.Drawing.Size(299, 24)
        Me.txtSolvaTixUser.Svmc = 0
        Me.txtSolvaTixUser.TabIndex = 2
        Me.txtSolvaTixUser.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSolvaTixUser.Vmc = 2
        Me.txtSolvaTixUser.WordWrap = False
        '
        'chkSolvaTixOn
        '
        Me.chkSolvaTixOn.Amc = 1
        Me.chkSolvaTixOn.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkSolvaTixOn.DmsDataControl = Nothing
        Me.chkSolvaTixOn.enabled = True
        Me.chkSolvaTixOn.FlatStyle = "Flat"
        Me.chkSolvaTixOn.Location = New System.Drawing.Point(16, 43)
        Me.chkSolvaTixOn.Name = "chkSolvaTixOn"
        Me.chkSolvaTixOn.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSolvaTixOn.Properties.Appearance.Options.UseFont = True
        Me.chkSolvaTixOn.Properties.Caption = "SolvaTix Configured ?"
        Me.chkSolvaTixOn.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSolvaTixOn.RecordName = "SolvaTixOn"
        Me.chkSolvaTixOn.Size = New System.Drawing.Size(192, 19)
        Me.chkSolvaTixOn.Svmc = 0
        Me.chkSolvaTixOn.TabIndex = 0
        Me.chkSolvaTixOn.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkSolvaTixOn.TextImageRelation = Nothing
        Me.chkSolvaTixOn.UseVisualStyleBackColor = False
        Me.chkSolvaTixOn.Visible = False
        Me.chkSolvaTixOn.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.dmsTxtValLimit)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.pnlUsage)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.chkEtgSpec)
        Me.GroupBox1.Controls.Add(Me.chkVal)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.dmsTxtMaxCall)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.dmsCboDefaultNatCodeSystem)
        Me.GroupBox1.Controls.Add(Me.chkVrm2)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 220)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(952, 446)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.Text = "QualaVel Web Service"
        Me.GroupBox1.Visible = False
        '
        'Label27
        '
        Me.Label27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Appearance.Options.UseFont = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(501, 146)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 13)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Monthly Limit"
        Me.Label27.TextAlign = "MiddleRight"
        '
        'dmsTxtValLimit
        '
        Me.dmsTxtValLimit.AIPrompt = ""
        Me.dmsTxtValLimit.Amc = 8
        Me.dmsTxtValLimit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtValLimit.Appearance.Options.UseFont = True
        Me.dmsTxtValLimit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtValLimit.DmsDataControl = Nothing
        Me.dmsTxtValLimit.HintText = ""
        Me.dmsTxtValLimit.IsModified = False
        Me.dmsTxtValLimit.IsSage = False
        Me.dmsTxtValLimit.Location = New System.Drawing.Point(581, 146)
        Me.dmsTxtValLimit.MultiLine = False
        Me.dmsTxtValLimit.MultiLineSeperator = "ü"
        Me.dmsTxtValLimit.Name = "dmsTxtValLimit"
        Me.dmsTxtValLimit.Password = False
        Me.dmsTxtValLimit.ReadOnly = False
        Me.dmsTxtValLimit.RecordName = "vrm2"
        Me.dmsTxtValLimit.SelectionStart = 0
        Me.dmsTxtValLimit.Size = New System.Drawing.Size(112, 32)
        Me.dmsTxtValLimit.Svmc = 0
        Me.dmsTxtValLimit.TabIndex = 13
        Me.dmsTxtValLimit.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtValLimit.Vmc = 0
        Me.dmsTxtValLimit.WordWrap = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel6.Location = New System.Drawing.Point(509, 90)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(314, 2)
        Me.Panel6.TabIndex = 15
        '
        'pnlUsage
        '
        Me.pnlUsage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUsage.Controls.Add(Me.pnlUsageTitle)
        Me.pnlUsage.Controls.Add(Me.pnlUsageDets)
        Me.pnlUsage.Location = New System.Drawing.Point(213, 194)
        Me.pnlUsage.Name = "pnlUsage"
        Me.pnlUsage.Size = New System.Drawing.Size(504, 232)
        Me.pnlUsage.TabIndex = 14
        '
        'pnlUsageTitle
        '
        Me.pnlUsageTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlUsageTitle.Controls.Add(Me.Label26)
        Me.pnlUsageTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUsageTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlUsageTitle.Name = "pnlUsageTitle"
        Me.pnlUsageTitle.Size = New System.Drawing.Size(502, 32)
        Me.pnlUsageTitle.TabIndex = 15
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label26.Appearance.Options.UseFont = True
        Me.Label26.Appearance.Options.UseForeColor = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Usage"
        Me.Label26.TextAlign = Nothing
        '
        'pnlUsageDets
        '
        Me.pnlUsageDets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlUsageDets.BackColor = System.Drawing.Color.White
        Me.pnlUsageDets.Controls.Add(Me.lblPrevCapValCount)
        Me.pnlUsageDets.Controls.Add(Me.lblPrevCapCount)
        Me.pnlUsageDets.Controls.Add(Me.lblCapValAve)
        Me.pnlUsageDets.Controls.Add(Me.lblTotCapVal)
        Me.pnlUsageDets.Controls.Add(Me.lblCapAve)
        Me.pnlUsageDets.Controls.Add(Me.lblEtgValCount)
        Me.pnlUsageDets.Controls.Add(Me.lblCapCount)
        Me.pnlUsageDets.Controls.Add(Me.lblCapValCount)
        Me.pnlUsageDets.Controls.Add(Me.lblPrevEtgCount)
        Me.pnlUsageDets.Controls.Add(Me.lblEtgAve)
        Me.pnlUsageDets.Controls.Add(Me.lblTotEtg)
        Me.pnlUsageDets.Controls.Add(Me.lblTotEtgVal)
        Me.pnlUsageDets.Controls.Add(Me.lblTotCap)
        Me.pnlUsageDets.Controls.Add(Me.lblEtgValAve)
        Me.pnlUsageDets.Controls.Add(Me.lblPrevEtgValCount)
        Me.pnlUsageDets.Controls.Add(Me.lblEtgCount)
        Me.pnlUsageDets.Controls.Add(Me.Label35)
        Me.pnlUsageDets.Controls.Add(Me.Label36)
        Me.pnlUsageDets.Controls.Add(Me.Label34)
        Me.pnlUsageDets.Controls.Add(Me.Label33)
        Me.pnlUsageDets.Controls.Add(Me.Label32)
        Me.pnlUsageDets.Controls.Add(Me.Label31)
        Me.pnlUsageDets.Controls.Add(Me.Label30)
        Me.pnlUsageDets.Controls.Add(Me.Label29)
        Me.pnlUsageDets.Controls.Add(Me.Label28)
        Me.pnlUsageDets.Location = New System.Drawing.Point(0, 32)
        Me.pnlUsageDets.Name = "pnlUsageDets"
        Me.pnlUsageDets.Size = New System.Drawing.Size(504, 200)
        Me.pnlUsageDets.TabIndex = 14
        '
        'lblPrevCapValCount
        '
        Me.lblPrevCapValCount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblPrevCapValCount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrevCapValCount.Appearance.Options.UseBackColor = True
        Me.lblPrevCapValCount.Appearance.Options.UseFont = True
        Me.lblPrevCapValCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrevCapValCount.ImageAlign = Nothing
        Me.lblPrevCapValCount.Location = New System.Drawing.Point(210, 146)
        Me.lblPrevCapValCount.Name = "lblPrevCapValCount"
        Me.lblPrevCapValCount.Size = New System.Drawing.Size(6, 13)
        Me.lblPrevCapValCount.TabIndex = 24
        Me.lblPrevCapValCount.Text = "0"
        Me.lblPrevCapValCount.TextAlign = "MiddleRight"
        '
        'lblPrevCapCount
        '
        Me.lblPrevCapCount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblPrevCapCount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrevCapCount.Appearance.Options.UseBackColor = True
        Me.lblPrevCapCount.Appearance.Options.UseFont = True
        Me.lblPrevCapCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrevCapCount.ImageAlign = Nothing
        Me.lblPrevCapCount.Location = New System.Drawing.Point(210, 115)
        Me.lblPrevCapCount.Name = "lblPrevCapCount"
        Me.lblPrevCapCount.Size = New System.Drawing.Size(6, 13)
        Me.lblPrevCapCount.TabIndex = 23
        Me.lblPrevCapCount.Text = "0"
        Me.lblPrevCapCount.TextAlign = "MiddleRight"
        '
        'lblCapValAve
        '
        Me.lblCapValAve.Appearance.BackColor = System.Drawing.Color.White
        Me.lblCapValAve.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapValAve.Appearance.Options.UseBackColor = True
        Me.lblCapValAve.Appearance.Options.UseFont = True
        Me.lblCapValAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapValAve.ImageAlign = Nothing
        Me.lblCapValAve.Location = New System.Drawing.Point(299, 146)
        Me.lblCapValAve.Name = "lblCapValAve"
        Me.lblCapValAve.Size = New System.Drawing.Size(6, 13)
        Me.lblCapValAve.TabIndex = 22
        Me.lblCapValAve.Text = "0"
        Me.lblCapValAve.TextAlign = "MiddleRight"
        '
        'lblTotCapVal
        '
        Me.lblTotCapVal.Appearance.BackColor = System.Drawing.Color.White
        Me.lblTotCapVal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCapVal.Appearance.Options.UseBackColor = True
        Me.lblTotCapVal.Appearance.Options.UseFont = True
        Me.lblTotCapVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotCapVal.ImageAlign = Nothing
        Me.lblTotCapVal.Location = New System.Drawing.Point(388, 146)
        Me.lblTotCapVal.Name = "lblTotCapVal"
        Me.lblTotCapVal.Size = New System.Drawing.Size(6, 13)
        Me.lblTotCapVal.TabIndex = 21
        Me.lblTotCapVal.Text = "0"
        Me.lblTotCapVal.TextAlign = "MiddleRight"
        '
        'lblCapAve
        '
        Me.lblCapAve.Appearance.BackColor = System.Drawing.Color.White
        Me.lblCapAve.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapAve.Appearance.Options.UseBackColor = True
        Me.lblCapAve.Appearance.Options.UseFont = True
        Me.lblCapAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapAve.ImageAlign = Nothing
        Me.lblCapAve.Location = New System.Drawing.Point(299, 115)
        Me.lblCapAve.Name = "lblCapAve"
        Me.lblCapAve.Size = New System.Drawing.Size(6, 13)
        Me.lblCapAve.TabIndex = 20
        Me.lblCapAve.Text = "0"
        Me.lblCapAve.TextAlign = "MiddleRight"
        '
        'lblEtgValCount
        '
        Me.lblEtgValCount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblEtgValCount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtgValCount.Appearance.Options.UseBackColor = True
        Me.lblEtgValCount.Appearance.Options.UseFont = True
        Me.lblEtgValCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEtgValCount.ImageAlign = Nothing
        Me.lblEtgValCount.Location = New System.Drawing.Point(121, 86)
        Me.lblEtgValCount.Name = "lblEtgValCount"
        Me.lblEtgValCount.Size = New System.Drawing.Size(6, 13)
        Me.lblEtgValCount.TabIndex = 19
        Me.lblEtgValCount.Text = "0"
        Me.lblEtgValCount.TextAlign = "MiddleRight"
        '
        'lblCapCount
        '
        Me.lblCapCount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblCapCount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapCount.Appearance.Options.UseBackColor = True
        Me.lblCapCount.Appearance.Options.UseFont = True
        Me.lblCapCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapCount.ImageAlign = Nothing
        Me.lblCapCount.Location = New System.Drawing.Point(121, 115)
        Me.lblCapCount.Name = "lblCapCount"
        Me.lblCapCount.Size = New System.Drawing.Size(6, 13)
        Me.lblCapCount.TabIndex = 18
        Me.lblCapCount.Text = "0"
        Me.lblCapCount.TextAlign = "MiddleRight"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
