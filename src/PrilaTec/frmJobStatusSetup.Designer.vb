<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobStatusSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobStatusSetup))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnWorkshopAdd = New DorleVo.DmsButton()
        Me.btnWorkshopClose = New DorleVo.DmsButton()
        Me.dgvWorkshopStatus = New DorleVo.DmsTable()
        Me.tcJobStatus = New DorleVo.NavTabControl()
        Me.tbWorkshop = New DevExpress.XtraTab.XtraTabPage()
        Me.btnWorkshopDelete = New DorleVo.DmsButton()
        Me.btnWorkshopSave = New DorleVo.DmsButton()
        Me.tbBodyshop = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBodyshopDelete = New DorleVo.DmsButton()
        Me.btnBodyshopSave = New DorleVo.DmsButton()
        Me.dgvBodyshopStatus = New DorleVo.DmsTable()
        Me.btnBodyshopAdd = New DorleVo.DmsButton()
        Me.btnBodyshopClose = New DorleVo.DmsButton()
        Me.tbWorkType = New DevExpress.XtraTab.XtraTabPage()
        Me.rptWorkType = New DorleVo.DmsReport()
        Me.btnTypeAdd = New DorleVo.DmsButton()
        Me.btnTypeClose = New DorleVo.DmsButton()
        Me.tbControllerStatus = New DevExpress.XtraTab.XtraTabPage()
        Me.btnControllerClose = New DorleVo.DmsButton()
        Me.btnControllerSave = New DorleVo.DmsButton()
        Me.rptControllerStatus = New DorleVo.DmsReport()
        CType(Me.tcJobStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcJobStatus.SuspendLayout()
        Me.tbWorkshop.SuspendLayout()
        Me.tbBodyshop.SuspendLayout()
        Me.tbWorkType.SuspendLayout()
        Me.tbControllerStatus.SuspendLayout()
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
        'btnWorkshopAdd
        '
        Me.btnWorkshopAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkshopAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkshopAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnWorkshopAdd.Appearance.Options.UseBackColor = True
        Me.btnWorkshopAdd.Appearance.Options.UseFont = True
        Me.btnWorkshopAdd.Appearance.Options.UseForeColor = True
        Me.btnWorkshopAdd.DefaultButton = False
        Me.btnWorkshopAdd.DmsDataControl = Nothing
        Me.btnWorkshopAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWorkshopAdd.Location = New System.Drawing.Point(392, 29)
        Me.btnWorkshopAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWorkshopAdd.Name = "btnWorkshopAdd"
        Me.btnWorkshopAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnWorkshopAdd.TabIndex = 2
        Me.btnWorkshopAdd.Text = "Add"
        Me.btnWorkshopAdd.UseVisualStyleBackColor = False
        '
        'btnWorkshopClose
        '
        Me.btnWorkshopClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkshopClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkshopClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnWorkshopClose.Appearance.Options.UseBackColor = True
        Me.btnWorkshopClose.Appearance.Options.UseFont = True
        Me.btnWorkshopClose.Appearance.Options.UseForeColor = True
        Me.btnWorkshopClose.DefaultButton = False
        Me.btnWorkshopClose.DmsDataControl = Nothing
        Me.btnWorkshopClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWorkshopClose.Location = New System.Drawing.Point(392, 224)
        Me.btnWorkshopClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWorkshopClose.Name = "btnWorkshopClose"
        Me.btnWorkshopClose.Size = New System.Drawing.Size(75, 23)
        Me.btnWorkshopClose.TabIndex = 3
        Me.btnWorkshopClose.Text = "Close"
        Me.btnWorkshopClose.UseVisualStyleBackColor = False
        '
        'dgvWorkshopStatus
        '
        Me.dgvWorkshopStatus.AllowManualSort = False
        Me.dgvWorkshopStatus.AllowMultiSelect = False
        Me.dgvWorkshopStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvWorkshopStatus.Appearance.Options.UseFont = True
        Me.dgvWorkshopStatus.Backcolor = System.Drawing.Color.Empty
        Me.dgvWorkshopStatus.CacheResults = False
        Me.dgvWorkshopStatus.Checked = False
        Me.dgvWorkshopStatus.Cols = 0
        Me.dgvWorkshopStatus.ColumnAutoSize = True
        Me.dgvWorkshopStatus.DmsDataControl = Nothing
        Me.dgvWorkshopStatus.Location = New System.Drawing.Point(24, 23)
        Me.dgvWorkshopStatus.Name = "dgvWorkshopStatus"
        Me.dgvWorkshopStatus.NoRefresh = False
        Me.dgvWorkshopStatus.Size = New System.Drawing.Size(356, 224)
        Me.dgvWorkshopStatus.TabIndex = 4
        Me.dgvWorkshopStatus.TableStyle = DorleVo.DmsTable.Style.Flat
        '
        'tcJobStatus
        '
        Me.tcJobStatus.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tcJobStatus.AppearancePage.Header.Options.UseFont = True
        Me.tcJobStatus.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tcJobStatus.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tcJobStatus.Location = New System.Drawing.Point(12, 12)
        Me.tcJobStatus.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tcJobStatus.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tcJobStatus.Name = "tcJobStatus"
        Me.tcJobStatus.SelectedTabPage = Me.tbWorkshop
        Me.tcJobStatus.Size = New System.Drawing.Size(484, 320)
        Me.tcJobStatus.TabIndex = 5
        Me.tcJobStatus.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbWorkshop, Me.tbBodyshop, Me.tbWorkType, Me.tbControllerStatus})
        '
        'tbWorkshop
        '
        Me.tbWorkshop.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbWorkshop.Appearance.PageClient.Options.UseBackColor = True
        Me.tbWorkshop.Controls.Add(Me.btnWorkshopDelete)
        Me.tbWorkshop.Controls.Add(Me.btnWorkshopSave)
        Me.tbWorkshop.Controls.Add(Me.dgvWorkshopStatus)
        Me.tbWorkshop.Controls.Add(Me.btnWorkshopAdd)
        Me.tbWorkshop.Controls.Add(Me.btnWorkshopClose)
        Me.tbWorkshop.Name = "tbWorkshop"
        Me.tbWorkshop.Size = New System.Drawing.Size(480, 279)
        Me.tbWorkshop.Text = "Workshop Status"
        '
        'btnWorkshopDelete
        '
        Me.btnWorkshopDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkshopDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnWorkshopDelete.Appearance.Options.UseBackColor = True
        Me.btnWorkshopDelete.Appearance.Options.UseForeColor = True
        Me.btnWorkshopDelete.DefaultButton = False
        Me.btnWorkshopDelete.DmsDataControl = Nothing
        Me.btnWorkshopDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWorkshopDelete.Location = New System.Drawing.Point(392, 58)
        Me.btnWorkshopDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWorkshopDelete.Name = "btnWorkshopDelete"
        Me.btnWorkshopDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnWorkshopDelete.TabIndex = 6
        Me.btnWorkshopDelete.Text = "Delete"
        Me.btnWorkshopDelete.UseVisualStyleBackColor = False
        '
        'btnWorkshopSave
        '
        Me.btnWorkshopSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkshopSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnWorkshopSave.Appearance.Options.UseBackColor = True
        Me.btnWorkshopSave.Appearance.Options.UseForeColor = True
        Me.btnWorkshopSave.DefaultButton = False
        Me.btnWorkshopSave.DmsDataControl = Nothing
        Me.btnWorkshopSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWorkshopSave.Location = New System.Drawing.Point(392, 195)
        Me.btnWorkshopSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWorkshopSave.Name = "btnWorkshopSave"
        Me.btnWorkshopSave.Size = New System.Drawing.Size(75, 23)
        Me.btnWorkshopSave.TabIndex = 5
        Me.btnWorkshopSave.Text = "Save"
        Me.btnWorkshopSave.UseVisualStyleBackColor = False
        '
        'tbBodyshop
        '
        Me.tbBodyshop.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbBodyshop.Appearance.PageClient.Options.UseBackColor = True
        Me.tbBodyshop.Controls.Add(Me.btnBodyshopDelete)
        Me.tbBodyshop.Controls.Add(Me.btnBodyshopSave)
        Me.tbBodyshop.Controls.Add(Me.dgvBodyshopStatus)
        Me.tbBodyshop.Controls.Add(Me.btnBodyshopAdd)
        Me.tbBodyshop.Controls.Add(Me.btnBodyshopClose)
        Me.tbBodyshop.Name = "tbBodyshop"
        Me.tbBodyshop.PageEnabled = False
        Me.tbBodyshop.PageVisible = False
        Me.tbBodyshop.Size = New System.Drawing.Size(480, 279)
        Me.tbBodyshop.Text = "Bodyshop Status"
        '
        'btnBodyshopDelete
        '
        Me.btnBodyshopDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBodyshopDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBodyshopDelete.Appearance.Options.UseBackColor = True
        Me.btnBodyshopDelete.Appearance.Options.UseForeColor = True
        Me.btnBodyshopDelete.DefaultButton = False
        Me.btnBodyshopDelete.DmsDataControl = Nothing
        Me.btnBodyshopDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBodyshopDelete.Location = New System.Drawing.Point(392, 58)
        Me.btnBodyshopDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBodyshopDelete.Name = "btnBodyshopDelete"
        Me.btnBodyshopDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnBodyshopDelete.TabIndex = 9
        Me.btnBodyshopDelete.Text = "Delete"
        Me.btnBodyshopDelete.UseVisualStyleBackColor = False
        '
        'btnBodyshopSave
        '
        Me.btnBodyshopSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBodyshopSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBodyshopSave.Appearance.Options.UseBackColor = True
        Me.btnBodyshopSave.Appearance.Options.UseForeColor = True
        Me.btnBodyshopSave.DefaultButton = False
        Me.btnBodyshopSave.DmsDataControl = Nothing
        Me.btnBodyshopSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBodyshopSave.Location = New System.Drawing.Point(392, 195)
        Me.btnBodyshopSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBodyshopSave.Name = "btnBodyshopSave"
        Me.btnBodyshopSave.Size = New System.Drawing.Size(75, 23)
        Me.btnBodyshopSave.TabIndex = 8
        Me.btnBodyshopSave.Text = "Save"
        Me.btnBodyshopSave.UseVisualStyleBackColor = False
        '
        'dgvBodyshopStatus
        '
        Me.dgvBodyshopStatus.AllowManualSort = False
        Me.dgvBodyshopStatus.AllowMultiSelect = False
        Me.dgvBodyshopStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvBodyshopStatus.Appearance.Options.UseFont = True
        Me.dgvBodyshopStatus.Backcolor = System.Drawing.Color.Empty
        Me.dgvBodyshopStatus.CacheResults = False
        Me.dgvBodyshopStatus.Checked = False
        Me.dgvBodyshopStatus.Cols = 0
        Me.dgvBodyshopStatus.ColumnAutoSize = True
        Me.dgvBodyshopStatus.DmsDataControl = Nothing
        Me.dgvBodyshopStatus.Location = New System.Drawing.Point(24, 23)
        Me.dgvBodyshopStatus.Name = "dgvBodyshopStatus"
        Me.dgvBodyshopStatus.NoRefresh = False
        Me.dgvBodyshopStatus.Size = New System.Drawing.Size(356, 224)
        Me.dgvBodyshopStatus.TabIndex = 7
        Me.dgvBodyshopStatus.TableStyle = DorleVo.DmsTable.Style.Flat
        '
        'btnBodyshopAdd
        '
        Me.btnBodyshopAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBodyshopAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBodyshopAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBodyshopAdd.Appearance.Options.UseBackColor = True
        Me.btnBodyshopAdd.Appearance.Options.UseFont = True
        Me.btnBodyshopAdd.Appearance.Options.UseForeColor = True
        Me.btnBodyshopAdd.DefaultButton = False
        Me.btnBodyshopAdd.DmsDataControl = Nothing
        Me.btnBodyshopAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBodyshopAdd.Location = New System.Drawing.Point(392, 29)
        Me.btnBodyshopAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBodyshopAdd.Name = "btnBodyshopAdd"
        Me.btnBodyshopAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnBodyshopAdd.TabIndex = 5
        Me.btnBodyshopAdd.Text = "Add"
        Me.btnBodyshopAdd.UseVisualStyleBackColor = False
        '
        'btnBodyshopClose
        '
        Me.btnBodyshopClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBodyshopClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBodyshopClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBodyshopClose.Appearance.Options.UseBackColor = True
        Me.btnBodyshopClose.Appearance.Options.UseFont = True
        Me.btnBodyshopClose.Appearance.Options.UseForeColor = True
        Me.btnBodyshopClose.DefaultButton = False
        Me.btnBodyshopClose.DmsDataControl = Nothing
        Me.btnBodyshopClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBodyshopClose.Location = New System.Drawing.Point(392, 224)
        Me.btnBodyshopClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBodyshopClose.Name = "btnBodyshopClose"
        Me.btnBodyshopClose.Size = New System.Drawing.Size(75, 23)
        Me.btnBodyshopClose.TabIndex = 6
        Me.btnBodyshopClose.Text = "Close"
        Me.btnBodyshopClose.UseVisualStyleBackColor = False
        '
        'tbWorkType
        '
        Me.tbWorkType.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbWorkType.Appearance.PageClient.Options.UseBackColor = True
        Me.tbWorkType.Controls.Add(Me.rptWorkType)
        Me.tbWorkType.Controls.Add(Me.btnTypeAdd)
        Me.tbWorkType.Controls.Add(Me.btnTypeClose)
        Me.tbWorkType.Name = "tbWorkType"
        Me.tbWorkType.Size = New System.Drawing.Size(480, 279)
        Me.tbWorkType.Text = "Work Type's"
        '
        'rptWorkType
        '
        Me.rptWorkType.AllowColumnMove = True
        Me.rptWorkType.AllowSort = True
        Me.rptWorkType.AllowUpdate = False
        Me.rptWorkType.AllowUpdateOnBlur = False
        Me.rptWorkType.AlternatingRows = False
        Me.rptWorkType.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptWorkType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptWorkType.Appearance.Options.UseBorderColor = True
        Me.rptWorkType.Appearance.Options.UseFont = True
        Me.rptWorkType.AutoFilter = True
        Me.rptWorkType.CacheResults = False
        Me.rptWorkType.CaptionHeight = 0
        Me.rptWorkType.CollapseColor = System.Drawing.Color.Empty
        Me.rptWorkType.ComboBoxSource = Nothing
        Me.rptWorkType.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptWorkType.DataMember = ""
        Me.rptWorkType.DataSource = Nothing
        Me.rptWorkType.DataView = Nothing
        Me.rptWorkType.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.rptWorkType.DmsDataControl = ClsDmsData1
        Me.rptWorkType.ExpandColor = System.Drawing.Color.Empty
        Me.rptWorkType.ExportInProgress = False
        Me.rptWorkType.FetchRowStyles = False
        Me.rptWorkType.FilterBar = False
        Me.rptWorkType.GroupBar = False
        Me.rptWorkType.GroupByCaption = Nothing
        Me.rptWorkType.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptWorkType.Heading = Nothing
        Me.rptWorkType.Location = New System.Drawing.Point(24, 23)
        Me.rptWorkType.LookupDataSource = Nothing
        Me.rptWorkType.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptWorkType.MarqueeStyle = Nothing
        Me.rptWorkType.MultiSelect = False
        Me.rptWorkType.Name = "rptWorkType"
        Me.rptWorkType.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptWorkType.ScrollTrack = False
        Me.rptWorkType.ShowSelectedCell = True
        Me.rptWorkType.Size = New System.Drawing.Size(356, 224)
        Me.rptWorkType.SourceDataView = Nothing
        Me.rptWorkType.TabIndex = 11
        Me.rptWorkType.ToolTipController = Nothing
        Me.rptWorkType.WrapCellPointer = False
        '
        'btnTypeAdd
        '
        Me.btnTypeAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTypeAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTypeAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTypeAdd.Appearance.Options.UseBackColor = True
        Me.btnTypeAdd.Appearance.Options.UseFont = True
        Me.btnTypeAdd.Appearance.Options.UseForeColor = True
        Me.btnTypeAdd.DefaultButton = False
        Me.btnTypeAdd.DmsDataControl = Nothing
        Me.btnTypeAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTypeAdd.Location = New System.Drawing.Point(392, 29)
        Me.btnTypeAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTypeAdd.Name = "btnTypeAdd"
        Me.btnTypeAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnTypeAdd.TabIndex = 8
        Me.btnTypeAdd.Text = "Add"
        Me.btnTypeAdd.UseVisualStyleBackColor = False
        '
        'btnTypeClose
        '
        Me.btnTypeClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTypeClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTypeClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTypeClose.Appearance.Options.UseBackColor = True
        Me.btnTypeClose.Appearance.Options.UseFont = True
        Me.btnTypeClose.Appearance.Options.UseForeColor = True
        Me.btnTypeClose.DefaultButton = False
        Me.btnTypeClose.DmsDataControl = Nothing
        Me.btnTypeClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTypeClose.Location = New System.Drawing.Point(392, 224)
        Me.btnTypeClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTypeClose.Name = "btnTypeClose"
        Me.btnTypeClose.Size = New System.Drawing.Size(75, 23)
        Me.btnTypeClose.TabIndex = 9
        Me.btnTypeClose.Text = "Close"
        Me.btnTypeClose.UseVisualStyleBackColor = False
        '
        'tbControllerStatus
        '
        Me.tbControllerStatus.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbControllerStatus.Appearance.PageClient.Options.UseBackColor = True
        Me.tbControllerStatus.Controls.Add(Me.btnControllerClose)
        Me.tbControllerStatus.Controls.Add(Me.btnControllerSave)
        Me.tbControllerStatus.Controls.Add(Me.rptControllerStatus)
        Me.tbControllerStatus.Name = "tbControllerStatus"
        Me.tbControllerStatus.Size = New System.Drawing.Size(480, 279)
        Me.tbControllerStatus.Text = "Controller Status"
        '
        'btnControllerClose
        '
        Me.btnControllerClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnControllerClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControllerClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnControllerClose.Appearance.Options.UseBackColor = True
        Me.btnControllerClose.Appearance.Options.UseFont = True
        Me.btnControllerClose.Appearance.Options.UseForeColor = True
        Me.btnControllerClose.DefaultButton = False
        Me.btnControllerClose.DmsDataControl = Nothing
        Me.btnControllerClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnControllerClose.Location = New System.Drawing.Point(378, 253)
        Me.btnControllerClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnControllerClose.Name = "btnControllerClose"
        Me.btnControllerClose.Size = New System.Drawing.Size(75, 23)
        Me.btnControllerClose.TabIndex = 10
        Me.btnControllerClose.Text = "Close"
        Me.btnControllerClose.UseVisualStyleBackColor = False
        '
        'btnControllerSave
        '
        Me.btnControllerSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnControllerSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnControllerSave.Appearance.Options.UseBackColor = True
        Me.btnControllerSave.Appearance.Options.UseForeColor = True
        Me.btnControllerSave.DefaultButton = False
        Me.btnControllerSave.DmsDataControl = Nothing
        Me.btnControllerSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnControllerSave.Location = New System.Drawing.Point(378, 224)
        Me.btnControllerSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnControllerSave.Name = "btnControllerSave"
        Me.btnControllerSave.Size = New System.Drawing.Size(75, 23)
        Me.btnControllerSave.TabIndex = 9
        Me.btnControllerSave.Text = "Save"
        Me.btnControllerSave.UseVisualStyleBackColor = False
        '
        'rptControllerStatus
        '
        Me.rptControllerStatus.AllowColumnMove = True
        Me.rptControllerStatus.AllowSort = True
        Me.rptControllerStatus.AllowUpdate = False
        Me.rptControllerStatus.AllowUpdateOnBlur = False
        Me.rptControllerStatus.AlternatingRows = False
        Me.rptControllerStatus.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptControllerStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptControllerStatus.Appearance.Options.UseBorderColor = True
        Me.rptControllerStatus.Appearance.Options.UseFont = True
        Me.rptControllerStatus.AutoFilter = True
        Me.rptControllerStatus.CacheResults = False
        Me.rptControllerStatus.CaptionHeight = 0
        Me.rptControllerStatus.CollapseColor = System.Drawing.Color.Empty
        Me.rptControllerStatus.ComboBoxSource = Nothing
        Me.rptControllerStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptControllerStatus.DataMember = ""
        Me.rptControllerStatus.DataSource = Nothing
        Me.rptControllerStatus.DataView = Nothing
        Me.rptControllerStatus.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = ""
        Me.rptControllerStatus.DmsDataControl = ClsDmsData2
        Me.rptControllerStatus.ExpandColor = System.Drawing.Color.Empty
        Me.rptControllerStatus.ExportInProgress = False
        Me.rptControllerStatus.FetchRowStyles = False
        Me.rptControllerStatus.FilterBar = False
        Me.rptControllerStatus.GroupBar = False
        Me.rptControllerStatus.GroupByCaption = Nothing
        Me.rptControllerStatus.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptControllerStatus.Heading = Nothing
        Me.rptControllerStatus.Location = New System.Drawing.Point(3, 3)
        Me.rptControllerStatus.LookupDataSource = Nothing
        Me.rptControllerStatus.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptControllerStatus.MarqueeStyle = Nothing
        Me.rptControllerStatus.MultiSelect = False
        Me.rptControllerStatus.Name = "rptControllerStatus"
        Me.rptControllerStatus.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptControllerStatus.ScrollTrack = False
        Me.rptControllerStatus.ShowSelectedCell = True
        Me.rptControllerStatus.Size = New System.Drawing.Size(369, 286)
        Me.rptControllerStatus.SourceDataView = Nothing
        Me.rptControllerStatus.TabIndex = 0
        Me.rptControllerStatus.ToolTipController = Nothing
        Me.rptControllerStatus.WrapCellPointer = False
        '
        'frmJobStatusSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(509, 376)
        Me.Controls.Add(Me.tcJobStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmJobStatusSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmJobStatusSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmJobStatusSetup"
        Me.Text = "Setup Extra Job Statuses [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tcJobStatus, 0)
        CType(Me.tcJobStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcJobStatus.ResumeLayout(False)
        Me.tbWorkshop.ResumeLayout(False)
        Me.tbBodyshop.ResumeLayout(False)
        Me.tbWorkType.ResumeLayout(False)
        Me.tbControllerStatus.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnWorkshopAdd As DorleVo.DmsButton
    Friend WithEvents btnWorkshopClose As DorleVo.DmsButton
    Friend WithEvents tcJobStatus As DorleVo.NavTabControl
    Friend WithEvents tbWorkshop As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbBodyshop As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgvBodyshopStatus As DorleVo.DmsTable
    Friend WithEvents btnBodyshopAdd As DorleVo.DmsButton
    Friend WithEvents btnBodyshopClose As DorleVo.DmsButton
    Friend WithEvents tbWorkType As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnTypeAdd As DorleVo.DmsButton
    Friend WithEvents btnTypeClose As DorleVo.DmsButton
    Friend WithEvents rptWorkType As DorleVo.DmsReport
    Friend WithEvents btnWorkshopSave As DorleVo.DmsButton
    Friend WithEvents btnBodyshopSave As DorleVo.DmsButton
    Friend WithEvents tbControllerStatus As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptControllerStatus As DorleVo.DmsReport
    Friend WithEvents btnControllerSave As DorleVo.DmsButton
    Friend WithEvents btnControllerClose As DorleVo.DmsButton
    Friend WithEvents btnWorkshopDelete As DorleVo.DmsButton
    Friend WithEvents btnBodyshopDelete As DorleVo.DmsButton
    Friend WithEvents dgvWorkshopStatus As DorleVo.DmsTable
End Class
