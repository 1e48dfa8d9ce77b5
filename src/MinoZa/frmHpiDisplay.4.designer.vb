Partial Class frmHpiDisplay
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHpiDisplay))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabVehicle = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.Label82 = New DorleVo.DmsLabel()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabRegData = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.tabFinance = New DevExpress.XtraTab.XtraTabPage()
        Me.txtFinCount = New System.Windows.Forms.TextBox()
        Me.btnFinNext = New DorleVo.DmsButton()
        Me.btnFinPrev = New DorleVo.DmsButton()
        Me.fin8 = New DorleVo.DmsTextBox()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.fin7 = New DorleVo.DmsTextBox()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.fin6 = New DorleVo.DmsTextBox()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.fin5 = New DorleVo.DmsTextBox()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.fin4 = New DorleVo.DmsTextBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.fin3 = New DorleVo.DmsTextBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.fin2 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.fin1 = New DorleVo.DmsTextBox()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.tabIns = New DevExpress.XtraTab.XtraTabPage()
        Me.txtInsCount = New System.Windows.Forms.TextBox()
        Me.btnInsNext = New DorleVo.DmsButton()
        Me.btnInsPrev = New DorleVo.DmsButton()
        Me.Ins4 = New DorleVo.DmsTextBox()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.Ins3 = New DorleVo.DmsTextBox()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Ins2 = New DorleVo.DmsTextBox()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Ins1 = New DorleVo.DmsTextBox()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.tabPlateChange = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.tabInspections = New DevExpress.XtraTab.XtraTabPage()
        Me.txtInspectionsCount = New System.Windows.Forms.TextBox()
        Me.btnInspectionsNext = New DorleVo.DmsButton()
        Me.btnInspectionsPrev = New DorleVo.DmsButton()
        Me.Inspections7 = New DorleVo.DmsTextBox()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.Inspections6 = New DorleVo.DmsTextBox()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.Inspections5 = New DorleVo.DmsTextBox()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Inspections4 = New DorleVo.DmsTextBox()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.Inspections3 = New DorleVo.DmsTextBox()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.Inspections2 = New DorleVo.DmsTextBox()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.Inspections1 = New DorleVo.DmsTextBox()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.tabError = New DevExpress.XtraTab.XtraTabPage()
        Me.txtErrorCount = New System.Windows.Forms.TextBox()
        Me.btnErrorNext = New DorleVo.DmsButton()
        Me.btnErrorPrev = New DorleVo.DmsButton()
        Me.Error3 = New DorleVo.DmsTextBox()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Error2 = New DorleVo.DmsTextBox()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.Error1 = New DorleVo.DmsTextBox()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.tabPlate = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPlateCount = New System.Windows.Forms.TextBox()
        Me.btnPlateNext = New DorleVo.DmsButton()
        Me.btnPlatePrev = New DorleVo.DmsButton()
        Me.Plate3 = New DorleVo.DmsTextBox()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.Plate2 = New DorleVo.DmsTextBox()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.Plate1 = New DorleVo.DmsTextBox()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.tabStolen = New DevExpress.XtraTab.XtraTabPage()
        Me.txtStolenCount = New System.Windows.Forms.TextBox()
        Me.btnStolenNext = New DorleVo.DmsButton()
        Me.btnStolenPrev = New DorleVo.DmsButton()
        Me.Stolen5 = New DorleVo.DmsTextBox()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Stolen4 = New DorleVo.DmsTextBox()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.Stolen3 = New DorleVo.DmsTextBox()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.Stolen2 = New DorleVo.DmsTextBox()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.Stolen1 = New DorleVo.DmsTextBox()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.tabMileage = New DevExpress.XtraTab.XtraTabPage()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.tabCap = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox76 = New DorleVo.DmsTextBox()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.DmsTextBox75 = New DorleVo.DmsTextBox()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.DmsTextBox74 = New DorleVo.DmsTextBox()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.DmsTextBox73 = New DorleVo.DmsTextBox()
        Me.Label74 = New DorleVo.DmsLabel()
        Me.DmsTextBox72 = New DorleVo.DmsTextBox()
        Me.Label73 = New DorleVo.DmsLabel()
        Me.DmsTextBox71 = New DorleVo.DmsTextBox()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.DmsTextBox70 = New DorleVo.DmsTextBox()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.DmsTextBox69 = New DorleVo.DmsTextBox()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.DmsTextBox68 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.DmsTextBox67 = New DorleVo.DmsTextBox()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.tabPrevPlateFin = New DevExpress.XtraTab.XtraTabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.Label83 = New DorleVo.DmsLabel()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.Label86 = New DorleVo.DmsLabel()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.Label89 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.Label90 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnOk = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabControl1.SuspendLayout()
        Me.tabVehicle.SuspendLayout()
        Me.tabRegData.SuspendLayout()
        Me.tabFinance.SuspendLayout()
        Me.tabIns.SuspendLayout()
        Me.tabPlateChange.SuspendLayout()
        Me.tabInspections.SuspendLayout()
        Me.tabError.SuspendLayout()
        Me.tabPlate.SuspendLayout()
        Me.tabStolen.SuspendLayout()
        Me.tabMileage.SuspendLayout()
        Me.tabCap.SuspendLayout()
        Me.tabPrevPlateFin.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Name = "StatusBar1"
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabVehicle, Me.tabRegData, Me.tabFinance, Me.tabIns, Me.tabPlateChange, Me.tabInspections, Me.tabError, Me.tabPlate, Me.tabStolen, Me.tabMileage, Me.tabCap, Me.tabPrevPlateFin})
        Me.TabControl1.Location = New System.Drawing.Point(0, 128)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(800, 448)
        Me.TabControl1.TabIndex = 1
        '
        'tabVehicle
        '
        Me.tabVehicle.Controls.Add(Me.DmsTextBox38)
        Me.tabVehicle.Controls.Add(Me.Label82)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox37)
        Me.tabVehicle.Controls.Add(Me.Label81)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox36)
        Me.tabVehicle.Controls.Add(Me.Label80)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox35)
        Me.tabVehicle.Controls.Add(Me.Label79)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox34)
        Me.tabVehicle.Controls.Add(Me.Label78)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox17)
        Me.tabVehicle.Controls.Add(Me.Label17)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox16)
        Me.tabVehicle.Controls.Add(Me.Label16)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox15)
        Me.tabVehicle.Controls.Add(Me.Label15)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox14)
        Me.tabVehicle.Controls.Add(Me.Label14)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox13)
        Me.tabVehicle.Controls.Add(Me.Label13)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox12)
        Me.tabVehicle.Controls.Add(Me.Label12)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox11)
        Me.tabVehicle.Controls.Add(Me.Label11)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox10)
        Me.tabVehicle.Controls.Add(Me.Label10)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox9)
        Me.tabVehicle.Controls.Add(Me.Label9)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox8)
        Me.tabVehicle.Controls.Add(Me.Label8)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox7)
        Me.tabVehicle.Controls.Add(Me.Label7)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox4)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox5)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox6)
        Me.tabVehicle.Controls.Add(Me.Label4)
        Me.tabVehicle.Controls.Add(Me.Label5)
        Me.tabVehicle.Controls.Add(Me.Label6)
        Me.tabVehicle.Location = New System.Drawing.Point(4, 22)
        Me.tabVehicle.Name = "tabVehicle"
        Me.tabVehicle.Size = New System.Drawing.Size(792, 422)
        Me.tabVehicle.TabIndex = 0
        Me.tabVehicle.Text = "Vehicle"
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.Amc = 2
        Me.DmsTextBox38.Location = New System.Drawing.Point(120, 400)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.RecordName = "HpiRecord"
        Me.DmsTextBox38.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 46
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox38.Vmc = 17
        '
        'Label82
        '
        Me.Label82.ForeColor = System.Drawing.Color.Empty
        Me.Label82.Location = New System.Drawing.Point(16, 400)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(168, 23)
        Me.Label82.TabIndex = 45
        Me.Label82.Text = "Scrap"
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.Amc = 2
        Me.DmsTextBox37.Location = New System.Drawing.Point(120, 368)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "HpiRecord"
        Me.DmsTextBox37.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 44
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox37.Vmc = 19
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.Color.Empty
        Me.Label81.Location = New System.Drawing.Point(16, 368)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 23)
        Me.Label81.TabIndex = 43
        Me.Label81.Text = "Import"
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.Amc = 2
        Me.DmsTextBox36.Location = New System.Drawing.Point(120, 336)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "HpiRecord"
        Me.DmsTextBox36.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 42
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox36.Vmc = 18
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.Color.Empty
        Me.Label80.Location = New System.Drawing.Point(16, 336)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 23)
        Me.Label80.TabIndex = 41
        Me.Label80.Text = "Export"
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 14
        Me.DmsTextBox35.Location = New System.Drawing.Point(120, 304)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "HpiRecord"
        Me.DmsTextBox35.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox35.Svmc = 1
        Me.DmsTextBox35.TabIndex = 40
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox35.Vmc = 2
        '
        'Label79
        '
        Me.Label79.ForeColor = System.Drawing.Color.Empty
        Me.Label79.Location = New System.Drawing.Point(16, 304)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(168, 23)
        Me.Label79.TabIndex = 39
        Me.Label79.Text = "Keepers"
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 2
        Me.DmsTextBox34.Location = New System.Drawing.Point(120, 272)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "HpiRecord"
        Me.DmsTextBox34.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 38
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox34.Vmc = 11
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.Color.Empty
        Me.Label78.Location = New System.Drawing.Point(16, 272)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(168, 23)
        Me.Label78.TabIndex = 37
        Me.Label78.Text = "Reg. Date"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 1
        Me.DmsTextBox17.Location = New System.Drawing.Point(544, 400)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "HpiRecord"
        Me.DmsTextBox17.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 36
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox17.Vmc = 6
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Empty
        Me.Label17.Location = New System.Drawing.Point(440, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 23)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "DTP"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 1
        Me.DmsTextBox16.Location = New System.Drawing.Point(544, 368)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "HpiRecord"
        Me.DmsTextBox16.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 34
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox16.Vmc = 5
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Empty
        Me.Label16.Location = New System.Drawing.Point(440, 368)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 23)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "MVRIS"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 1
        Me.DmsTextBox15.Location = New System.Drawing.Point(544, 336)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "HpiRecord"
        Me.DmsTextBox15.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 32
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox15.Vmc = 13
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Empty
        Me.Label15.Location = New System.Drawing.Point(440, 336)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 23)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Source"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 1
        Me.DmsTextBox14.Location = New System.Drawing.Point(544, 304)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "HpiRecord"
        Me.DmsTextBox14.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 30
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox14.Vmc = 8
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Empty
        Me.Label14.Location = New System.Drawing.Point(440, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 23)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Engine No"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 1
        Me.DmsTextBox13.Location = New System.Drawing.Point(544, 272)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "HpiRecord"
        Me.DmsTextBox13.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 28
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox13.Vmc = 16
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Empty
        Me.Label13.Location = New System.Drawing.Point(440, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 23)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Diff"
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 1
        Me.DmsTextBox12.Location = New System.Drawing.Point(544, 240)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "HpiRecord"
        Me.DmsTextBox12.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 26
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox12.Vmc = 2
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Empty
        Me.Label12.Location = New System.Drawing.Point(440, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 23)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "VIN"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 1
        Me.DmsTextBox11.Location = New System.Drawing.Point(120, 240)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "HpiRecord"
        Me.DmsTextBox11.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 24
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox11.Vmc = 12
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Empty
        Me.Label11.Location = New System.Drawing.Point(16, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 23)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Colour"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 1
        Me.DmsTextBox10.Location = New System.Drawing.Point(120, 208)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "HpiRecord"
        Me.DmsTextBox10.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 22
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox10.Vmc = 11
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(16, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 23)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Fuel"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 1
        Me.DmsTextBox9.Location = New System.Drawing.Point(120, 176)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "HpiRecord"
        Me.DmsTextBox9.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 20
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox9.Vmc = 9
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(16, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 23)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Transmission"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 1
        Me.DmsTextBox8.Location = New System.Drawing.Point(120, 144)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "HpiRecord"
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 18
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox8.Vmc = 7
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(16, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Engine Size"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 1
        Me.DmsTextBox7.Location = New System.Drawing.Point(120, 112)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "HpiRecord"
        Me.DmsTextBox7.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 16
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox7.Vmc = 14
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(16, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Body Style"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "HpiRecord"
        Me.DmsTextBox4.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 14
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 4
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 1
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "HpiRecord"
        Me.DmsTextBox5.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox5.Vmc = 3
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 1
        Me.DmsTextBox6.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "HpiRecord"
        Me.DmsTextBox6.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox6.Vmc = 1
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(16, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Model"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Make"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Registration No"
        '
        'tabRegData
        '
        Me.tabRegData.Controls.Add(Me.DmsTextBox33)
        Me.tabRegData.Controls.Add(Me.Label33)
        Me.tabRegData.Controls.Add(Me.DmsTextBox32)
        Me.tabRegData.Controls.Add(Me.Label32)
        Me.tabRegData.Controls.Add(Me.DmsTextBox31)
        Me.tabRegData.Controls.Add(Me.Label31)
        Me.tabRegData.Controls.Add(Me.DmsTextBox30)
        Me.tabRegData.Controls.Add(Me.Label30)
        Me.tabRegData.Controls.Add(Me.DmsTextBox29)
        Me.tabRegData.Controls.Add(Me.Label29)
        Me.tabRegData.Controls.Add(Me.DmsTextBox28)
        Me.tabRegData.Controls.Add(Me.Label28)
        Me.tabRegData.Controls.Add(Me.DmsTextBox27)
        Me.tabRegData.Controls.Add(Me.Label27)
        Me.tabRegData.Controls.Add(Me.DmsTextBox26)
        Me.tabRegData.Controls.Add(Me.Label26)
        Me.tabRegData.Controls.Add(Me.DmsTextBox25)
        Me.tabRegData.Controls.Add(Me.Label25)
        Me.tabRegData.Controls.Add(Me.DmsTextBox24)
        Me.tabRegData.Controls.Add(Me.Label24)
        Me.tabRegData.Controls.Add(Me.DmsTextBox23)
        Me.tabRegData.Controls.Add(Me.Label23)
        Me.tabRegData.Controls.Add(Me.DmsTextBox22)
        Me.tabRegData.Controls.Add(Me.Label22)
        Me.tabRegData.Controls.Add(Me.DmsTextBox21)
        Me.tabRegData.Controls.Add(Me.Label21)
        Me.tabRegData.Controls.Add(Me.DmsTextBox20)
        Me.tabRegData.Controls.Add(Me.Label20)
        Me.tabRegData.Controls.Add(Me.DmsTextBox19)
        Me.tabRegData.Controls.Add(Me.Label19)
        Me.tabRegData.Controls.Add(Me.DmsTextBox18)
        Me.tabRegData.Controls.Add(Me.Label18)
        Me.tabRegData.Location = New System.Drawing.Point(4, 22)
        Me.tabRegData.Name = "tabRegData"
        Me.tabRegData.Size = New System.Drawing.Size(792, 422)
        Me.tabRegData.TabIndex = 1
        Me.tabRegData.Text = "Registration Data"
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 2
        Me.DmsTextBox33.Location = New System.Drawing.Point(536, 320)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "HpiRecord"
        Me.DmsTextBox33.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox33.Svmc = 1
        Me.DmsTextBox33.TabIndex = 40
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox33.Vmc = 13
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Empty
        Me.Label33.Location = New System.Drawing.Point(432, 320)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 39
        Me.Label33.Text = "DBdPl"
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 2
        Me.DmsTextBox32.Location = New System.Drawing.Point(536, 288)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "HpiRecord"
        Me.DmsTextBox32.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox32.Svmc = 1
        Me.DmsTextBox32.TabIndex = 38
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox32.Vmc = 24
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.Empty
        Me.Label32.Location = New System.Drawing.Point(432, 288)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "DCol"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 2
        Me.DmsTextBox31.Location = New System.Drawing.Point(536, 256)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "HpiRecord"
        Me.DmsTextBox31.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox31.Svmc = 1
        Me.DmsTextBox31.TabIndex = 36
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox31.Vmc = 12
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Empty
        Me.Label31.Location = New System.Drawing.Point(432, 256)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "DFuel"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 2
        Me.DmsTextBox30.Location = New System.Drawing.Point(536, 224)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "HpiRecord"
        Me.DmsTextBox30.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox30.Svmc = 1
        Me.DmsTextBox30.TabIndex = 34
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox30.Vmc = 28
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Empty
        Me.Label30.Location = New System.Drawing.Point(432, 224)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "STran"
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 2
        Me.DmsTextBox29.Location = New System.Drawing.Point(536, 192)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "HpiRecord"
        Me.DmsTextBox29.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox29.Svmc = 1
        Me.DmsTextBox29.TabIndex = 32
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox29.Vmc = 22
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Empty
        Me.Label29.Location = New System.Drawing.Point(432, 192)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "SDrPl"
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 2
        Me.DmsTextBox28.Location = New System.Drawing.Point(536, 160)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "HpiRecord"
        Me.DmsTextBox28.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox28.Svmc = 1
        Me.DmsTextBox28.TabIndex = 30
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox28.Vmc = 23
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Empty
        Me.Label28.Location = New System.Drawing.Point(432, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "DMake"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 2
        Me.DmsTextBox27.Location = New System.Drawing.Point(120, 304)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "HpiRecord"
        Me.DmsTextBox27.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox27.Svmc = 1
        Me.DmsTextBox27.TabIndex = 28
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox27.Vmc = 17
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.Empty
        Me.Label27.Location = New System.Drawing.Point(16, 304)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Scrap"
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 2
        Me.DmsTextBox26.Location = New System.Drawing.Point(120, 272)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "HpiRecord"
        Me.DmsTextBox26.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox26.Svmc = 1
        Me.DmsTextBox26.TabIndex = 26
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox26.Vmc = 19
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.Empty
        Me.Label26.Location = New System.Drawing.Point(16, 272)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Import"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 2
        Me.DmsTextBox25.Location = New System.Drawing.Point(120, 240)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "HpiRecord"
        Me.DmsTextBox25.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox25.Svmc = 1
        Me.DmsTextBox25.TabIndex = 24
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox25.Vmc = 18
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.Empty
        Me.Label25.Location = New System.Drawing.Point(16, 240)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Export"
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 2
        Me.DmsTextBox24.Location = New System.Drawing.Point(120, 208)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "HpiRecord"
        Me.DmsTextBox24.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox24.Svmc = 1
        Me.DmsTextBox24.TabIndex = 22
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox24.Vmc = 15
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Empty
        Me.Label24.Location = New System.Drawing.Point(16, 208)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Weight (Kg)"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 2
        Me.DmsTextBox23.Location = New System.Drawing.Point(120, 176)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "HpiRecord"
        Me.DmsTextBox23.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox23.Svmc = 1
        Me.DmsTextBox23.TabIndex = 20
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox23.Vmc = 16
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.Empty
        Me.Label23.Location = New System.Drawing.Point(16, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Wheel Plan"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 15
        Me.DmsTextBox22.Location = New System.Drawing.Point(120, 144)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "HpiRecord"
        Me.DmsTextBox22.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox22.Svmc = 1
        Me.DmsTextBox22.TabIndex = 18
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox22.Vmc = 4
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.Empty
        Me.Label22.Location = New System.Drawing.Point(16, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Colour Changed"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 15
        Me.DmsTextBox21.Location = New System.Drawing.Point(120, 112)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "HpiRecord"
        Me.DmsTextBox21.Size = New System.Drawing.Size(288, 24)
        Me.DmsTextBox21.Svmc = 1
        Me.DmsTextBox21.TabIndex = 16
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox21.Vmc = 1
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.Empty
        Me.Label21.Location = New System.Drawing.Point(16, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Prev Colour"
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 14
        Me.DmsTextBox20.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "HpiRecord"
        Me.DmsTextBox20.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox20.Svmc = 1
        Me.DmsTextBox20.TabIndex = 14
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox20.Vmc = 3
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.Empty
        Me.Label20.Location = New System.Drawing.Point(16, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Change"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 14
        Me.DmsTextBox19.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "HpiRecord"
        Me.DmsTextBox19.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox19.Svmc = 1
        Me.DmsTextBox19.TabIndex = 12
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox19.Vmc = 2
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Empty
        Me.Label19.Location = New System.Drawing.Point(16, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Keepers"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 17
        Me.DmsTextBox18.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "HpiRecord"
        Me.DmsTextBox18.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 10
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox18.Vmc = 1
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Empty
        Me.Label18.Location = New System.Drawing.Point(16, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Mfr"
        '
        'tabFinance
        '
        Me.tabFinance.BackColor = System.Drawing.SystemColors.Control
        Me.tabFinance.Controls.Add(Me.txtFinCount)
        Me.tabFinance.Controls.Add(Me.btnFinNext)
        Me.tabFinance.Controls.Add(Me.btnFinPrev)
        Me.tabFinance.Controls.Add(Me.fin8)
        Me.tabFinance.Controls.Add(Me.Label41)
        Me.tabFinance.Controls.Add(Me.fin7)
        Me.tabFinance.Controls.Add(Me.Label40)
        Me.tabFinance.Controls.Add(Me.fin6)
        Me.tabFinance.Controls.Add(Me.Label39)
        Me.tabFinance.Controls.Add(Me.fin5)
        Me.tabFinance.Controls.Add(Me.Label38)
        Me.tabFinance.Controls.Add(Me.fin4)
        Me.tabFinance.Controls.Add(Me.Label37)
        Me.tabFinance.Controls.Add(Me.fin3)
        Me.tabFinance.Controls.Add(Me.Label36)
        Me.tabFinance.Controls.Add(Me.fin2)
        Me.tabFinance.Controls.Add(Me.Label35)
        Me.tabFinance.Controls.Add(Me.fin1)
        Me.tabFinance.Controls.Add(Me.Label34)
        Me.tabFinance.Location = New System.Drawing.Point(4, 22)
        Me.tabFinance.Name = "tabFinance"
        Me.tabFinance.Size = New System.Drawing.Size(792, 422)
        Me.tabFinance.TabIndex = 2
        Me.tabFinance.Text = "Finance"
        '
        'txtFinCount
        '
        Me.txtFinCount.Location = New System.Drawing.Point(208, 288)
        Me.txtFinCount.Name = "txtFinCount"
        Me.txtFinCount.Size = New System.Drawing.Size(136, 20)
        Me.txtFinCount.TabIndex = 18
        Me.txtFinCount.Text = ""
        Me.txtFinCount.Visible = False
        '
        'btnFinNext
        '
        Me.btnFinNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnFinNext.DefaultButton = False
        Me.btnFinNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinNext.ForeColor = System.Drawing.Color.White
        Me.btnFinNext.Location = New System.Drawing.Point(360, 288)
        Me.btnFinNext.Name = "btnFinNext"
        Me.btnFinNext.TabIndex = 17
        Me.btnFinNext.Text = ">> Next"
        Me.btnFinNext.Visible = False
        '
        'btnFinPrev
        '
        Me.btnFinPrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnFinPrev.DefaultButton = False
        Me.btnFinPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinPrev.ForeColor = System.Drawing.Color.White
        Me.btnFinPrev.Location = New System.Drawing.Point(120, 288)
        Me.btnFinPrev.Name = "btnFinPrev"
        Me.btnFinPrev.TabIndex = 16
        Me.btnFinPrev.Text = "Previous <<"
        Me.btnFinPrev.Visible = False
        '
        'fin8
        '
        Me.fin8.Amc = 3
        Me.fin8.Location = New System.Drawing.Point(120, 240)
        Me.fin8.MultiLine = False
        Me.fin8.MultiLineSeperator = "ü"
        Me.fin8.Name = "fin8"
        Me.fin8.Password = False
        Me.fin8.RecordName = "HpiRecord"
        Me.fin8.Size = New System.Drawing.Size(312, 24)
        Me.fin8.Svmc = 1
        Me.fin8.TabIndex = 15
        Me.fin8.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin8.Vmc = 10
        '
        'Label41
        '
        Me.Label41.ForeColor = System.Drawing.Color.Empty
        Me.Label41.Location = New System.Drawing.Point(16, 240)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Vehicle"
        '
        'fin7
        '
        Me.fin7.Amc = 3
        Me.fin7.Location = New System.Drawing.Point(120, 208)
        Me.fin7.MultiLine = False
        Me.fin7.MultiLineSeperator = "ü"
        Me.fin7.Name = "fin7"
        Me.fin7.Password = False
        Me.fin7.RecordName = "HpiRecord"
        Me.fin7.Size = New System.Drawing.Size(312, 24)
        Me.fin7.Svmc = 1
        Me.fin7.TabIndex = 13
        Me.fin7.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin7.Vmc = 16
        '
        'Label40
        '
        Me.Label40.ForeColor = System.Drawing.Color.Empty
        Me.Label40.Location = New System.Drawing.Point(16, 208)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Telephone"
        '
        'fin6
        '
        Me.fin6.Amc = 3
        Me.fin6.Location = New System.Drawing.Point(120, 176)
        Me.fin6.MultiLine = False
        Me.fin6.MultiLineSeperator = "ü"
        Me.fin6.Name = "fin6"
        Me.fin6.Password = False
        Me.fin6.RecordName = "HpiRecord"
        Me.fin6.Size = New System.Drawing.Size(312, 24)
        Me.fin6.Svmc = 1
        Me.fin6.TabIndex = 11
        Me.fin6.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin6.Vmc = 15
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.Color.Empty
        Me.Label39.Location = New System.Drawing.Point(16, 176)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Finance Co"
        '
        'fin5
        '
        Me.fin5.Amc = 3
        Me.fin5.Location = New System.Drawing.Point(120, 144)
        Me.fin5.MultiLine = False
        Me.fin5.MultiLineSeperator = "ü"
        Me.fin5.Name = "fin5"
        Me.fin5.Password = False
        Me.fin5.RecordName = "HpiRecord"
        Me.fin5.Size = New System.Drawing.Size(312, 24)
        Me.fin5.Svmc = 1
        Me.fin5.TabIndex = 9
        Me.fin5.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin5.Vmc = 7
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.Color.Empty
        Me.Label38.Location = New System.Drawing.Point(16, 144)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "Type"
        '
        'fin4
        '
        Me.fin4.Amc = 3
        Me.fin4.Location = New System.Drawing.Point(120, 112)
        Me.fin4.MultiLine = False
        Me.fin4.MultiLineSeperator = "ü"
        Me.fin4.Name = "fin4"
        Me.fin4.Password = False
        Me.fin4.RecordName = "HpiRecord"
        Me.fin4.Size = New System.Drawing.Size(96, 24)
        Me.fin4.Svmc = 1
        Me.fin4.TabIndex = 7
        Me.fin4.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin4.Vmc = 6
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.Color.Empty
        Me.Label37.Location = New System.Drawing.Point(16, 112)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Term"
        '
        'fin3
        '
        Me.fin3.Amc = 3
        Me.fin3.Location = New System.Drawing.Point(120, 80)
        Me.fin3.MultiLine = False
        Me.fin3.MultiLineSeperator = "ü"
        Me.fin3.Name = "fin3"
        Me.fin3.Password = False
        Me.fin3.RecordName = "HpiRecord"
        Me.fin3.Size = New System.Drawing.Size(312, 24)
        Me.fin3.Svmc = 1
        Me.fin3.TabIndex = 5
        Me.fin3.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin3.Vmc = 9
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.Empty
        Me.Label36.Location = New System.Drawing.Point(16, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Agreement"
        '
        'fin2
        '
        Me.fin2.Amc = 3
        Me.fin2.Location = New System.Drawing.Point(120, 48)
        Me.fin2.MultiLine = False
        Me.fin2.MultiLineSeperator = "ü"
        Me.fin2.Name = "fin2"
        Me.fin2.Password = False
        Me.fin2.RecordName = "HpiRecord"
        Me.fin2.Size = New System.Drawing.Size(312, 24)
        Me.fin2.Svmc = 1
        Me.fin2.TabIndex = 3
        Me.fin2.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin2.Vmc = 3
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.Empty
        Me.Label35.Location = New System.Drawing.Point(16, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "How"
        '
        'fin1
        '
        Me.fin1.Amc = 3
        Me.fin1.Location = New System.Drawing.Point(120, 16)
        Me.fin1.MultiLine = False
        Me.fin1.MultiLineSeperator = "ü"
        Me.fin1.Name = "fin1"
        Me.fin1.Password = False
        Me.fin1.RecordName = "HpiRecord"
        Me.fin1.Size = New System.Drawing.Size(312, 24)
        Me.fin1.Svmc = 1
        Me.fin1.TabIndex = 1
        Me.fin1.Type = DorleVo.DmsTextBox.DataType.String
        Me.fin1.Vmc = 1
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.Empty
        Me.Label34.Location = New System.Drawing.Point(16, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Updated"
        '
        'tabIns
        '
        Me.tabIns.Controls.Add(Me.txtInsCount)
        Me.tabIns.Controls.Add(Me.btnInsNext)
        Me.tabIns.Controls.Add(Me.btnInsPrev)
        Me.tabIns.Controls.Add(Me.Ins4)
        Me.tabIns.Controls.Add(Me.Label46)
        Me.tabIns.Controls.Add(Me.Ins3)
        Me.tabIns.Controls.Add(Me.Label45)
        Me.tabIns.Controls.Add(Me.Ins2)
        Me.tabIns.Controls.Add(Me.Label44)
        Me.tabIns.Controls.Add(Me.Ins1)
        Me.tabIns.Controls.Add(Me.Label43)
        Me.tabIns.Location = New System.Drawing.Point(4, 22)
        Me.tabIns.Name = "tabIns"
        Me.tabIns.Size = New System.Drawing.Size(792, 422)
        Me.tabIns.TabIndex = 4
        Me.tabIns.Text = "Insurance"
        '
        'txtInsCount
        '
        Me.txtInsCount.Location = New System.Drawing.Point(208, 216)
        Me.txtInsCount.Name = "txtInsCount"
        Me.txtInsCount.Size = New System.Drawing.Size(136, 20)
        Me.txtInsCount.TabIndex = 21
        Me.txtInsCount.Text = ""
        Me.txtInsCount.Visible = False
        '
        'btnInsNext
        '
        Me.btnInsNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInsNext.DefaultButton = False
        Me.btnInsNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInsNext.ForeColor = System.Drawing.Color.White
        Me.btnInsNext.Location = New System.Drawing.Point(360, 216)
        Me.btnInsNext.Name = "btnInsNext"
        Me.btnInsNext.TabIndex = 20
        Me.btnInsNext.Text = ">> Next"
        Me.btnInsNext.Visible = False
        '
        'btnInsPrev
        '
        Me.btnInsPrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInsPrev.DefaultButton = False
        Me.btnInsPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInsPrev.ForeColor = System.Drawing.Color.White
        Me.btnInsPrev.Location = New System.Drawing.Point(120, 216)
        Me.btnInsPrev.Name = "btnInsPrev"
        Me.btnInsPrev.TabIndex = 19
        Me.btnInsPrev.Text = "Previous <<"
        Me.btnInsPrev.Visible = False
        '
        'Ins4
        '
        Me.Ins4.Amc = 5
        Me.Ins4.Location = New System.Drawing.Point(120, 160)
        Me.Ins4.MultiLine = False
        Me.Ins4.MultiLineSeperator = "ü"
        Me.Ins4.Name = "Ins4"
        Me.Ins4.Password = False
        Me.Ins4.RecordName = "HpiRecord"
        Me.Ins4.Size = New System.Drawing.Size(312, 24)
        Me.Ins4.Svmc = 1
        Me.Ins4.TabIndex = 9
        Me.Ins4.Type = DorleVo.DmsTextBox.DataType.String
        Me.Ins4.Vmc = 4
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.Color.Empty
        Me.Label46.Location = New System.Drawing.Point(16, 160)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(88, 23)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "Req"
        '
        'Ins3
        '
        Me.Ins3.Amc = 5
        Me.Ins3.Location = New System.Drawing.Point(120, 128)
        Me.Ins3.MultiLine = False
        Me.Ins3.MultiLineSeperator = "ü"
        Me.Ins3.Name = "Ins3"
        Me.Ins3.Password = False
        Me.Ins3.RecordName = "HpiRecord"
        Me.Ins3.Size = New System.Drawing.Size(312, 24)
        Me.Ins3.Svmc = 1
        Me.Ins3.TabIndex = 7
        Me.Ins3.Type = DorleVo.DmsTextBox.DataType.String
        Me.Ins3.Vmc = 3
        '
        'Label45
        '
        Me.Label45.ForeColor = System.Drawing.Color.Empty
        Me.Label45.Location = New System.Drawing.Point(16, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 23)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Vehicle"
        '
        'Ins2
        '
        Me.Ins2.Amc = 5
        Me.Ins2.Location = New System.Drawing.Point(120, 48)
        Me.Ins2.MultiLine = True
        Me.Ins2.MultiLineSeperator = "ü"
        Me.Ins2.Name = "Ins2"
        Me.Ins2.Password = False
        Me.Ins2.RecordName = "HpiRecord"
        Me.Ins2.Size = New System.Drawing.Size(456, 64)
        Me.Ins2.Svmc = 1
        Me.Ins2.TabIndex = 5
        Me.Ins2.Type = DorleVo.DmsTextBox.DataType.String
        Me.Ins2.Vmc = 2
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.Color.Empty
        Me.Label44.Location = New System.Drawing.Point(16, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 23)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Report"
        '
        'Ins1
        '
        Me.Ins1.Amc = 5
        Me.Ins1.Location = New System.Drawing.Point(120, 16)
        Me.Ins1.MultiLine = False
        Me.Ins1.MultiLineSeperator = "ü"
        Me.Ins1.Name = "Ins1"
        Me.Ins1.Password = False
        Me.Ins1.RecordName = "HpiRecord"
        Me.Ins1.Size = New System.Drawing.Size(312, 24)
        Me.Ins1.Svmc = 1
        Me.Ins1.TabIndex = 3
        Me.Ins1.Type = DorleVo.DmsTextBox.DataType.String
        Me.Ins1.Vmc = 1
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.Color.Empty
        Me.Label43.Location = New System.Drawing.Point(16, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "Updated"
        '
        'tabPlateChange
        '
        Me.tabPlateChange.Controls.Add(Me.DmsTextBox42)
        Me.tabPlateChange.Controls.Add(Me.Label42)
        Me.tabPlateChange.Location = New System.Drawing.Point(4, 22)
        Me.tabPlateChange.Name = "tabPlateChange"
        Me.tabPlateChange.Size = New System.Drawing.Size(792, 422)
        Me.tabPlateChange.TabIndex = 3
        Me.tabPlateChange.Text = "Plate Change"
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.Amc = 4
        Me.DmsTextBox42.Location = New System.Drawing.Point(112, 16)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "HpiRecord"
        Me.DmsTextBox42.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 3
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox42.Vmc = 1
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.Color.Empty
        Me.Label42.Location = New System.Drawing.Point(8, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Plate Exchange"
        '
        'tabInspections
        '
        Me.tabInspections.Controls.Add(Me.txtInspectionsCount)
        Me.tabInspections.Controls.Add(Me.btnInspectionsNext)
        Me.tabInspections.Controls.Add(Me.btnInspectionsPrev)
        Me.tabInspections.Controls.Add(Me.Inspections7)
        Me.tabInspections.Controls.Add(Me.Label53)
        Me.tabInspections.Controls.Add(Me.Inspections6)
        Me.tabInspections.Controls.Add(Me.Label52)
        Me.tabInspections.Controls.Add(Me.Inspections5)
        Me.tabInspections.Controls.Add(Me.Label51)
        Me.tabInspections.Controls.Add(Me.Inspections4)
        Me.tabInspections.Controls.Add(Me.Label50)
        Me.tabInspections.Controls.Add(Me.Inspections3)
        Me.tabInspections.Controls.Add(Me.Label49)
        Me.tabInspections.Controls.Add(Me.Inspections2)
        Me.tabInspections.Controls.Add(Me.Label48)
        Me.tabInspections.Controls.Add(Me.Inspections1)
        Me.tabInspections.Controls.Add(Me.Label47)
        Me.tabInspections.Location = New System.Drawing.Point(4, 22)
        Me.tabInspections.Name = "tabInspections"
        Me.tabInspections.Size = New System.Drawing.Size(792, 422)
        Me.tabInspections.TabIndex = 9
        Me.tabInspections.Text = "Inspections"
        '
        'txtInspectionsCount
        '
        Me.txtInspectionsCount.Location = New System.Drawing.Point(208, 312)
        Me.txtInspectionsCount.Name = "txtInspectionsCount"
        Me.txtInspectionsCount.Size = New System.Drawing.Size(136, 20)
        Me.txtInspectionsCount.TabIndex = 24
        Me.txtInspectionsCount.Text = ""
        Me.txtInspectionsCount.Visible = False
        '
        'btnInspectionsNext
        '
        Me.btnInspectionsNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInspectionsNext.DefaultButton = False
        Me.btnInspectionsNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInspectionsNext.ForeColor = System.Drawing.Color.White
        Me.btnInspectionsNext.Location = New System.Drawing.Point(360, 312)
        Me.btnInspectionsNext.Name = "btnInspectionsNext"
        Me.btnInspectionsNext.TabIndex = 23
        Me.btnInspectionsNext.Text = ">> Next"
        Me.btnInspectionsNext.Visible = False
        '
        'btnInspectionsPrev
        '
        Me.btnInspectionsPrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInspectionsPrev.DefaultButton = False
        Me.btnInspectionsPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInspectionsPrev.ForeColor = System.Drawing.Color.White
        Me.btnInspectionsPrev.Location = New System.Drawing.Point(120, 312)
        Me.btnInspectionsPrev.Name = "btnInspectionsPrev"
        Me.btnInspectionsPrev.TabIndex = 22
        Me.btnInspectionsPrev.Text = "Previous <<"
        Me.btnInspectionsPrev.Visible = False
        '
        'Inspections7
        '
        Me.Inspections7.Amc = 5
        Me.Inspections7.Location = New System.Drawing.Point(120, 264)
        Me.Inspections7.MultiLine = False
        Me.Inspections7.MultiLineSeperator = "ü"
        Me.Inspections7.Name = "Inspections7"
        Me.Inspections7.Password = False
        Me.Inspections7.RecordName = "HpiRecord"
        Me.Inspections7.Size = New System.Drawing.Size(144, 24)
        Me.Inspections7.Svmc = 1
        Me.Inspections7.TabIndex = 19
        Me.Inspections7.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections7.Vmc = 16
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.Color.Empty
        Me.Label53.Location = New System.Drawing.Point(16, 264)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 23)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Date"
        '
        'Inspections6
        '
        Me.Inspections6.Amc = 5
        Me.Inspections6.Location = New System.Drawing.Point(120, 232)
        Me.Inspections6.MultiLine = False
        Me.Inspections6.MultiLineSeperator = "ü"
        Me.Inspections6.Name = "Inspections6"
        Me.Inspections6.Password = False
        Me.Inspections6.RecordName = "HpiRecord"
        Me.Inspections6.Size = New System.Drawing.Size(312, 24)
        Me.Inspections6.Svmc = 1
        Me.Inspections6.TabIndex = 17
        Me.Inspections6.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections6.Vmc = 15
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.Color.Empty
        Me.Label52.Location = New System.Drawing.Point(16, 232)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 23)
        Me.Label52.TabIndex = 16
        Me.Label52.Text = "Location"
        '
        'Inspections5
        '
        Me.Inspections5.Amc = 5
        Me.Inspections5.Location = New System.Drawing.Point(120, 200)
        Me.Inspections5.MultiLine = False
        Me.Inspections5.MultiLineSeperator = "ü"
        Me.Inspections5.Name = "Inspections5"
        Me.Inspections5.Password = False
        Me.Inspections5.RecordName = "HpiRecord"
        Me.Inspections5.Size = New System.Drawing.Size(312, 24)
        Me.Inspections5.Svmc = 1
        Me.Inspections5.TabIndex = 15
        Me.Inspections5.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections5.Vmc = 14
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.Empty
        Me.Label51.Location = New System.Drawing.Point(16, 200)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 23)
        Me.Label51.TabIndex = 14
        Me.Label51.Text = "Telephone"
        '
        'Inspections4
        '
        Me.Inspections4.Amc = 5
        Me.Inspections4.Location = New System.Drawing.Point(120, 168)
        Me.Inspections4.MultiLine = False
        Me.Inspections4.MultiLineSeperator = "ü"
        Me.Inspections4.Name = "Inspections4"
        Me.Inspections4.Password = False
        Me.Inspections4.RecordName = "HpiRecord"
        Me.Inspections4.Size = New System.Drawing.Size(312, 24)
        Me.Inspections4.Svmc = 1
        Me.Inspections4.TabIndex = 13
        Me.Inspections4.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections4.Vmc = 13
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.Color.Empty
        Me.Label50.Location = New System.Drawing.Point(16, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 23)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Code"
        '
        'Inspections3
        '
        Me.Inspections3.Amc = 5
        Me.Inspections3.Location = New System.Drawing.Point(120, 136)
        Me.Inspections3.MultiLine = False
        Me.Inspections3.MultiLineSeperator = "ü"
        Me.Inspections3.Name = "Inspections3"
        Me.Inspections3.Password = False
        Me.Inspections3.RecordName = "HpiRecord"
        Me.Inspections3.Size = New System.Drawing.Size(312, 24)
        Me.Inspections3.Svmc = 1
        Me.Inspections3.TabIndex = 11
        Me.Inspections3.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections3.Vmc = 12
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.Color.Empty
        Me.Label49.Location = New System.Drawing.Point(16, 136)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 23)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Request"
        '
        'Inspections2
        '
        Me.Inspections2.Amc = 5
        Me.Inspections2.Location = New System.Drawing.Point(120, 48)
        Me.Inspections2.MultiLine = True
        Me.Inspections2.MultiLineSeperator = "ü"
        Me.Inspections2.Name = "Inspections2"
        Me.Inspections2.Password = False
        Me.Inspections2.RecordName = "HpiRecord"
        Me.Inspections2.Size = New System.Drawing.Size(448, 80)
        Me.Inspections2.Svmc = 1
        Me.Inspections2.TabIndex = 9
        Me.Inspections2.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections2.Vmc = 11
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.Color.Empty
        Me.Label48.Location = New System.Drawing.Point(16, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 23)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Report"
        '
        'Inspections1
        '
        Me.Inspections1.Amc = 5
        Me.Inspections1.Location = New System.Drawing.Point(120, 16)
        Me.Inspections1.MultiLine = False
        Me.Inspections1.MultiLineSeperator = "ü"
        Me.Inspections1.Name = "Inspections1"
        Me.Inspections1.Password = False
        Me.Inspections1.RecordName = "HpiRecord"
        Me.Inspections1.Size = New System.Drawing.Size(312, 24)
        Me.Inspections1.Svmc = 1
        Me.Inspections1.TabIndex = 7
        Me.Inspections1.Type = DorleVo.DmsTextBox.DataType.String
        Me.Inspections1.Vmc = 10
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.Color.Empty
        Me.Label47.Location = New System.Drawing.Point(16, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 23)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Vehicle"
        '
        'tabError
        '
        Me.tabError.Controls.Add(Me.txtErrorCount)
        Me.tabError.Controls.Add(Me.btnErrorNext)
        Me.tabError.Controls.Add(Me.btnErrorPrev)
        Me.tabError.Controls.Add(Me.Error3)
        Me.tabError.Controls.Add(Me.Label56)
        Me.tabError.Controls.Add(Me.Error2)
        Me.tabError.Controls.Add(Me.Label55)
        Me.tabError.Controls.Add(Me.Error1)
        Me.tabError.Controls.Add(Me.Label54)
        Me.tabError.Location = New System.Drawing.Point(4, 22)
        Me.tabError.Name = "tabError"
        Me.tabError.Size = New System.Drawing.Size(792, 422)
        Me.tabError.TabIndex = 5
        Me.tabError.Text = "Errors"
        '
        'txtErrorCount
        '
        Me.txtErrorCount.Location = New System.Drawing.Point(208, 216)
        Me.txtErrorCount.Name = "txtErrorCount"
        Me.txtErrorCount.Size = New System.Drawing.Size(136, 20)
        Me.txtErrorCount.TabIndex = 28
        Me.txtErrorCount.Text = ""
        Me.txtErrorCount.Visible = False
        '
        'btnErrorNext
        '
        Me.btnErrorNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnErrorNext.DefaultButton = False
        Me.btnErrorNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnErrorNext.ForeColor = System.Drawing.Color.White
        Me.btnErrorNext.Location = New System.Drawing.Point(360, 216)
        Me.btnErrorNext.Name = "btnErrorNext"
        Me.btnErrorNext.TabIndex = 27
        Me.btnErrorNext.Text = ">> Next"
        Me.btnErrorNext.Visible = False
        '
        'btnErrorPrev
        '
        Me.btnErrorPrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnErrorPrev.DefaultButton = False
        Me.btnErrorPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnErrorPrev.ForeColor = System.Drawing.Color.White
        Me.btnErrorPrev.Location = New System.Drawing.Point(120, 216)
        Me.btnErrorPrev.Name = "btnErrorPrev"
        Me.btnErrorPrev.TabIndex = 26
        Me.btnErrorPrev.Text = "Previous <<"
        Me.btnErrorPrev.Visible = False
        '
        'Error3
        '
        Me.Error3.Amc = 6
        Me.Error3.Location = New System.Drawing.Point(120, 152)
        Me.Error3.MultiLine = False
        Me.Error3.MultiLineSeperator = "ü"
        Me.Error3.Name = "Error3"
        Me.Error3.Password = False
        Me.Error3.RecordName = "HpiRecord"
        Me.Error3.Size = New System.Drawing.Size(224, 24)
        Me.Error3.Svmc = 1
        Me.Error3.TabIndex = 25
        Me.Error3.Type = DorleVo.DmsTextBox.DataType.String
        Me.Error3.Vmc = 2
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.Color.Empty
        Me.Label56.Location = New System.Drawing.Point(16, 152)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 23)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "Code"
        '
        'Error2
        '
        Me.Error2.Amc = 6
        Me.Error2.Location = New System.Drawing.Point(120, 48)
        Me.Error2.MultiLine = True
        Me.Error2.MultiLineSeperator = "ü"
        Me.Error2.Name = "Error2"
        Me.Error2.Password = False
        Me.Error2.RecordName = "HpiRecord"
        Me.Error2.Size = New System.Drawing.Size(360, 88)
        Me.Error2.Svmc = 1
        Me.Error2.TabIndex = 23
        Me.Error2.Type = DorleVo.DmsTextBox.DataType.String
        Me.Error2.Vmc = 3
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.Color.Empty
        Me.Label55.Location = New System.Drawing.Point(16, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(88, 23)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "Report"
        '
        'Error1
        '
        Me.Error1.Amc = 6
        Me.Error1.Location = New System.Drawing.Point(120, 16)
        Me.Error1.MultiLine = False
        Me.Error1.MultiLineSeperator = "ü"
        Me.Error1.Name = "Error1"
        Me.Error1.Password = False
        Me.Error1.RecordName = "HpiRecord"
        Me.Error1.Size = New System.Drawing.Size(224, 24)
        Me.Error1.Svmc = 1
        Me.Error1.TabIndex = 21
        Me.Error1.Type = DorleVo.DmsTextBox.DataType.String
        Me.Error1.Vmc = 1
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.Color.Empty
        Me.Label54.Location = New System.Drawing.Point(16, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 23)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "Update"
        '
        'tabPlate
        '
        Me.tabPlate.Controls.Add(Me.txtPlateCount)
        Me.tabPlate.Controls.Add(Me.btnPlateNext)
        Me.tabPlate.Controls.Add(Me.btnPlatePrev)
        Me.tabPlate.Controls.Add(Me.Plate3)
        Me.tabPlate.Controls.Add(Me.Label59)
        Me.tabPlate.Controls.Add(Me.Plate2)
        Me.tabPlate.Controls.Add(Me.Label58)
        Me.tabPlate.Controls.Add(Me.Plate1)
        Me.tabPlate.Controls.Add(Me.Label57)
        Me.tabPlate.Location = New System.Drawing.Point(4, 22)
        Me.tabPlate.Name = "tabPlate"
        Me.tabPlate.Size = New System.Drawing.Size(792, 422)
        Me.tabPlate.TabIndex = 6
        Me.tabPlate.Text = "Plate"
        '
        'txtPlateCount
        '
        Me.txtPlateCount.Enabled = False
        Me.txtPlateCount.Location = New System.Drawing.Point(208, 128)
        Me.txtPlateCount.Name = "txtPlateCount"
        Me.txtPlateCount.Size = New System.Drawing.Size(136, 20)
        Me.txtPlateCount.TabIndex = 31
        Me.txtPlateCount.Text = ""
        Me.txtPlateCount.Visible = False
        '
        'btnPlateNext
        '
        Me.btnPlateNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnPlateNext.DefaultButton = False
        Me.btnPlateNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlateNext.ForeColor = System.Drawing.Color.White
        Me.btnPlateNext.Location = New System.Drawing.Point(360, 128)
        Me.btnPlateNext.Name = "btnPlateNext"
        Me.btnPlateNext.TabIndex = 30
        Me.btnPlateNext.Text = ">> Next"
        Me.btnPlateNext.Visible = False
        '
        'btnPlatePrev
        '
        Me.btnPlatePrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnPlatePrev.DefaultButton = False
        Me.btnPlatePrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlatePrev.ForeColor = System.Drawing.Color.White
        Me.btnPlatePrev.Location = New System.Drawing.Point(120, 128)
        Me.btnPlatePrev.Name = "btnPlatePrev"
        Me.btnPlatePrev.TabIndex = 29
        Me.btnPlatePrev.Text = "Previous <<"
        Me.btnPlatePrev.Visible = False
        '
        'Plate3
        '
        Me.Plate3.Amc = 8
        Me.Plate3.Enabled = False
        Me.Plate3.Location = New System.Drawing.Point(120, 80)
        Me.Plate3.MultiLine = False
        Me.Plate3.MultiLineSeperator = "ü"
        Me.Plate3.Name = "Plate3"
        Me.Plate3.Password = False
        Me.Plate3.RecordName = "HpiRecord"
        Me.Plate3.Size = New System.Drawing.Size(224, 24)
        Me.Plate3.Svmc = 3
        Me.Plate3.TabIndex = 27
        Me.Plate3.Type = DorleVo.DmsTextBox.DataType.String
        Me.Plate3.Vmc = 1
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.Color.Empty
        Me.Label59.Location = New System.Drawing.Point(16, 80)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 23)
        Me.Label59.TabIndex = 26
        Me.Label59.Text = "Reg No"
        '
        'Plate2
        '
        Me.Plate2.Amc = 8
        Me.Plate2.Enabled = False
        Me.Plate2.Location = New System.Drawing.Point(120, 48)
        Me.Plate2.MultiLine = False
        Me.Plate2.MultiLineSeperator = "ü"
        Me.Plate2.Name = "Plate2"
        Me.Plate2.Password = False
        Me.Plate2.RecordName = "HpiRecord"
        Me.Plate2.Size = New System.Drawing.Size(224, 24)
        Me.Plate2.Svmc = 2
        Me.Plate2.TabIndex = 25
        Me.Plate2.Type = DorleVo.DmsTextBox.DataType.String
        Me.Plate2.Vmc = 1
        '
        'Label58
        '
        Me.Label58.ForeColor = System.Drawing.Color.Empty
        Me.Label58.Location = New System.Drawing.Point(16, 48)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 23)
        Me.Label58.TabIndex = 24
        Me.Label58.Text = "Date"
        '
        'Plate1
        '
        Me.Plate1.Amc = 8
        Me.Plate1.Enabled = False
        Me.Plate1.Location = New System.Drawing.Point(120, 16)
        Me.Plate1.MultiLine = False
        Me.Plate1.MultiLineSeperator = "ü"
        Me.Plate1.Name = "Plate1"
        Me.Plate1.Password = False
        Me.Plate1.RecordName = "HpiRecord"
        Me.Plate1.Size = New System.Drawing.Size(224, 24)
        Me.Plate1.Svmc = 1
        Me.Plate1.TabIndex = 23
        Me.Plate1.Type = DorleVo.DmsTextBox.DataType.String
        Me.Plate1.Vmc = 1
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.Empty
        Me.Label57.Location = New System.Drawing.Point(16, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(88, 23)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "Current"
        '
        'tabStolen
        '
        Me.tabStolen.Controls.Add(Me.txtStolenCount)
        Me.tabStolen.Controls.Add(Me.btnStolenNext)
        Me.tabStolen.Controls.Add(Me.btnStolenPrev)
        Me.tabStolen.Controls.Add(Me.Stolen5)
        Me.tabStolen.Controls.Add(Me.Label64)
        Me.tabStolen.Controls.Add(Me.Stolen4)
        Me.tabStolen.Controls.Add(Me.Label63)
        Me.tabStolen.Controls.Add(Me.Stolen3)
        Me.tabStolen.Controls.Add(Me.Label62)
        Me.tabStolen.Controls.Add(Me.Stolen2)
        Me.tabStolen.Controls.Add(Me.Label61)
        Me.tabStolen.Controls.Add(Me.Stolen1)
        Me.tabStolen.Controls.Add(Me.Label60)
        Me.tabStolen.Location = New System.Drawing.Point(4, 22)
        Me.tabStolen.Name = "tabStolen"
        Me.tabStolen.Size = New System.Drawing.Size(792, 422)
        Me.tabStolen.TabIndex = 10
        Me.tabStolen.Text = "Stolen"
        '
        'txtStolenCount
        '
        Me.txtStolenCount.Location = New System.Drawing.Point(208, 192)
        Me.txtStolenCount.Name = "txtStolenCount"
        Me.txtStolenCount.Size = New System.Drawing.Size(136, 20)
        Me.txtStolenCount.TabIndex = 34
        Me.txtStolenCount.Text = ""
        Me.txtStolenCount.Visible = False
        '
        'btnStolenNext
        '
        Me.btnStolenNext.BackColor = System.Drawing.Color.MediumBlue
        Me.btnStolenNext.DefaultButton = False
        Me.btnStolenNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStolenNext.ForeColor = System.Drawing.Color.White
        Me.btnStolenNext.Location = New System.Drawing.Point(360, 192)
        Me.btnStolenNext.Name = "btnStolenNext"
        Me.btnStolenNext.TabIndex = 33
        Me.btnStolenNext.Text = ">> Next"
        Me.btnStolenNext.Visible = False
        '
        'btnStolenPrev
        '
        Me.btnStolenPrev.BackColor = System.Drawing.Color.MediumBlue
        Me.btnStolenPrev.DefaultButton = False
        Me.btnStolenPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStolenPrev.ForeColor = System.Drawing.Color.White
        Me.btnStolenPrev.Location = New System.Drawing.Point(120, 192)
        Me.btnStolenPrev.Name = "btnStolenPrev"
        Me.btnStolenPrev.TabIndex = 32
        Me.btnStolenPrev.Text = "Previous <<"
        Me.btnStolenPrev.Visible = False
        '
        'Stolen5
        '
        Me.Stolen5.Amc = 9
        Me.Stolen5.Location = New System.Drawing.Point(120, 144)
        Me.Stolen5.MultiLine = False
        Me.Stolen5.MultiLineSeperator = "ü"
        Me.Stolen5.Name = "Stolen5"
        Me.Stolen5.Password = False
        Me.Stolen5.RecordName = "HpiRecord"
        Me.Stolen5.Size = New System.Drawing.Size(224, 24)
        Me.Stolen5.Svmc = 1
        Me.Stolen5.TabIndex = 31
        Me.Stolen5.Type = DorleVo.DmsTextBox.DataType.String
        Me.Stolen5.Vmc = 5
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.Color.Empty
        Me.Label64.Location = New System.Drawing.Point(16, 144)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(88, 23)
        Me.Label64.TabIndex = 30
        Me.Label64.Text = "How"
        '
        'Stolen4
        '
        Me.Stolen4.Amc = 9
        Me.Stolen4.Location = New System.Drawing.Point(120, 112)
        Me.Stolen4.MultiLine = False
        Me.Stolen4.MultiLineSeperator = "ü"
        Me.Stolen4.Name = "Stolen4"
        Me.Stolen4.Password = False
        Me.Stolen4.RecordName = "HpiRecord"
        Me.Stolen4.Size = New System.Drawing.Size(224, 24)
        Me.Stolen4.Svmc = 1
        Me.Stolen4.TabIndex = 29
        Me.Stolen4.Type = DorleVo.DmsTextBox.DataType.String
        Me.Stolen4.Vmc = 4
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.Color.Empty
        Me.Label63.Location = New System.Drawing.Point(16, 112)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(88, 23)
        Me.Label63.TabIndex = 28
        Me.Label63.Text = "Vehicle"
        '
        'Stolen3
        '
        Me.Stolen3.Amc = 9
        Me.Stolen3.Location = New System.Drawing.Point(120, 80)
        Me.Stolen3.MultiLine = False
        Me.Stolen3.MultiLineSeperator = "ü"
        Me.Stolen3.Name = "Stolen3"
        Me.Stolen3.Password = False
        Me.Stolen3.RecordName = "HpiRecord"
        Me.Stolen3.Size = New System.Drawing.Size(224, 24)
        Me.Stolen3.Svmc = 1
        Me.Stolen3.TabIndex = 27
        Me.Stolen3.Type = DorleVo.DmsTextBox.DataType.String
        Me.Stolen3.Vmc = 3
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.Color.Empty
        Me.Label62.Location = New System.Drawing.Point(16, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 23)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = "Force"
        '
        'Stolen2
        '
        Me.Stolen2.Amc = 9
        Me.Stolen2.Location = New System.Drawing.Point(120, 48)
        Me.Stolen2.MultiLine = False
        Me.Stolen2.MultiLineSeperator = "ü"
        Me.Stolen2.Name = "Stolen2"
        Me.Stolen2.Password = False
        Me.Stolen2.RecordName = "HpiRecord"
        Me.Stolen2.Size = New System.Drawing.Size(224, 24)
        Me.Stolen2.Svmc = 1
        Me.Stolen2.TabIndex = 25
        Me.Stolen2.Type = DorleVo.DmsTextBox.DataType.String
        Me.Stolen2.Vmc = 2
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.Empty
        Me.Label61.Location = New System.Drawing.Point(16, 48)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(88, 23)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "Tel"
        '
        'Stolen1
        '
        Me.Stolen1.Amc = 9
        Me.Stolen1.Location = New System.Drawing.Point(120, 16)
        Me.Stolen1.MultiLine = False
        Me.Stolen1.MultiLineSeperator = "ü"
        Me.Stolen1.Name = "Stolen1"
        Me.Stolen1.Password = False
        Me.Stolen1.RecordName = "HpiRecord"
        Me.Stolen1.Size = New System.Drawing.Size(224, 24)
        Me.Stolen1.Svmc = 1
        Me.Stolen1.TabIndex = 23
        Me.Stolen1.Type = DorleVo.DmsTextBox.DataType.String
        Me.Stolen1.Vmc = 1
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.Empty
        Me.Label60.Location = New System.Drawing.Point(16, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 23)
        Me.Label60.TabIndex = 22
        Me.Label60.Text = "Date"
        '
        'tabMileage
        '
        Me.tabMileage.Controls.Add(Me.Label67)
        Me.tabMileage.Controls.Add(Me.DmsTextBox66)
        Me.tabMileage.Controls.Add(Me.Label66)
        Me.tabMileage.Controls.Add(Me.DmsTextBox65)
        Me.tabMileage.Controls.Add(Me.Label65)
        Me.tabMileage.Location = New System.Drawing.Point(4, 22)
        Me.tabMileage.Name = "tabMileage"
        Me.tabMileage.Size = New System.Drawing.Size(792, 422)
        Me.tabMileage.TabIndex = 7
        Me.tabMileage.Text = "Mileage"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Firebrick
        Me.Label67.Location = New System.Drawing.Point(120, 144)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(408, 23)
        Me.Label67.TabIndex = 26
        Me.Label67.Text = "an NMC Check is not intended to provide a legal defense"
        '
        'DmsTextBox66
        '
        Me.DmsTextBox66.Amc = 10
        Me.DmsTextBox66.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox66.MultiLine = True
        Me.DmsTextBox66.MultiLineSeperator = "ü"
        Me.DmsTextBox66.Name = "DmsTextBox66"
        Me.DmsTextBox66.Password = False
        Me.DmsTextBox66.RecordName = "HpiRecord"
        Me.DmsTextBox66.Size = New System.Drawing.Size(376, 64)
        Me.DmsTextBox66.Svmc = 1
        Me.DmsTextBox66.TabIndex = 25
        Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox66.Vmc = 14
        '
        'Label66
        '
        Me.Label66.ForeColor = System.Drawing.Color.Empty
        Me.Label66.Location = New System.Drawing.Point(16, 48)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 23)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "Report"
        '
        'DmsTextBox65
        '
        Me.DmsTextBox65.Amc = 10
        Me.DmsTextBox65.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox65.MultiLine = False
        Me.DmsTextBox65.MultiLineSeperator = "ü"
        Me.DmsTextBox65.Name = "DmsTextBox65"
        Me.DmsTextBox65.Password = False
        Me.DmsTextBox65.RecordName = "HpiRecord"
        Me.DmsTextBox65.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox65.Svmc = 1
        Me.DmsTextBox65.TabIndex = 23
        Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox65.Vmc = 10
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.Color.Empty
        Me.Label65.Location = New System.Drawing.Point(16, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 23)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Verified?"
        '
        'tabCap
        '
        Me.tabCap.Controls.Add(Me.DmsTextBox76)
        Me.tabCap.Controls.Add(Me.Label77)
        Me.tabCap.Controls.Add(Me.DmsTextBox75)
        Me.tabCap.Controls.Add(Me.Label76)
        Me.tabCap.Controls.Add(Me.DmsTextBox74)
        Me.tabCap.Controls.Add(Me.Label75)
        Me.tabCap.Controls.Add(Me.DmsTextBox73)
        Me.tabCap.Controls.Add(Me.Label74)
        Me.tabCap.Controls.Add(Me.DmsTextBox72)
        Me.tabCap.Controls.Add(Me.Label73)
        Me.tabCap.Controls.Add(Me.DmsTextBox71)
        Me.tabCap.Controls.Add(Me.Label72)
        Me.tabCap.Controls.Add(Me.DmsTextBox70)
        Me.tabCap.Controls.Add(Me.Label71)
        Me.tabCap.Controls.Add(Me.DmsTextBox69)
        Me.tabCap.Controls.Add(Me.Label70)
        Me.tabCap.Controls.Add(Me.DmsTextBox68)
        Me.tabCap.Controls.Add(Me.Label69)
        Me.tabCap.Controls.Add(Me.DmsTextBox67)
        Me.tabCap.Controls.Add(Me.Label68)
        Me.tabCap.Location = New System.Drawing.Point(4, 22)
        Me.tabCap.Name = "tabCap"
        Me.tabCap.Size = New System.Drawing.Size(792, 422)
        Me.tabCap.TabIndex = 8
        Me.tabCap.Text = "Cap Valuation"
        '
        'DmsTextBox76
        '
        Me.DmsTextBox76.Amc = 11
        Me.DmsTextBox76.Location = New System.Drawing.Point(120, 304)
        Me.DmsTextBox76.MultiLine = False
        Me.DmsTextBox76.MultiLineSeperator = "ü"
        Me.DmsTextBox76.Name = "DmsTextBox76"
        Me.DmsTextBox76.Password = False
        Me.DmsTextBox76.RecordName = "HpiRecord"
        Me.DmsTextBox76.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox76.Svmc = 1
        Me.DmsTextBox76.TabIndex = 43
        Me.DmsTextBox76.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox76.Vmc = 12
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.Empty
        Me.Label77.Location = New System.Drawing.Point(16, 304)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(88, 23)
        Me.Label77.TabIndex = 42
        Me.Label77.Text = "Code"
        '
        'DmsTextBox75
        '
        Me.DmsTextBox75.Amc = 11
        Me.DmsTextBox75.Location = New System.Drawing.Point(120, 272)
        Me.DmsTextBox75.MultiLine = False
        Me.DmsTextBox75.MultiLineSeperator = "ü"
        Me.DmsTextBox75.Name = "DmsTextBox75"
        Me.DmsTextBox75.Password = False
        Me.DmsTextBox75.RecordName = "HpiRecord"
        Me.DmsTextBox75.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox75.Svmc = 1
        Me.DmsTextBox75.TabIndex = 41
        Me.DmsTextBox75.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox75.Vmc = 6
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.Empty
        Me.Label76.Location = New System.Drawing.Point(16, 272)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(88, 23)
        Me.Label76.TabIndex = 40
        Me.Label76.Text = "Warn"
        '
        'DmsTextBox74
        '
        Me.DmsTextBox74.Amc = 11
        Me.DmsTextBox74.Location = New System.Drawing.Point(120, 240)
        Me.DmsTextBox74.MultiLine = False
        Me.DmsTextBox74.MultiLineSeperator = "ü"
        Me.DmsTextBox74.Name = "DmsTextBox74"
        Me.DmsTextBox74.Password = False
        Me.DmsTextBox74.RecordName = "HpiRecord"
        Me.DmsTextBox74.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox74.Svmc = 1
        Me.DmsTextBox74.TabIndex = 39
        Me.DmsTextBox74.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox74.Vmc = 2
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.Empty
        Me.Label75.Location = New System.Drawing.Point(16, 240)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(88, 23)
        Me.Label75.TabIndex = 38
        Me.Label75.Text = "Match"
        '
        'DmsTextBox73
        '
        Me.DmsTextBox73.Amc = 11
        Me.DmsTextBox73.Location = New System.Drawing.Point(120, 208)
        Me.DmsTextBox73.MultiLine = False
        Me.DmsTextBox73.MultiLineSeperator = "ü"
        Me.DmsTextBox73.Name = "DmsTextBox73"
        Me.DmsTextBox73.Password = False
        Me.DmsTextBox73.RecordName = "HpiRecord"
        Me.DmsTextBox73.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox73.Svmc = 1
        Me.DmsTextBox73.TabIndex = 37
        Me.DmsTextBox73.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox73.Vmc = 8
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Empty
        Me.Label74.Location = New System.Drawing.Point(16, 208)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 23)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "Retail"
        '
        'DmsTextBox72
        '
        Me.DmsTextBox72.Amc = 11
        Me.DmsTextBox72.Location = New System.Drawing.Point(120, 176)
        Me.DmsTextBox72.MultiLine = False
        Me.DmsTextBox72.MultiLineSeperator = "ü"
        Me.DmsTextBox72.Name = "DmsTextBox72"
        Me.DmsTextBox72.Password = False
        Me.DmsTextBox72.RecordName = "HpiRecord"
        Me.DmsTextBox72.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox72.Svmc = 1
        Me.DmsTextBox72.TabIndex = 35
        Me.DmsTextBox72.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox72.Vmc = 5
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.Empty
        Me.Label73.Location = New System.Drawing.Point(16, 176)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 23)
        Me.Label73.TabIndex = 34
        Me.Label73.Text = "Mileage (,000's)"
        '
        'DmsTextBox71
        '
        Me.DmsTextBox71.Amc = 11
        Me.DmsTextBox71.Location = New System.Drawing.Point(120, 144)
        Me.DmsTextBox71.MultiLine = False
        Me.DmsTextBox71.MultiLineSeperator = "ü"
        Me.DmsTextBox71.Name = "DmsTextBox71"
        Me.DmsTextBox71.Password = False
        Me.DmsTextBox71.RecordName = "HpiRecord"
        Me.DmsTextBox71.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox71.Svmc = 1
        Me.DmsTextBox71.TabIndex = 33
        Me.DmsTextBox71.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox71.Vmc = 7
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.Color.Empty
        Me.Label72.Location = New System.Drawing.Point(16, 144)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(88, 23)
        Me.Label72.TabIndex = 32
        Me.Label72.Text = "Condition"
        '
        'DmsTextBox70
        '
        Me.DmsTextBox70.Amc = 11
        Me.DmsTextBox70.Location = New System.Drawing.Point(120, 112)
        Me.DmsTextBox70.MultiLine = False
        Me.DmsTextBox70.MultiLineSeperator = "ü"
        Me.DmsTextBox70.Name = "DmsTextBox70"
        Me.DmsTextBox70.Password = False
        Me.DmsTextBox70.RecordName = "HpiRecord"
        Me.DmsTextBox70.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox70.Svmc = 1
        Me.DmsTextBox70.TabIndex = 31
        Me.DmsTextBox70.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox70.Vmc = 3
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.Color.Empty
        Me.Label71.Location = New System.Drawing.Point(16, 112)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(88, 23)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "Value"
        '
        'DmsTextBox69
        '
        Me.DmsTextBox69.Amc = 11
        Me.DmsTextBox69.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox69.MultiLine = False
        Me.DmsTextBox69.MultiLineSeperator = "ü"
        Me.DmsTextBox69.Name = "DmsTextBox69"
        Me.DmsTextBox69.Password = False
        Me.DmsTextBox69.RecordName = "HpiRecord"
        Me.DmsTextBox69.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox69.Svmc = 1
        Me.DmsTextBox69.TabIndex = 29
        Me.DmsTextBox69.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox69.Vmc = 9
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.Empty
        Me.Label70.Location = New System.Drawing.Point(16, 80)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 23)
        Me.Label70.TabIndex = 28
        Me.Label70.Text = "Derivative"
        '
        'DmsTextBox68
        '
        Me.DmsTextBox68.Amc = 11
        Me.DmsTextBox68.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox68.MultiLine = False
        Me.DmsTextBox68.MultiLineSeperator = "ü"
        Me.DmsTextBox68.Name = "DmsTextBox68"
        Me.DmsTextBox68.Password = False
        Me.DmsTextBox68.RecordName = "HpiRecord"
        Me.DmsTextBox68.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox68.Svmc = 1
        Me.DmsTextBox68.TabIndex = 27
        Me.DmsTextBox68.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox68.Vmc = 10
        '
        'Label69
        '
        Me.Label69.ForeColor = System.Drawing.Color.Empty
        Me.Label69.Location = New System.Drawing.Point(16, 48)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(88, 23)
        Me.Label69.TabIndex = 26
        Me.Label69.Text = "Model"
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.Amc = 11
        Me.DmsTextBox67.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.RecordName = "HpiRecord"
        Me.DmsTextBox67.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox67.Svmc = 1
        Me.DmsTextBox67.TabIndex = 25
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox67.Vmc = 11
        '
        'Label68
        '
        Me.Label68.ForeColor = System.Drawing.Color.Empty
        Me.Label68.Location = New System.Drawing.Point(16, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(88, 23)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "Make"
        '
        'tabPrevPlateFin
        '
        Me.tabPrevPlateFin.Controls.Add(Me.TextBox1)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsButton1)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsButton2)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox39)
        Me.tabPrevPlateFin.Controls.Add(Me.Label83)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox40)
        Me.tabPrevPlateFin.Controls.Add(Me.Label84)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox41)
        Me.tabPrevPlateFin.Controls.Add(Me.Label85)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox43)
        Me.tabPrevPlateFin.Controls.Add(Me.Label86)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox44)
        Me.tabPrevPlateFin.Controls.Add(Me.Label87)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox45)
        Me.tabPrevPlateFin.Controls.Add(Me.Label88)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox46)
        Me.tabPrevPlateFin.Controls.Add(Me.Label89)
        Me.tabPrevPlateFin.Controls.Add(Me.DmsTextBox47)
        Me.tabPrevPlateFin.Controls.Add(Me.Label90)
        Me.tabPrevPlateFin.Location = New System.Drawing.Point(4, 22)
        Me.tabPrevPlateFin.Name = "tabPrevPlateFin"
        Me.tabPrevPlateFin.Size = New System.Drawing.Size(792, 422)
        Me.tabPrevPlateFin.TabIndex = 11
        Me.tabPrevPlateFin.Text = "Finance on Prev VRM"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(208, 280)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(136, 20)
        Me.TextBox1.TabIndex = 37
        Me.TextBox1.Text = ""
        Me.TextBox1.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(360, 280)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.TabIndex = 36
        Me.DmsButton1.Text = ">> Next"
        Me.DmsButton1.Visible = False
        '
        'DmsButton2
        '
        Me.DmsButton2.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Location = New System.Drawing.Point(120, 280)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.TabIndex = 35
        Me.DmsButton2.Text = "Previous <<"
        Me.DmsButton2.Visible = False
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.Amc = 8
        Me.DmsTextBox39.Location = New System.Drawing.Point(120, 232)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.RecordName = "HpiRecord"
        Me.DmsTextBox39.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox39.Svmc = 18
        Me.DmsTextBox39.TabIndex = 34
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox39.Vmc = 1
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.Color.Empty
        Me.Label83.Location = New System.Drawing.Point(16, 232)
        Me.Label83.Name = "Label83"
        Me.Label83.TabIndex = 33
        Me.Label83.Text = "Vehicle"
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.Amc = 8
        Me.DmsTextBox40.Location = New System.Drawing.Point(120, 200)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.RecordName = "HpiRecord"
        Me.DmsTextBox40.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox40.Svmc = 23
        Me.DmsTextBox40.TabIndex = 32
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox40.Vmc = 1
        '
        'Label84
        '
        Me.Label84.ForeColor = System.Drawing.Color.Empty
        Me.Label84.Location = New System.Drawing.Point(16, 200)
        Me.Label84.Name = "Label84"
        Me.Label84.TabIndex = 31
        Me.Label84.Text = "Telephone"
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.Amc = 8
        Me.DmsTextBox41.Location = New System.Drawing.Point(120, 168)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.RecordName = "HpiRecord"
        Me.DmsTextBox41.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox41.Svmc = 25
        Me.DmsTextBox41.TabIndex = 30
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox41.Vmc = 1
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.Empty
        Me.Label85.Location = New System.Drawing.Point(16, 168)
        Me.Label85.Name = "Label85"
        Me.Label85.TabIndex = 29
        Me.Label85.Text = "Finance Co"
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.Amc = 8
        Me.DmsTextBox43.Location = New System.Drawing.Point(120, 136)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.RecordName = "HpiRecord"
        Me.DmsTextBox43.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox43.Svmc = 24
        Me.DmsTextBox43.TabIndex = 28
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox43.Vmc = 1
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.Color.Empty
        Me.Label86.Location = New System.Drawing.Point(16, 136)
        Me.Label86.Name = "Label86"
        Me.Label86.TabIndex = 27
        Me.Label86.Text = "Type"
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.Amc = 8
        Me.DmsTextBox44.Location = New System.Drawing.Point(120, 104)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "HpiRecord"
        Me.DmsTextBox44.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox44.Svmc = 20
        Me.DmsTextBox44.TabIndex = 26
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox44.Vmc = 1
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.Empty
        Me.Label87.Location = New System.Drawing.Point(16, 104)
        Me.Label87.Name = "Label87"
        Me.Label87.TabIndex = 25
        Me.Label87.Text = "Term"
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.Amc = 8
        Me.DmsTextBox45.Location = New System.Drawing.Point(120, 72)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "HpiRecord"
        Me.DmsTextBox45.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox45.Svmc = 21
        Me.DmsTextBox45.TabIndex = 24
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox45.Vmc = 1
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.Empty
        Me.Label88.Location = New System.Drawing.Point(16, 72)
        Me.Label88.Name = "Label88"
        Me.Label88.TabIndex = 23
        Me.Label88.Text = "Agreement"
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.Amc = 8
        Me.DmsTextBox46.Location = New System.Drawing.Point(120, 40)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.RecordName = "HpiRecord"
        Me.DmsTextBox46.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox46.Svmc = 22
        Me.DmsTextBox46.TabIndex = 22
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox46.Vmc = 1
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.Color.Empty
        Me.Label89.Location = New System.Drawing.Point(16, 40)
        Me.Label89.Name = "Label89"
        Me.Label89.TabIndex = 21
        Me.Label89.Text = "Former VRM"
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.Amc = 8
        Me.DmsTextBox47.Location = New System.Drawing.Point(120, 8)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.RecordName = "HpiRecord"
        Me.DmsTextBox47.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox47.Svmc = 19
        Me.DmsTextBox47.TabIndex = 20
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox47.Vmc = 1
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.Color.Empty
        Me.Label90.Location = New System.Drawing.Point(16, 8)
        Me.Label90.Name = "Label90"
        Me.Label90.TabIndex = 19
        Me.Label90.Text = "Updated"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnOk)
        Me.Panel1.Controls.Add(Me.DmsTextBox3)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 120)
        Me.Panel1.TabIndex = 2
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnOk.DefaultButton = False
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.Location = New System.Drawing.Point(632, 32)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.TabIndex = 9
        Me.btnOk.Text = "&Ok"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 1
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "HpiRecord"
        Me.DmsTextBox3.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 4
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "HpiRecord"
        Me.DmsTextBox2.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 3
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "HpiRecord"
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 6
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 1
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Model"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Make"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Registration No"
        '
        'frmHpiDisplay
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmHpiDisplay"
        Me.Text = "HPI Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabVehicle.ResumeLayout(False)
        Me.tabRegData.ResumeLayout(False)
        Me.tabFinance.ResumeLayout(False)
        Me.tabIns.ResumeLayout(False)
        Me.tabPlateChange.ResumeLayout(False)
        Me.tabInspections.ResumeLayout(False)
        Me.tabError.ResumeLayout(False)
        Me.tabPlate.ResumeLayout(False)
        Me.tabStolen.ResumeLayout(False)
        Me.tabMileage.ResumeLayout(False)
        Me.tabCap.ResumeLayout(False)
        Me.tabPrevPlateFin.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
