Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEbaySetup))
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.tabCommercial = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.btnCommercialFeatures = New DorleVo.DmsButton()
        Me.DmsLookup23 = New DorleVo.DmsLookup()
        Me.Label82 = New DorleVo.DmsLabel()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.Label89 = New DorleVo.DmsLabel()
        Me.DmsTextBox61 = New DorleVo.DmsTextBox()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.Label74 = New DorleVo.DmsLabel()
        Me.DmsLookup17 = New DorleVo.DmsLookup()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsLookup15 = New DorleVo.DmsLookup()
        Me.DmsLookup16 = New DorleVo.DmsLookup()
        Me.DmsLookup18 = New DorleVo.DmsLookup()
        Me.DmsLookup19 = New DorleVo.DmsLookup()
        Me.DmsLookup20 = New DorleVo.DmsLookup()
        Me.DmsLookup21 = New DorleVo.DmsLookup()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsLookup22 = New DorleVo.DmsLookup()
        Me.DmsLookup24 = New DorleVo.DmsLookup()
        Me.DmsLookup25 = New DorleVo.DmsLookup()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.Label73 = New DorleVo.DmsLabel()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabCar = New DevExpress.XtraTab.XtraTabPage()
        Me.Label152 = New DorleVo.DmsLabel()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.btnCarFeatures = New DorleVo.DmsButton()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsLookup14 = New DorleVo.DmsLookup()
        Me.DmsLookup13 = New DorleVo.DmsLookup()
        Me.DmsLookup12 = New DorleVo.DmsLookup()
        Me.DmsLookup11 = New DorleVo.DmsLookup()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.DmsLookup10 = New DorleVo.DmsLookup()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.tabControl1 = New DorleVo.NavTabControl()
        Me.tabMotorcycle = New DevExpress.XtraTab.XtraTabPage()
        Me.Label150 = New DorleVo.DmsLabel()
        Me.DmsTextBox101 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.btnMotorcycleFeatures = New DorleVo.DmsButton()
        Me.DmsLookup27 = New DorleVo.DmsLookup()
        Me.DmsLookup28 = New DorleVo.DmsLookup()
        Me.DmsLookup30 = New DorleVo.DmsLookup()
        Me.Label95 = New DorleVo.DmsLabel()
        Me.Label97 = New DorleVo.DmsLabel()
        Me.Label100 = New DorleVo.DmsLabel()
        Me.Label101 = New DorleVo.DmsLabel()
        Me.Label102 = New DorleVo.DmsLabel()
        Me.DmsTextBox70 = New DorleVo.DmsTextBox()
        Me.DmsTextBox71 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsLookup26 = New DorleVo.DmsLookup()
        Me.DmsLookup29 = New DorleVo.DmsLookup()
        Me.DmsLookup32 = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsLookup33 = New DorleVo.DmsLookup()
        Me.DmsLookup35 = New DorleVo.DmsLookup()
        Me.DmsLookup36 = New DorleVo.DmsLookup()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.Label83 = New DorleVo.DmsLabel()
        Me.Label86 = New DorleVo.DmsLabel()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.Label90 = New DorleVo.DmsLabel()
        Me.Label91 = New DorleVo.DmsLabel()
        Me.Label92 = New DorleVo.DmsLabel()
        Me.Label93 = New DorleVo.DmsLabel()
        Me.Label94 = New DorleVo.DmsLabel()
        Me.Label96 = New DorleVo.DmsLabel()
        Me.Label98 = New DorleVo.DmsLabel()
        Me.Label99 = New DorleVo.DmsLabel()
        Me.Label104 = New DorleVo.DmsLabel()
        Me.Label105 = New DorleVo.DmsLabel()
        Me.Label106 = New DorleVo.DmsLabel()
        Me.Label107 = New DorleVo.DmsLabel()
        Me.Label109 = New DorleVo.DmsLabel()
        Me.Label111 = New DorleVo.DmsLabel()
        Me.Label112 = New DorleVo.DmsLabel()
        Me.Label113 = New DorleVo.DmsLabel()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.DmsTextBox60 = New DorleVo.DmsTextBox()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.DmsTextBox64 = New DorleVo.DmsTextBox()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.DmsTextBox67 = New DorleVo.DmsTextBox()
        Me.DmsTextBox68 = New DorleVo.DmsTextBox()
        Me.DmsTextBox72 = New DorleVo.DmsTextBox()
        Me.DmsTextBox73 = New DorleVo.DmsTextBox()
        Me.DmsTextBox74 = New DorleVo.DmsTextBox()
        Me.DmsTextBox75 = New DorleVo.DmsTextBox()
        Me.DmsTextBox76 = New DorleVo.DmsTextBox()
        Me.tabMotorhome = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup49 = New DorleVo.DmsLookup()
        Me.DmsLookup50 = New DorleVo.DmsLookup()
        Me.Label151 = New DorleVo.DmsLabel()
        Me.DmsLookup51 = New DorleVo.DmsLookup()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.btnMotorhomeFeatures = New DorleVo.DmsButton()
        Me.Label149 = New DorleVo.DmsLabel()
        Me.Label148 = New DorleVo.DmsLabel()
        Me.Label147 = New DorleVo.DmsLabel()
        Me.Label146 = New DorleVo.DmsLabel()
        Me.Label145 = New DorleVo.DmsLabel()
        Me.Label144 = New DorleVo.DmsLabel()
        Me.Label143 = New DorleVo.DmsLabel()
        Me.Label142 = New DorleVo.DmsLabel()
        Me.Label141 = New DorleVo.DmsLabel()
        Me.Label140 = New DorleVo.DmsLabel()
        Me.Label136 = New DorleVo.DmsLabel()
        Me.Label135 = New DorleVo.DmsLabel()
        Me.DmsLookup47 = New DorleVo.DmsLookup()
        Me.DmsLookup48 = New DorleVo.DmsLookup()
        Me.DmsTextBox98 = New DorleVo.DmsTextBox()
        Me.DmsTextBox99 = New DorleVo.DmsTextBox()
        Me.DmsTextBox100 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsLookup46 = New DorleVo.DmsLookup()
        Me.DmsLookup44 = New DorleVo.DmsLookup()
        Me.DmsTextBox88 = New DorleVo.DmsTextBox()
        Me.DmsTextBox89 = New DorleVo.DmsTextBox()
        Me.Label129 = New DorleVo.DmsLabel()
        Me.DmsLookup43 = New DorleVo.DmsLookup()
        Me.DmsLookup37 = New DorleVo.DmsLookup()
        Me.Label123 = New DorleVo.DmsLabel()
        Me.Label128 = New DorleVo.DmsLabel()
        Me.DmsLookup31 = New DorleVo.DmsLookup()
        Me.DmsLookup34 = New DorleVo.DmsLookup()
        Me.DmsLookup38 = New DorleVo.DmsLookup()
        Me.DmsLookup39 = New DorleVo.DmsLookup()
        Me.DmsLookup40 = New DorleVo.DmsLookup()
        Me.DmsLookup41 = New DorleVo.DmsLookup()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsLookup42 = New DorleVo.DmsLookup()
        Me.DmsLookup45 = New DorleVo.DmsLookup()
        Me.Label103 = New DorleVo.DmsLabel()
        Me.Label108 = New DorleVo.DmsLabel()
        Me.DmsTextBox69 = New DorleVo.DmsTextBox()
        Me.DmsTextBox77 = New DorleVo.DmsTextBox()
        Me.Label110 = New DorleVo.DmsLabel()
        Me.Label114 = New DorleVo.DmsLabel()
        Me.Label115 = New DorleVo.DmsLabel()
        Me.Label116 = New DorleVo.DmsLabel()
        Me.Label117 = New DorleVo.DmsLabel()
        Me.Label118 = New DorleVo.DmsLabel()
        Me.Label119 = New DorleVo.DmsLabel()
        Me.Label120 = New DorleVo.DmsLabel()
        Me.Label121 = New DorleVo.DmsLabel()
        Me.Label122 = New DorleVo.DmsLabel()
        Me.Label124 = New DorleVo.DmsLabel()
        Me.Label125 = New DorleVo.DmsLabel()
        Me.Label126 = New DorleVo.DmsLabel()
        Me.Label127 = New DorleVo.DmsLabel()
        Me.Label130 = New DorleVo.DmsLabel()
        Me.Label131 = New DorleVo.DmsLabel()
        Me.Label132 = New DorleVo.DmsLabel()
        Me.Label133 = New DorleVo.DmsLabel()
        Me.Label134 = New DorleVo.DmsLabel()
        Me.Label137 = New DorleVo.DmsLabel()
        Me.Label138 = New DorleVo.DmsLabel()
        Me.Label139 = New DorleVo.DmsLabel()
        Me.DmsTextBox78 = New DorleVo.DmsTextBox()
        Me.DmsTextBox79 = New DorleVo.DmsTextBox()
        Me.DmsTextBox80 = New DorleVo.DmsTextBox()
        Me.DmsTextBox81 = New DorleVo.DmsTextBox()
        Me.DmsTextBox82 = New DorleVo.DmsTextBox()
        Me.DmsTextBox83 = New DorleVo.DmsTextBox()
        Me.DmsTextBox84 = New DorleVo.DmsTextBox()
        Me.DmsTextBox85 = New DorleVo.DmsTextBox()
        Me.DmsTextBox86 = New DorleVo.DmsTextBox()
        Me.DmsTextBox87 = New DorleVo.DmsTextBox()
        Me.DmsTextBox90 = New DorleVo.DmsTextBox()
        Me.DmsTextBox91 = New DorleVo.DmsTextBox()
        Me.DmsTextBox92 = New DorleVo.DmsTextBox()
        Me.DmsTextBox93 = New DorleVo.DmsTextBox()
        Me.DmsTextBox94 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.btnUpdateMakeModel = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.Dmws1 = New JalriTo.com.cfhdocmail.DMWS()
        Me.tabCommercial.SuspendLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCar.SuspendLayout()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl1.SuspendLayout()
        Me.tabMotorcycle.SuspendLayout()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMotorhome.SuspendLayout()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 680)
        Me.StatusBar1.Size = New System.Drawing.Size(840, 24)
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
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "data"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(92, 12)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "EBAY.TYPES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Vehicle Type*"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(45, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Make *"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(44, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Model *"
        Me.Label3.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsRecordName = "data"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(92, 42)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "EBAY.MAKES.1.1"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 2
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 3
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsRecordName = "data"
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Location = New System.Drawing.Point(92, 72)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "EBAY.MODELS.1.1.1"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 3
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'tabCommercial
        '
        Me.tabCommercial.Controls.Add(Me.DmsCheckBox12)
        Me.tabCommercial.Controls.Add(Me.btnCommercialFeatures)
        Me.tabCommercial.Controls.Add(Me.DmsLookup23)
        Me.tabCommercial.Controls.Add(Me.Label82)
        Me.tabCommercial.Controls.Add(Me.DmsCheckBox7)
        Me.tabCommercial.Controls.Add(Me.Label88)
        Me.tabCommercial.Controls.Add(Me.Label89)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox61)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox63)
        Me.tabCommercial.Controls.Add(Me.Label84)
        Me.tabCommercial.Controls.Add(Me.Label85)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox58)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox59)
        Me.tabCommercial.Controls.Add(Me.Label78)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox52)
        Me.tabCommercial.Controls.Add(Me.Label79)
        Me.tabCommercial.Controls.Add(Me.Label80)
        Me.tabCommercial.Controls.Add(Me.Label81)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox53)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox54)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox55)
        Me.tabCommercial.Controls.Add(Me.Label74)
        Me.tabCommercial.Controls.Add(Me.DmsLookup17)
        Me.tabCommercial.Controls.Add(Me.Label61)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox50)
        Me.tabCommercial.Controls.Add(Me.DmsLookup15)
        Me.tabCommercial.Controls.Add(Me.DmsLookup16)
        Me.tabCommercial.Controls.Add(Me.DmsLookup18)
        Me.tabCommercial.Controls.Add(Me.DmsLookup19)
        Me.tabCommercial.Controls.Add(Me.DmsLookup20)
        Me.tabCommercial.Controls.Add(Me.DmsLookup21)
        Me.tabCommercial.Controls.Add(Me.Label18)
        Me.tabCommercial.Controls.Add(Me.DmsLookup22)
        Me.tabCommercial.Controls.Add(Me.DmsLookup24)
        Me.tabCommercial.Controls.Add(Me.DmsLookup25)
        Me.tabCommercial.Controls.Add(Me.Label48)
        Me.tabCommercial.Controls.Add(Me.Label49)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox8)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox9)
        Me.tabCommercial.Controls.Add(Me.Label50)
        Me.tabCommercial.Controls.Add(Me.Label52)
        Me.tabCommercial.Controls.Add(Me.Label53)
        Me.tabCommercial.Controls.Add(Me.Label54)
        Me.tabCommercial.Controls.Add(Me.Label55)
        Me.tabCommercial.Controls.Add(Me.Label56)
        Me.tabCommercial.Controls.Add(Me.Label57)
        Me.tabCommercial.Controls.Add(Me.Label58)
        Me.tabCommercial.Controls.Add(Me.Label59)
        Me.tabCommercial.Controls.Add(Me.Label60)
        Me.tabCommercial.Controls.Add(Me.Label62)
        Me.tabCommercial.Controls.Add(Me.Label63)
        Me.tabCommercial.Controls.Add(Me.Label64)
        Me.tabCommercial.Controls.Add(Me.Label65)
        Me.tabCommercial.Controls.Add(Me.Label66)
        Me.tabCommercial.Controls.Add(Me.Label67)
        Me.tabCommercial.Controls.Add(Me.Label68)
        Me.tabCommercial.Controls.Add(Me.Label69)
        Me.tabCommercial.Controls.Add(Me.Label70)
        Me.tabCommercial.Controls.Add(Me.Label71)
        Me.tabCommercial.Controls.Add(Me.Label72)
        Me.tabCommercial.Controls.Add(Me.Label73)
        Me.tabCommercial.Controls.Add(Me.Label75)
        Me.tabCommercial.Controls.Add(Me.Label76)
        Me.tabCommercial.Controls.Add(Me.Label77)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox19)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox20)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox23)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox27)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox28)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox29)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox32)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox39)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox40)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox42)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox43)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox44)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox45)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox46)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox47)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox48)
        Me.tabCommercial.Controls.Add(Me.DmsTextBox49)
        Me.tabCommercial.Controls.Add(Me.Label6)
        Me.tabCommercial.Name = "tabCommercial"
        Me.tabCommercial.Size = New System.Drawing.Size(514, 634)
        Me.tabCommercial.Text = "Commercial"
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 73
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = "Flat"
        Me.DmsCheckBox12.Location = New System.Drawing.Point(285, 39)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Show Best Offer"
        Me.DmsCheckBox12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.RecordName = "ebay"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(100, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 73
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = True
        Me.DmsCheckBox12.Vmc = 1
        '
        'btnCommercialFeatures
        '
        Me.btnCommercialFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCommercialFeatures.Appearance.Options.UseFont = True
        Me.btnCommercialFeatures.DefaultButton = False
        Me.btnCommercialFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCommercialFeatures.Location = New System.Drawing.Point(374, 122)
        Me.btnCommercialFeatures.Name = "btnCommercialFeatures"
        Me.btnCommercialFeatures.Size = New System.Drawing.Size(101, 23)
        Me.btnCommercialFeatures.TabIndex = 77
        Me.btnCommercialFeatures.Text = "Select Features"
        Me.btnCommercialFeatures.UseVisualStyleBackColor = False
        '
        'DmsLookup23
        '
        Me.DmsLookup23.AllowCreate = False
        Me.DmsLookup23.Amc = 81
        Me.DmsLookup23.DefaultValue = Nothing
        Me.DmsLookup23.Description = New String() {"2", "3", "Other"}
        Me.DmsLookup23.DmsRecordName = "ebay"
        Me.DmsLookup23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup23.Location = New System.Drawing.Point(372, 298)
        Me.DmsLookup23.LookupAmc = "0"
        Me.DmsLookup23.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup23.LookupItemName = Nothing
        Me.DmsLookup23.Name = "DmsLookup23"
        Me.DmsLookup23.Size = New System.Drawing.Size(124, 24)
        Me.DmsLookup23.Svmc = 0
        Me.DmsLookup23.TabIndex = 83
        Me.DmsLookup23.Value = New String() {"2", "3", "OTHER"}
        Me.DmsLookup23.Vmc = 0
        '
        'Label82
        '
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label82.ImageAlign = Nothing
        Me.Label82.Location = New System.Drawing.Point(274, 412)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(91, 13)
        Me.Label82.TabIndex = 168
        Me.Label82.Text = "Total Length (feet)"
        Me.Label82.TextAlign = "MiddleRight"
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 82
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(325, 329)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Perviously Registered Overseas"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "ebay"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(173, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 84
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = True
        Me.DmsCheckBox7.Vmc = 0
        '
        'Label88
        '
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label88.ImageAlign = Nothing
        Me.Label88.Location = New System.Drawing.Point(274, 382)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(89, 13)
        Me.Label88.TabIndex = 166
        Me.Label88.Text = "Total Height (feet)"
        Me.Label88.TextAlign = "MiddleRight"
        '
        'Label89
        '
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.ImageAlign = Nothing
        Me.Label89.Location = New System.Drawing.Point(276, 344)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(122, 13)
        Me.Label89.TabIndex = 165
        Me.Label89.Text = "Tanker Capacity (gallons)"
        Me.Label89.TextAlign = "MiddleRight"
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.Amc = 85
        Me.DmsTextBox61.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox61.IsSage = False
        Me.DmsTextBox61.Location = New System.Drawing.Point(372, 412)
        Me.DmsTextBox61.MultiLine = False
        Me.DmsTextBox61.MultiLineSeperator = "ü"
        Me.DmsTextBox61.Name = "DmsTextBox61"
        Me.DmsTextBox61.Password = False
        Me.DmsTextBox61.RecordName = "ebay"
        Me.DmsTextBox61.SelectionStart = 0
        Me.DmsTextBox61.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox61.Svmc = 0
        Me.DmsTextBox61.TabIndex = 87
        Me.DmsTextBox61.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox61.Vmc = 0
        '
        'DmsTextBox63
        '
        Me.DmsTextBox63.Amc = 84
        Me.DmsTextBox63.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox63.IsSage = False
        Me.DmsTextBox63.Location = New System.Drawing.Point(372, 382)
        Me.DmsTextBox63.MultiLine = False
        Me.DmsTextBox63.MultiLineSeperator = "ü"
        Me.DmsTextBox63.Name = "DmsTextBox63"
        Me.DmsTextBox63.Password = False
        Me.DmsTextBox63.RecordName = "ebay"
        Me.DmsTextBox63.SelectionStart = 0
        Me.DmsTextBox63.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox63.Svmc = 0
        Me.DmsTextBox63.TabIndex = 86
        Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox63.Vmc = 0
        '
        'Label84
        '
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.ImageAlign = Nothing
        Me.Label84.Location = New System.Drawing.Point(315, 297)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(50, 13)
        Me.Label84.TabIndex = 158
        Me.Label84.Text = "Num Axles"
        Me.Label84.TextAlign = "MiddleRight"
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = Nothing
        Me.Label85.Location = New System.Drawing.Point(288, 262)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(131, 13)
        Me.Label85.TabIndex = 157
        Me.Label85.Text = "Loading Space Width (feet)"
        Me.Label85.TextAlign = "MiddleRight"
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.Amc = 83
        Me.DmsTextBox58.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(373, 352)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.RecordName = "ebay"
        Me.DmsTextBox58.SelectionStart = 0
        Me.DmsTextBox58.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 85
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox58.Vmc = 0
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.Amc = 80
        Me.DmsTextBox59.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(373, 267)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.RecordName = "ebay"
        Me.DmsTextBox59.SelectionStart = 0
        Me.DmsTextBox59.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox59.Svmc = 0
        Me.DmsTextBox59.TabIndex = 82
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox59.Vmc = 0
        '
        'Label78
        '
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.ImageAlign = Nothing
        Me.Label78.Location = New System.Drawing.Point(282, 203)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(134, 13)
        Me.Label78.TabIndex = 153
        Me.Label78.Text = "Loading Space Height (feet)"
        Me.Label78.TextAlign = "MiddleRight"
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.Amc = 78
        Me.DmsTextBox52.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(373, 207)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.RecordName = "ebay"
        Me.DmsTextBox52.SelectionStart = 0
        Me.DmsTextBox52.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 80
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox52.Vmc = 0
        '
        'Label79
        '
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label79.ImageAlign = Nothing
        Me.Label79.Location = New System.Drawing.Point(272, 237)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(130, 13)
        Me.Label79.TabIndex = 151
        Me.Label79.Text = "Loading Spce Length (feet)"
        Me.Label79.TextAlign = "MiddleRight"
        '
        'Label80
        '
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label80.ImageAlign = Nothing
        Me.Label80.Location = New System.Drawing.Point(270, 182)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(90, 13)
        Me.Label80.TabIndex = 150
        Me.Label80.Text = "Load Capacity (kg)"
        Me.Label80.TextAlign = "MiddleRight"
        '
        'Label81
        '
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.ImageAlign = Nothing
        Me.Label81.Location = New System.Drawing.Point(273, 147)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(122, 13)
        Me.Label81.TabIndex = 149
        Me.Label81.Text = "Gross Vehicle Weight (kg)"
        Me.Label81.TextAlign = "MiddleRight"
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.Amc = 77
        Me.DmsTextBox53.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(374, 182)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.RecordName = "ebay"
        Me.DmsTextBox53.SelectionStart = 0
        Me.DmsTextBox53.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 79
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox53.Vmc = 0
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.Amc = 79
        Me.DmsTextBox54.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(374, 237)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.RecordName = "ebay"
        Me.DmsTextBox54.SelectionStart = 0
        Me.DmsTextBox54.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 81
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox54.Vmc = 0
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.Amc = 76
        Me.DmsTextBox55.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(374, 152)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.RecordName = "ebay"
        Me.DmsTextBox55.SelectionStart = 0
        Me.DmsTextBox55.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 78
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.character
        Me.DmsTextBox55.Vmc = 0
        '
        'Label74
        '
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.ImageAlign = Nothing
        Me.Label74.Location = New System.Drawing.Point(42, 13)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 13)
        Me.Label74.TabIndex = 145
        Me.Label74.Text = "Sub Catagory *"
        Me.Label74.TextAlign = "MiddleRight"
        '
        'DmsLookup17
        '
        Me.DmsLookup17.AllowCreate = False
        Me.DmsLookup17.Amc = 50
        Me.DmsLookup17.DefaultValue = Nothing
        Me.DmsLookup17.Description = New String() {"Van Pickup", "Lorry Truck"}
        Me.DmsLookup17.DmsRecordName = "ebay"
        Me.DmsLookup17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup17.Location = New System.Drawing.Point(126, 11)
        Me.DmsLookup17.LookupAmc = "0"
        Me.DmsLookup17.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup17.LookupItemName = Nothing
        Me.DmsLookup17.Name = "DmsLookup17"
        Me.DmsLookup17.Size = New System.Drawing.Size(128, 24)
        Me.DmsLookup17.Svmc = 0
        Me.DmsLookup17.TabIndex = 52
        Me.DmsLookup17.Value = New String() {"VAN_PICKUP", "LORRY_TRUCK"}
        Me.DmsLookup17.Vmc = 0
        '
        'Label61
        '
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = Nothing
        Me.Label61.Location = New System.Drawing.Point(307, 95)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 13)
        Me.Label61.TabIndex = 143
        Me.Label61.Text = "Trade Price"
        Me.Label61.TextAlign = Nothing
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.Amc = 74
        Me.DmsTextBox50.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(375, 92)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.RecordName = "ebay"
        Me.DmsTextBox50.SelectionStart = 0
        Me.DmsTextBox50.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 75
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.numeric
        Me.DmsTextBox50.Vmc = 0
        '
        'DmsLookup15
        '
        Me.DmsLookup15.AllowCreate = False
        Me.DmsLookup15.Amc = 71
        Me.DmsLookup15.DefaultValue = Nothing
        Me.DmsLookup15.Description = New String() {"Vat Excluded", "Vat Included", "No Vat"}
        Me.DmsLookup15.DmsRecordName = "ebay"
        Me.DmsLookup15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup15.Location = New System.Drawing.Point(127, 590)
        Me.DmsLookup15.LookupAmc = "0"
        Me.DmsLookup15.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup15.LookupItemName = Nothing
        Me.DmsLookup15.Name = "DmsLookup15"
        Me.DmsLookup15.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup15.Svmc = 0
        Me.DmsLookup15.TabIndex = 71
        Me.DmsLookup15.Value = New String() {"VAT_EXCLUDED", "VAT_INCLUDED", "NO_VAT"}
        Me.DmsLookup15.Vmc = 0
        '
        'DmsLookup16
        '
        Me.DmsLookup16.AllowCreate = False
        Me.DmsLookup16.Amc = 69
        Me.DmsLookup16.DefaultValue = Nothing
        Me.DmsLookup16.Description = New String() {"Left Hand Side", "Right Hand Side"}
        Me.DmsLookup16.DmsRecordName = "ebay"
        Me.DmsLookup16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
