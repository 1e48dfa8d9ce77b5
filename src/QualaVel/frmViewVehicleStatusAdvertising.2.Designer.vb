Partial Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewVehicleStatusAdvertising))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.makeLb = New DorleVo.DmsLabel()
        Me.attentionGrabberTx = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.advertisingResport = New DorleVo.DmsReport()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.RgVehicleOwnership = New DevExpress.XtraEditors.RadioGroup()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.btnATGenerateDescription = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup13 = New DorleVo.DmsLookupModified()
        Me.DmsXtraTextEdit14 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup2 = New DorleVo.DmsLookupModified()
        Me.DmsXtraTextEdit18 = New DorleVo.DmsXtraTextEdit()
        Me.DmsLookup1 = New DorleVo.DmsLookupModified()
        Me.DmsXtraTextEdit29 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextEdit12 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit11 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit10 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit9 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit8 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit7 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit6 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit5 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit4 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit1 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBoxModified8 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBoxModified3 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBoxModified2 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBoxModified1 = New DorleVo.DmsCheckBoxModified()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.luTyreCondition = New DorleVo.DmsLookup()
        Me.luOvrExterior = New DorleVo.DmsLookup()
        Me.luOvrInterior = New DorleVo.DmsLookup()
        Me.cbMOTInsurance = New DorleVo.DmsCheckBox()
        Me.cbMOTInc = New DorleVo.DmsCheckBox()
        Me.txtMOTExpiryDate = New DorleVo.DmsTextBox()
        Me.txtLastServDate = New DorleVo.DmsTextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.DmsCheckBoxModified5 = New DorleVo.DmsCheckBoxModified()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit15 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit17 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.tabImages2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsXtraTextEdit2 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextEdit3 = New DorleVo.DmsXtraTextEdit()
        Me.DmsLookupModified3 = New DorleVo.DmsLookupModified()
        Me.DmsLookupModified4 = New DorleVo.DmsLookupModified()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox29 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox28 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup11 = New DorleVo.DmsLookup()
        Me.DmsLabel24 = New DorleVo.DmsLabel()
        Me.DmsLookup10 = New DorleVo.DmsLookup()
        Me.DmsLabel21 = New DorleVo.DmsLabel()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit19 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraMemoEdit1 = New DorleVo.DmsXtraMemoEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsCheckBoxModified4 = New DorleVo.DmsCheckBoxModified()
        Me.DmsLookup12 = New DorleVo.DmsLookupModified()
        Me.DmsLookupModified1 = New DorleVo.DmsLookupModified()
        Me.DmsXtraDateEdit6 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit3 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit2 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit1 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraTextEdit28 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit25 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit26 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit27 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit13 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit21 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit22 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit23 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit24 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBoxModified6 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBoxModified7 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBoxModified()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBoxModified()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox73 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsTextBox75 = New DorleVo.DmsTextBox()
        Me.DmsTextBox74 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.tbModix = New DevExpress.XtraTab.XtraTabPage()
        Me.chkOnlineReservable = New DorleVo.DmsCheckBox()
        Me.btnSaveModix = New DorleVo.DmsButton()
        Me.btnEditEquipment = New DorleVo.DmsButton()
        Me.ddlBatteryType = New DorleVo.DmsLookup()
        Me.lblBatteryType = New DorleVo.DmsLabel()
        Me.lblEquipment = New DorleVo.DmsLabel()
        Me.ddlVatType = New DorleVo.DmsLookup()
        Me.lblVatType = New DorleVo.DmsLabel()
        Me.ddlPreviousUsage = New DorleVo.DmsLookup()
        Me.lblPreviousUsage = New DorleVo.DmsLabel()
        Me.ddlFuelType = New DorleVo.DmsLookup()
        Me.lblFuelType = New DorleVo.DmsLabel()
        Me.ddlDriveTrain = New DorleVo.DmsLookup()
        Me.lblDriveTrain = New DorleVo.DmsLabel()
        Me.ddlTransmission = New DorleVo.DmsLookup()
        Me.lblTransmission = New DorleVo.DmsLabel()
        Me.ddlBodyType = New DorleVo.DmsLookup()
        Me.lblBodyType = New DorleVo.DmsLabel()
        Me.txtInteriorMaterial = New DorleVo.DmsTextBox()
        Me.lblInteriorMaterial = New DorleVo.DmsLabel()
        Me.txtInteriorColour = New DorleVo.DmsTextBox()
        Me.lblInteriorColour = New DorleVo.DmsLabel()
        Me.ddlPrimaryColour = New DorleVo.DmsLookup()
        Me.lblPrimaryColour = New DorleVo.DmsLabel()
        Me.ddlPaintType = New DorleVo.DmsLookup()
        Me.lblPaintType = New DorleVo.DmsLabel()
        Me.txtModelVersion = New DorleVo.DmsTextBox()
        Me.lblModelVersion = New DorleVo.DmsLabel()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.DmsButton5 = New DorleVo.DmsButton()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsComboBox1 = New DorleVo.DmsComboBox()
        Me.speclb = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.modellb = New DorleVo.DmsLabel()
        Me.longSpeclb = New DorleVo.DmsLabel()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RgVehicleOwnership.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DmsXtraTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.DmsCheckBoxModified8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.cbMOTInsurance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMOTInc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabImages2.SuspendLayout()
        CType(Me.DmsXtraTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.DmsXtraTextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBoxModified7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.tbModix.SuspendLayout()
        CType(Me.chkOnlineReservable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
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
        'ImageSlider1
        '
        Me.ImageSlider1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ImageSlider1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ImageSlider1.Location = New System.Drawing.Point(5, 26)
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.Size = New System.Drawing.Size(492, 270)
        Me.ImageSlider1.TabIndex = 2
        Me.ImageSlider1.Text = "ImageSlider1"
        '
        'makeLb
        '
        Me.makeLb.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.makeLb.Appearance.Options.UseFont = True
        Me.makeLb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.makeLb.ImageAlign = Nothing
        Me.makeLb.Location = New System.Drawing.Point(15, 642)
        Me.makeLb.Name = "makeLb"
        Me.makeLb.Size = New System.Drawing.Size(142, 29)
        Me.makeLb.TabIndex = 4
        Me.makeLb.Text = "Make Model"
        Me.makeLb.TextAlign = Nothing
        '
        'attentionGrabberTx
        '
        Me.attentionGrabberTx.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attentionGrabberTx.Appearance.Options.UseFont = True
        Me.attentionGrabberTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.attentionGrabberTx.ImageAlign = Nothing
        Me.attentionGrabberTx.Location = New System.Drawing.Point(5, 26)
        Me.attentionGrabberTx.Name = "attentionGrabberTx"
        Me.attentionGrabberTx.Size = New System.Drawing.Size(108, 14)
        Me.attentionGrabberTx.TabIndex = 5
        Me.attentionGrabberTx.Text = "Attention Grabber: "
        Me.attentionGrabberTx.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(5, 72)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 14)
        Me.DmsLabel1.TabIndex = 6
        Me.DmsLabel1.Text = "Description"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'advertisingResport
        '
        Me.advertisingResport.AllowColumnMove = True
        Me.advertisingResport.AllowSort = True
        Me.advertisingResport.AllowUpdate = False
        Me.advertisingResport.AllowUpdateOnBlur = False
        Me.advertisingResport.AlternatingRows = False
        Me.advertisingResport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.advertisingResport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.advertisingResport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advertisingResport.Appearance.Options.UseBorderColor = True
        Me.advertisingResport.Appearance.Options.UseFont = True
        Me.advertisingResport.AutoFilter = True
        Me.advertisingResport.CacheResults = False
        Me.advertisingResport.CaptionHeight = 0
        Me.advertisingResport.CollapseColor = System.Drawing.Color.Empty
        Me.advertisingResport.ComboBoxSource = Nothing
        Me.advertisingResport.Cursor = System.Windows.Forms.Cursors.Default
        Me.advertisingResport.DataMember = ""
        Me.advertisingResport.DataSource = Nothing
        Me.advertisingResport.DataView = Nothing
        Me.advertisingResport.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.advertisingResport.DmsDataControl = clsDmsData1
        Me.advertisingResport.ExpandColor = System.Drawing.Color.Empty
        Me.advertisingResport.ExportInProgress = False
        Me.advertisingResport.FetchRowStyles = False
        Me.advertisingResport.FilterBar = False
        Me.advertisingResport.GroupBar = False
        Me.advertisingResport.GroupByCaption = Nothing
        Me.advertisingResport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[On]
        Me.advertisingResport.Heading = Nothing
        Me.advertisingResport.Location = New System.Drawing.Point(7, 56)
        Me.advertisingResport.LookupDataSource = Nothing
        Me.advertisingResport.MainViewStyle = DorleVo.DmsReport.ViewStyles.[Default]
        Me.advertisingResport.MarqueeStyle = Nothing
        Me.advertisingResport.MultiSelect = False
        Me.advertisingResport.Name = "advertisingResport"
        Me.advertisingResport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.advertisingResport.ScrollTrack = False
        Me.advertisingResport.ShowSelectedCell = True
        Me.advertisingResport.Size = New System.Drawing.Size(823, 264)
        Me.advertisingResport.SourceDataView = Nothing
        Me.advertisingResport.TabIndex = 7
        Me.advertisingResport.ToolTipController = Nothing
        Me.advertisingResport.WrapCellPointer = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel3.Appearance.Options.UseFont = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(15, 765)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(75, 29)
        Me.DmsLabel3.TabIndex = 10
        Me.DmsLabel3.Text = "£1000"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel4.Appearance.Options.UseFont = True
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(123, 765)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(61, 16)
        Me.DmsLabel4.TabIndex = 11
        Me.DmsLabel4.Text = "Good price"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 182
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(5, 46)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(804, 20)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 12
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.TextString
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.AutoSize = True
        Me.GroupControl1.Controls.Add(Me.RgVehicleOwnership)
        Me.GroupControl1.Controls.Add(Me.DmsButton1)
        Me.GroupControl1.Location = New System.Drawing.Point(895, 703)
        Me.GroupControl1.MaximumSize = New System.Drawing.Size(228, 150)
        Me.GroupControl1.MinimumSize = New System.Drawing.Size(228, 150)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(228, 150)
        Me.GroupControl1.TabIndex = 14
        Me.GroupControl1.Text = "Vehicle availability"
        Me.GroupControl1.Visible = False
        '
        'RgVehicleOwnership
        '
        Me.RgVehicleOwnership.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RgVehicleOwnership.Location = New System.Drawing.Point(5, 26)
        Me.RgVehicleOwnership.Name = "RgVehicleOwnership"
        Me.RgVehicleOwnership.Properties.Columns = 2
        Me.RgVehicleOwnership.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Due in"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Forecourt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Sale in progress"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Wastebin"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Deleted")})
        Me.RgVehicleOwnership.Size = New System.Drawing.Size(218, 90)
        Me.RgVehicleOwnership.TabIndex = 1
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.Enabled = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(7, 122)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(214, 23)
        Me.DmsButton1.TabIndex = 135
        Me.DmsButton1.Text = "View Advert Online"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.ImageSlider1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(502, 301)
        Me.GroupControl2.TabIndex = 15
        Me.GroupControl2.Text = "Images"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Controls.Add(Me.btnATGenerateDescription)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl3.Controls.Add(Me.attentionGrabberTx)
        Me.GroupControl3.Controls.Add(Me.DmsLabel1)
        Me.GroupControl3.Controls.Add(Me.DmsButton3)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl3.Controls.Add(Me.DmsLabel2)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl3.Controls.Add(Me.LabelControl37)
        Me.GroupControl3.Controls.Add(Me.DmsLookup13)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit14)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Location = New System.Drawing.Point(527, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(827, 295)
        Me.GroupControl3.TabIndex = 16
        Me.GroupControl3.Text = "Description"
        '
        'btnATGenerateDescription
        '
        Me.btnATGenerateDescription.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnATGenerateDescription.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnATGenerateDescription.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnATGenerateDescription.Appearance.Options.UseBackColor = True
        Me.btnATGenerateDescription.Appearance.Options.UseBorderColor = True
        Me.btnATGenerateDescription.Appearance.Options.UseForeColor = True
        Me.btnATGenerateDescription.Appearance.Options.UseTextOptions = True
        Me.btnATGenerateDescription.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnATGenerateDescription.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnATGenerateDescription.AppearanceHovered.Options.UseBackColor = True
        Me.btnATGenerateDescription.AppearanceHovered.Options.UseForeColor = True
        Me.btnATGenerateDescription.DefaultButton = False
        Me.btnATGenerateDescription.DmsDataControl = Nothing
        Me.btnATGenerateDescription.Enabled = False
        Me.btnATGenerateDescription.Location = New System.Drawing.Point(685, 195)
        Me.btnATGenerateDescription.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnATGenerateDescription.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnATGenerateDescription.Name = "btnATGenerateDescription"
        Me.btnATGenerateDescription.Size = New System.Drawing.Size(114, 23)
        Me.btnATGenerateDescription.TabIndex = 140
        Me.btnATGenerateDescription.Text = "Generate Description"
        Me.btnATGenerateDescription.UseVisualStyleBackColor = False
        Me.btnATGenerateDescription.Visible = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 189
        Me.DmsTextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(5, 92)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ý"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "vehicle"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(804, 97)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 13
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.TextString
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsButton3
        '
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.ImageOptions.Image = CType(resources.GetObject("DmsButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton3.Location = New System.Drawing.Point(431, 204)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(39, 40)
        Me.DmsButton3.TabIndex = 139
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(7, 195)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(60, 14)
        Me.DmsLabel2.TabIndex = 136
        Me.DmsLabel2.Text = "Video URL:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 184
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(7, 215)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(396, 20)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 137
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.TextString
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(7, 242)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl37.TabIndex = 68
        Me.LabelControl37.Text = "Service history"
        '
        'DmsLookup13
        '
        Me.DmsLookup13.AllowCreate = False
        Me.DmsLookup13.Amc = 193
        Me.DmsLookup13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup13.Appearance.Options.UseFont = True
        Me.DmsLookup13.CacheResults = True
        Me.DmsLookup13.DefaultValue = "4"
        Me.DmsLookup13.Description = New String(-1) {}
        Me.DmsLookup13.DmsDataControl = Nothing
        Me.DmsLookup13.DmsRecordName = "Vehicle"
        Me.DmsLookup13.IsCompany = False
        Me.DmsLookup13.Location = New System.Drawing.Point(7, 262)
        Me.DmsLookup13.LookupAmc = "1"
        Me.DmsLookup13.LookupData = ""
        Me.DmsLookup13.LookupFileName = "DMS.TEXT"
        Me.DmsLookup13.LookupItemName = "SERVICE.HISTORY"
        Me.DmsLookup13.Name = "DmsLookup13"
        Me.DmsLookup13.Size = New System.Drawing.Size(269, 23)
        Me.DmsLookup13.Svmc = 0
        Me.DmsLookup13.TabIndex = 89
        Me.DmsLookup13.Value = New String(-1) {}
        Me.DmsLookup13.Vmc = 0
        '
        'DmsXtraTextEdit14
        '
        Me.DmsXtraTextEdit14.Amc = 149
        Me.DmsXtraTextEdit14.DmsDataControl = Nothing
        Me.DmsXtraTextEdit14.IsMandatory = False
        Me.DmsXtraTextEdit14.Location = New System.Drawing.Point(299, 262)
        Me.DmsXtraTextEdit14.Name = "DmsXtraTextEdit14"
        Me.DmsXtraTextEdit14.QmData = Nothing
        Me.DmsXtraTextEdit14.RecordName = "Vehicle"
        Me.DmsXtraTextEdit14.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit14.Svmc = 0
        Me.DmsXtraTextEdit14.TabIndex = 79
        Me.DmsXtraTextEdit14.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit14.Vmc = 0
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(299, 242)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl30.TabIndex = 78
        Me.LabelControl30.Text = "Owners"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 72
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"cc", "Lt"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "AutoTraderData"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(384, 37)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(70, 32)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 32
        Me.DmsLookup2.Value = New String() {"1", "2"}
        Me.DmsLookup2.Vmc = 0
        '
        'DmsXtraTextEdit18
        '
        Me.DmsXtraTextEdit18.Amc = 232
        Me.DmsXtraTextEdit18.DmsDataControl = Nothing
        Me.DmsXtraTextEdit18.IsMandatory = False
        Me.DmsXtraTextEdit18.Location = New System.Drawing.Point(7, 146)
        Me.DmsXtraTextEdit18.Name = "DmsXtraTextEdit18"
        Me.DmsXtraTextEdit18.QmData = Nothing
        Me.DmsXtraTextEdit18.RecordName = "Vehicle"
        Me.DmsXtraTextEdit18.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit18.Svmc = 0
        Me.DmsXtraTextEdit18.TabIndex = 31
        Me.DmsXtraTextEdit18.Type = DorleVo.DmsXtraTextEdit.DataType.TextString
        Me.DmsXtraTextEdit18.Vmc = 7
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 147
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"A", "B", "C", "D", "E", "M"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Vehicle"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(218, 190)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(70, 32)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 30
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4", "5", "6"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsXtraTextEdit29
        '
        Me.DmsXtraTextEdit29.Amc = 10
        Me.DmsXtraTextEdit29.DmsDataControl = Nothing
        Me.DmsXtraTextEdit29.IsMandatory = False
        Me.DmsXtraTextEdit29.Location = New System.Drawing.Point(113, 90)
        Me.DmsXtraTextEdit29.Name = "DmsXtraTextEdit29"
        Me.DmsXtraTextEdit29.QmData = Nothing
        Me.DmsXtraTextEdit29.RecordName = "Vehicle"
        Me.DmsXtraTextEdit29.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit29.Svmc = 0
        Me.DmsXtraTextEdit29.TabIndex = 29
        Me.DmsXtraTextEdit29.Type = DorleVo.DmsXtraTextEdit.DataType.TextString
        Me.DmsXtraTextEdit29.Vmc = 0
        '
        'DmsXtraTextEdit12
        '
        Me.DmsXtraTextEdit12.Amc = 217
        Me.DmsXtraTextEdit12.DmsDataControl = Nothing
        Me.DmsXtraTextEdit12.IsMandatory = False
        Me.DmsXtraTextEdit12.Location = New System.Drawing.Point(112, 192)
        Me.DmsXtraTextEdit12.Name = "DmsXtraTextEdit12"
        Me.DmsXtraTextEdit12.QmData = Nothing
        Me.DmsXtraTextEdit12.RecordName = "Vehicle"
        Me.DmsXtraTextEdit12.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit12.Svmc = 0
        Me.DmsXtraTextEdit12.TabIndex = 28
        Me.DmsXtraTextEdit12.Type = DorleVo.DmsXtraTextEdit.DataType.TextString
        Me.DmsXtraTextEdit12.Vmc = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
