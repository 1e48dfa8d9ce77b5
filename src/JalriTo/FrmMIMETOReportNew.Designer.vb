<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMIMETOReportNew
    Inherits TalvoTia.frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMIMETOReportNew))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabC = New DorleVo.NavTabControl()
        Me.Reports = New DevExpress.XtraTab.XtraTabPage()
        Me.DetailRepor = New DorleVo.DmsReport()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.mainReport = New DorleVo.DmsReport()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnMimetoReport = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Overview = New DevExpress.XtraTab.XtraTabPage()
        Me.CusBox = New DorleVo.DmsGroupControl()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.MIMETOList = New DorleVo.DmsReport()
        Me.DeleteDataReport = New DevExpress.XtraTab.XtraTabPage()
        Me.DeleteReprotButton = New DorleVo.DmsButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DeleteVehicleReport = New DorleVo.DmsReport()
        CType(Me.TabC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabC.SuspendLayout()
        Me.Reports.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Overview.SuspendLayout()
        CType(Me.CusBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CusBox.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.DeleteDataReport.SuspendLayout()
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
        'TabC
        '
        Me.TabC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabC.Location = New System.Drawing.Point(0, 0)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedTabPage = Me.Reports
        Me.TabC.Size = New System.Drawing.Size(1146, 715)
        Me.TabC.TabIndex = 7
        Me.TabC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Reports, Me.Overview, Me.DeleteDataReport})
        '
        'Reports
        '
        Me.Reports.Controls.Add(Me.DetailRepor)
        Me.Reports.Controls.Add(Me.GroupControl1)
        Me.Reports.Name = "Reports"
        Me.Reports.Size = New System.Drawing.Size(1144, 690)
        Me.Reports.Text = "Main Report"
        '
        'DetailRepor
        '
        Me.DetailRepor.AllowColumnMove = False
        Me.DetailRepor.AllowSort = True
        Me.DetailRepor.AllowUpdate = False
        Me.DetailRepor.AllowUpdateOnBlur = False
        Me.DetailRepor.AlternatingRows = True
        Me.DetailRepor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DetailRepor.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailRepor.Appearance.Options.UseFont = True
        Me.DetailRepor.AutoFilter = True
        Me.DetailRepor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailRepor.CaptionHeight = 17
        Me.DetailRepor.CollapseColor = System.Drawing.Color.Black
        Me.DetailRepor.ComboBoxSource = Nothing
        Me.DetailRepor.Cursor = System.Windows.Forms.Cursors.Default
        Me.DetailRepor.DataMember = ""
        Me.DetailRepor.DataSource = Nothing
        Me.DetailRepor.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.DetailRepor.DmsDataControl = DmsData1
        Me.DetailRepor.ExpandColor = System.Drawing.Color.Black
        Me.DetailRepor.ExportInProgress = False
        Me.DetailRepor.FetchRowStyles = True
        Me.DetailRepor.FilterBar = False
        Me.DetailRepor.GroupBar = False
        Me.DetailRepor.GroupByCaption = "Drag a column header here to group by that column"
        Me.DetailRepor.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowOnRight
        Me.DetailRepor.Heading = "Report"
        Me.DetailRepor.Location = New System.Drawing.Point(442, 16)
        Me.DetailRepor.LookupDataSource = Nothing
        Me.DetailRepor.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DetailRepor.MarqueeStyle = Nothing
        Me.DetailRepor.MultiSelect = False
        Me.DetailRepor.Name = "DetailRepor"
        Me.DetailRepor.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DetailRepor.ScrollTrack = False
        Me.DetailRepor.ShowSelectedCell = True
        Me.DetailRepor.Size = New System.Drawing.Size(668, 668)
        Me.DetailRepor.SourceDataView = Nothing
        Me.DetailRepor.TabIndex = 32
        Me.DetailRepor.ToolTipController = Nothing
        Me.DetailRepor.WrapCellPointer = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.mainReport)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.btnMimetoReport)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Location = New System.Drawing.Point(17, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(419, 330)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Main Report"
        '
        'mainReport
        '
        Me.mainReport.AllowColumnMove = False
        Me.mainReport.AllowSort = True
        Me.mainReport.AllowUpdate = False
        Me.mainReport.AllowUpdateOnBlur = False
        Me.mainReport.AlternatingRows = True
        Me.mainReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.mainReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainReport.Appearance.Options.UseFont = True
        Me.mainReport.AutoFilter = True
        Me.mainReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mainReport.CaptionHeight = 17
        Me.mainReport.CollapseColor = System.Drawing.Color.Black
        Me.mainReport.ComboBoxSource = Nothing
        Me.mainReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.mainReport.DataMember = ""
        Me.mainReport.DataSource = Nothing
        Me.mainReport.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.mainReport.DmsDataControl = DmsData2
        Me.mainReport.ExpandColor = System.Drawing.Color.Black
        Me.mainReport.ExportInProgress = False
        Me.mainReport.FetchRowStyles = True
        Me.mainReport.FilterBar = False
        Me.mainReport.GroupBar = False
        Me.mainReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.mainReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowOnRight
        Me.mainReport.Heading = "Report"
        Me.mainReport.Location = New System.Drawing.Point(16, 94)
        Me.mainReport.LookupDataSource = Nothing
        Me.mainReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.mainReport.MarqueeStyle = Nothing
        Me.mainReport.MultiSelect = False
        Me.mainReport.Name = "mainReport"
        Me.mainReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mainReport.ScrollTrack = False
        Me.mainReport.ShowSelectedCell = True
        Me.mainReport.Size = New System.Drawing.Size(382, 214)
        Me.mainReport.SourceDataView = Nothing
        Me.mainReport.TabIndex = 31
        Me.mainReport.ToolTipController = Nothing
        Me.mainReport.WrapCellPointer = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(166, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Date To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Date From"
        '
        'btnMimetoReport
        '
        Me.btnMimetoReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMimetoReport.Appearance.Options.UseFont = True
        Me.btnMimetoReport.DefaultButton = False
        Me.btnMimetoReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMimetoReport.Location = New System.Drawing.Point(326, 47)
        Me.btnMimetoReport.Name = "btnMimetoReport"
        Me.btnMimetoReport.Size = New System.Drawing.Size(72, 24)
        Me.btnMimetoReport.TabIndex = 28
        Me.btnMimetoReport.Text = "Report"
        Me.btnMimetoReport.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(169, 47)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "reportargs"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(126, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 3
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(16, 47)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "reportargs"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(126, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox1.Vmc = 0
        '
        'Overview
        '
        Me.Overview.Controls.Add(Me.CusBox)
        Me.Overview.Controls.Add(Me.MIMETOList)
        Me.Overview.Name = "Overview"
        Me.Overview.Size = New System.Drawing.Size(1144, 690)
        Me.Overview.Text = "MIMETO Overview"
        '
        'CusBox
        '
        Me.CusBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CusBox.Controls.Add(Me.GroupControl4)
        Me.CusBox.Controls.Add(Me.GroupControl3)
        Me.CusBox.Location = New System.Drawing.Point(460, 11)
        Me.CusBox.Name = "CusBox"
        Me.CusBox.Size = New System.Drawing.Size(673, 648)
        Me.CusBox.TabIndex = 7
        Me.CusBox.Text = "Record Data"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox16)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox17)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox15)
        Me.GroupControl4.Controls.Add(Me.Label8)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox8)
        Me.GroupControl4.Controls.Add(Me.Label7)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox6)
        Me.GroupControl4.Controls.Add(Me.Label3)
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Controls.Add(Me.Label5)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl4.Controls.Add(Me.Label6)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox7)
        Me.GroupControl4.Location = New System.Drawing.Point(9, 335)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(626, 307)
        Me.GroupControl4.TabIndex = 77
        Me.GroupControl4.Text = "Personal Info"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 263)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Next Service"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(233, 263)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "Next MOT"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 15
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(316, 263)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "ACMcustomer"
        Me.DmsTextBox16.SelectionStart = CType(0, Object)
        Me.DmsTextBox16.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 50
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 14
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(92, 263)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "ACMcustomer"
        Me.DmsTextBox17.SelectionStart = CType(0, Object)
        Me.DmsTextBox17.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 48
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox17.Vmc = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(237, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Emails"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 10
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(316, 129)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "ACMcustomer"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 46
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox15.Vmc = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Reg. Number"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 12
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(92, 218)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "ACMcustomer"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 44
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Vehicle"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 11
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(92, 168)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "ACMcustomer"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(520, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 42
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Cust.Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Telephone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(230, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Chassis Number"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 9
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(316, 80)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "ACMcustomer"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 40
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 13
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(330, 218)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "ACMcustomer"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(282, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 36
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(92, 32)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "ACMcustomer"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(520, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 31
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(236, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Mobile"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(92, 80)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "ACMcustomer"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(125, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 32
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Label9)
        Me.GroupControl3.Controls.Add(Me.GroupBox1)
        Me.GroupControl3.Controls.Add(Me.Label10)
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox9)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox10)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox11)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox12)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox13)
        Me.GroupControl3.Controls.Add(Me.Label14)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox14)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 27)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(626, 298)
        Me.GroupControl3.TabIndex = 76
        Me.GroupControl3.Text = "MIMETO Data"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Date Identifed"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsTextBox18)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 167)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "MIMETO Contact History"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 16
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(6, 20)
        Me.DmsTextBox18.MultiLine = True
        Me.DmsTextBox18.MultiLineSeperator = "ý"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "ACMcustomer"
        Me.DmsTextBox18.SelectionStart = CType(0, Object)
        Me.DmsTextBox18.Size = New System.Drawing.Size(594, 141)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 33
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox18.Vmc = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Last Actioned"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(219, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Last Inv Date"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 6
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(512, 80)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "ACMcustomer"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 40
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(302, 80)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "ACMcustomer"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 36
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 1
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(94, 32)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "ACMcustomer"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 31
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 3
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(302, 32)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "ACMcustomer"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 34
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(429, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Book Ref"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(429, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Book Date"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 2
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(94, 80)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "ACMcustomer"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 32
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(219, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Job Identifed"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 5
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(512, 32)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "ACMcustomer"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 38
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox14.Vmc = 0
        '
        'MIMETOList
        '
        Me.MIMETOList.AllowColumnMove = False
        Me.MIMETOList.AllowSort = True
        Me.MIMETOList.AllowUpdate = False
        Me.MIMETOList.AllowUpdateOnBlur = False
        Me.MIMETOList.AlternatingRows = True
        Me.MIMETOList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MIMETOList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MIMETOList.Appearance.Options.UseFont = True
        Me.MIMETOList.AutoFilter = True
        Me.MIMETOList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MIMETOList.CaptionHeight = 17
        Me.MIMETOList.CollapseColor = System.Drawing.Color.Black
        Me.MIMETOList.ComboBoxSource = Nothing
        Me.MIMETOList.Cursor = System.Windows.Forms.Cursors.Default
        Me.MIMETOList.DataMember = ""
        Me.MIMETOList.DataSource = Nothing
        Me.MIMETOList.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.MIMETOList.DmsDataControl = DmsData3
        Me.MIMETOList.ExpandColor = System.Drawing.Color.Black
        Me.MIMETOList.ExportInProgress = False
        Me.MIMETOList.FetchRowStyles = True
        Me.MIMETOList.FilterBar = False
        Me.MIMETOList.GroupBar = False
        Me.MIMETOList.GroupByCaption = "Drag a column header here to group by that column"
        Me.MIMETOList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowOnRight
        Me.MIMETOList.Heading = "Report"
        Me.MIMETOList.Location = New System.Drawing.Point(3, 11)
        Me.MIMETOList.LookupDataSource = Nothing
        Me.MIMETOList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.MIMETOList.MarqueeStyle = Nothing
        Me.MIMETOList.MultiSelect = False
        Me.MIMETOList.Name = "MIMETOList"
        Me.MIMETOList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MIMETOList.ScrollTrack = False
        Me.MIMETOList.ShowSelectedCell = True
        Me.MIMETOList.Size = New System.Drawing.Size(447, 673)
        Me.MIMETOList.SourceDataView = Nothing
        Me.MIMETOList.TabIndex = 6
        Me.MIMETOList.ToolTipController = Nothing
        Me.MIMETOList.WrapCellPointer = True
        '
        'DeleteDataReport
        '
        Me.DeleteDataReport.Controls.Add(Me.DeleteReprotButton)
        Me.DeleteDataReport.Controls.Add(Me.Label18)
        Me.DeleteDataReport.Controls.Add(Me.DmsTextBox19)
        Me.DeleteDataReport.Controls.Add(Me.DmsTextBox20)
        Me.DeleteDataReport.Controls.Add(Me.Label19)
        Me.DeleteDataReport.Controls.Add(Me.DeleteVehicleReport)
        Me.DeleteDataReport.Name = "DeleteDataReport"
        Me.DeleteDataReport.Size = New System.Drawing.Size(1144, 690)
        Me.DeleteDataReport.Text = "Delete Data Report"
        '
        'DeleteReprotButton
        '
        Me.DeleteReprotButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteReprotButton.Appearance.Options.UseFont = True
        Me.DeleteReprotButton.DefaultButton = False
        Me.DeleteReprotButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteReprotButton.Location = New System.Drawing.Point(430, 16)
        Me.DeleteReprotButton.Name = "DeleteReprotButton"
        Me.DeleteReprotButton.Size = New System.Drawing.Size(72, 24)
        Me.DeleteReprotButton.TabIndex = 39
        Me.DeleteReprotButton.Text = "Report"
        Me.DeleteReprotButton.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Date from"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 1
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(72, 16)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "tmp2"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 36
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox19.Vmc = 0
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 2
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(259, 16)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "tmp2"
        Me.DmsTextBox20.SelectionStart = CType(0, Object)
        Me.DmsTextBox20.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 38
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox20.Vmc = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(210, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Date to"
        '
        'DeleteVehicleReport
        '
        Me.DeleteVehicleReport.AllowColumnMove = False
        Me.DeleteVehicleReport.AllowSort = True
        Me.DeleteVehicleReport.AllowUpdate = False
        Me.DeleteVehicleReport.AllowUpdateOnBlur = False
        Me.DeleteVehicleReport.AlternatingRows = True
        Me.DeleteVehicleReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteVehicleReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteVehicleReport.Appearance.Options.UseFont = True
        Me.DeleteVehicleReport.AutoFilter = True
        Me.DeleteVehicleReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeleteVehicleReport.CaptionHeight = 17
        Me.DeleteVehicleReport.CollapseColor = System.Drawing.Color.Black
        Me.DeleteVehicleReport.ComboBoxSource = Nothing
        Me.DeleteVehicleReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.DeleteVehicleReport.DataMember = ""
        Me.DeleteVehicleReport.DataSource = Nothing
        Me.DeleteVehicleReport.DataView = Nothing
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = ""
        Me.DeleteVehicleReport.DmsDataControl = DmsData4
        Me.DeleteVehicleReport.ExpandColor = System.Drawing.Color.Black
        Me.DeleteVehicleReport.ExportInProgress = False
        Me.DeleteVehicleReport.FetchRowStyles = True
        Me.DeleteVehicleReport.FilterBar = False
        Me.DeleteVehicleReport.GroupBar = False
        Me.DeleteVehicleReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.DeleteVehicleReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowOnRight
        Me.DeleteVehicleReport.Heading = "Report"
        Me.DeleteVehicleReport.Location = New System.Drawing.Point(3, 46)
        Me.DeleteVehicleReport.LookupDataSource = Nothing
        Me.DeleteVehicleReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DeleteVehicleReport.MarqueeStyle = Nothing
        Me.DeleteVehicleReport.MultiSelect = False
        Me.DeleteVehicleReport.Name = "DeleteVehicleReport"
        Me.DeleteVehicleReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DeleteVehicleReport.ScrollTrack = False
        Me.DeleteVehicleReport.ShowSelectedCell = True
        Me.DeleteVehicleReport.Size = New System.Drawing.Size(1130, 517)
        Me.DeleteVehicleReport.SourceDataView = Nothing
        Me.DeleteVehicleReport.TabIndex = 7
        Me.DeleteVehicleReport.ToolTipController = Nothing
        Me.DeleteVehicleReport.WrapCellPointer = True
        '
        'FrmMIMETOReportNew
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 715)
        Me.Controls.Add(Me.TabC)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmMIMETOReportNew.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMIMETOReportNew"
        Me.Text = "frmMIMETOReportNew"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabC, 0)
        CType(Me.TabC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabC.ResumeLayout(False)
        Me.Reports.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Overview.ResumeLayout(False)
        CType(Me.CusBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CusBox.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.DeleteDataReport.ResumeLayout(False)
        Me.DeleteDataReport.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabC As DorleVo.NavTabControl
    Friend WithEvents Reports As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DetailRepor As DorleVo.DmsReport
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents mainReport As DorleVo.DmsReport
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnMimetoReport As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Overview As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CusBox As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents MIMETOList As DorleVo.DmsReport
    Friend WithEvents DeleteDataReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DeleteReprotButton As DorleVo.DmsButton
    Friend WithEvents Label18 As Label
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents DeleteVehicleReport As DorleVo.DmsReport
End Class
