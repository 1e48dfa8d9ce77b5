<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffSalesAdminProfile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffSalesAdminProfile))
        Dim DmsDataLabel2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnLoad = New DorleVo.DmsButton()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 533)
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(13, 22)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Profile Name"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Profile"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(104, 22)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "VEHICLE.OPTION.PROFILES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'btnLoad
        '
        Me.btnLoad.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.Appearance.Options.UseFont = True
        Me.btnLoad.DefaultButton = False
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Location = New System.Drawing.Point(567, 22)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 4
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Enabled = False
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 73)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(776, 393)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DmsReport1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(770, 365)
        Me.XtraTabPage1.Text = "Admin Screen Pages"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        DmsDataLabel2.NoEvents = False
        DmsDataLabel2.OperatingSilent = False
        DmsDataLabel2.SessionId = ""
        Me.DmsReport1.DmsDataControl = DmsDataLabel2
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.smYtext
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(9, 13)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(758, 349)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox27)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox14)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox13)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox15)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox16)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox17)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox18)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox19)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox20)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox21)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox22)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox23)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox24)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox25)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox26)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox12)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox11)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox10)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox9)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox8)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox7)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox6)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox5)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox4)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox3)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox2)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(770, 365)
        Me.XtraTabPage2.Text = "Admin Screen Functions"
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 3
        Me.DmsCheckBox27.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.enabled = True
        Me.DmsCheckBox27.FlatStyle = Nothing
        Me.DmsCheckBox27.Location = New System.Drawing.Point(532, 17)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox27.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox27.Properties.Caption = "Invoice only once fully paid ?"
        Me.DmsCheckBox27.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.RecordName = "Options"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox27.Svmc = 0
        Me.DmsCheckBox27.TabIndex = 40
        Me.DmsCheckBox27.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox27.TextImageRelation = Nothing
        Me.DmsCheckBox27.UseVisualStyleBackColor = False
        Me.DmsCheckBox27.Vmc = 27
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 3
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = Nothing
        Me.DmsCheckBox14.Location = New System.Drawing.Point(327, 317)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "View SIV"
        Me.DmsCheckBox14.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.RecordName = "Options"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 39
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 26
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 3
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = Nothing
        Me.DmsCheckBox13.Location = New System.Drawing.Point(327, 42)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Post Invoice"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "Options"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 38
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 15
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 3
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = Nothing
        Me.DmsCheckBox15.Location = New System.Drawing.Point(327, 292)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "View Audit"
        Me.DmsCheckBox15.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.RecordName = "Options"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 36
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 25
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 3
        Me.DmsCheckBox16.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = Nothing
        Me.DmsCheckBox16.Location = New System.Drawing.Point(327, 267)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "View Appraisal"
        Me.DmsCheckBox16.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.RecordName = "Options"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 35
        Me.DmsCheckBox16.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 24
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 3
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = Nothing
        Me.DmsCheckBox17.Location = New System.Drawing.Point(327, 242)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Caption = "Sales Sheet"
        Me.DmsCheckBox17.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.RecordName = "Options"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox17.Svmc = 0
        Me.DmsCheckBox17.TabIndex = 34
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 23
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 3
        Me.DmsCheckBox18.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = Nothing
        Me.DmsCheckBox18.Location = New System.Drawing.Point(327, 217)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Profit Analysis"
        Me.DmsCheckBox18.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.RecordName = "Options"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 33
        Me.DmsCheckBox18.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 22
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 3
        Me.DmsCheckBox19.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.enabled = True
        Me.DmsCheckBox19.FlatStyle = Nothing
        Me.DmsCheckBox19.Location = New System.Drawing.Point(327, 192)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Caption = "Costs Analysis"
        Me.DmsCheckBox19.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.RecordName = "Options"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox19.Svmc = 0
        Me.DmsCheckBox19.TabIndex = 32
        Me.DmsCheckBox19.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox19.TextImageRelation = Nothing
        Me.DmsCheckBox19.UseVisualStyleBackColor = False
        Me.DmsCheckBox19.Vmc = 21
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 3
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = Nothing
        Me.DmsCheckBox20.Location = New System.Drawing.Point(327, 167)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Caption = "Statement of Account"
        Me.DmsCheckBox20.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.RecordName = "Options"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox20.Svmc = 0
        Me.DmsCheckBox20.TabIndex = 31
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 20
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 3
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = Nothing
        Me.DmsCheckBox21.Location = New System.Drawing.Point(327, 142)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Caption = "View Invoice"
        Me.DmsCheckBox21.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.RecordName = "Options"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox21.Svmc = 0
        Me.DmsCheckBox21.TabIndex = 30
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 19
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 3
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = Nothing
        Me.DmsCheckBox22.Location = New System.Drawing.Point(327, 117)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Caption = "Post Writedown"
        Me.DmsCheckBox22.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.RecordName = "Options"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox22.Svmc = 0
        Me.DmsCheckBox22.TabIndex = 29
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 18
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 3
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = Nothing
        Me.DmsCheckBox23.Location = New System.Drawing.Point(327, 92)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Caption = "Post Receipt"
        Me.DmsCheckBox23.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.RecordName = "Options"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox23.Svmc = 0
        Me.DmsCheckBox23.TabIndex = 28
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 17
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 3
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = Nothing
        Me.DmsCheckBox24.Location = New System.Drawing.Point(327, 67)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Caption = "Post Bonus"
        Me.DmsCheckBox24.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.RecordName = "Options"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox24.Svmc = 0
        Me.DmsCheckBox24.TabIndex = 27
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 16
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 3
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = Nothing
        Me.DmsCheckBox25.Location = New System.Drawing.Point(327, 17)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Caption = "Post Consignment"
        Me.DmsCheckBox25.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.RecordName = "Options"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox25.Svmc = 0
        Me.DmsCheckBox25.TabIndex = 26
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 14
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 3
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = Nothing
        Me.DmsCheckBox26.Location = New System.Drawing.Point(9, 42)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Caption = "Allocate Reg"
        Me.DmsCheckBox26.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.RecordName = "Options"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox26.Svmc = 0
        Me.DmsCheckBox26.TabIndex = 25
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 2
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 3
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = Nothing
        Me.DmsCheckBox12.Location = New System.Drawing.Point(9, 317)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Configure Split"
        Me.DmsCheckBox12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.RecordName = "Options"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 11
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 13
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 3
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(9, 292)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Trade Sale"
        Me.DmsCheckBox11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.RecordName = "Options"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 10
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 12
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 3
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(9, 267)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Credit Invoice"
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "Options"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 9
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 11
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 3
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(9, 242)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Supplementary"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "Options"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 8
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 10
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 3
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(9, 217)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Invoice"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "Options"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 7
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 9
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 3
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(9, 192)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Cancel Order"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "Options"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 6
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 8
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 3
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = Nothing
        Me.DmsCheckBox6.Location = New System.Drawing.Point(9, 167)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Sales Order"
        Me.DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.RecordName = "Options"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 5
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 7
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 3
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(9, 142)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Workshop Order"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "Options"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 4
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 6
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 3
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(9, 117)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Dealer Transfer"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "Options"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 3
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 5
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 3
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(9, 92)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Close Deal"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Options"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 2
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 4
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 3
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(9, 67)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Deliver Vehicle"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Options"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 1
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 3
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 3
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(9, 17)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Accept Vehicle"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Options"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(165, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 0
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(699, 467)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmStaffSalesAdminProfile
        '
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmStaffSalesAdminProfile"
        Me.Text = "Sales Admin Profile "
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnLoad, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnLoad As DorleVo.DmsButton
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox15 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox16 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox17 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox18 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox19 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox20 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox21 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox22 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox23 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox24 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox25 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox26 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox27 As DorleVo.DmsCheckBox
End Class
