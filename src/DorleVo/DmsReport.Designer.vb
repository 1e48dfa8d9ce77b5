Partial Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition2 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition3 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition4 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition5 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition6 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition4 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan1 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan2 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan3 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan4 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan5 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement8 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DmsReport))
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement11 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement12 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TableRowDefinition5 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan6 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement13 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement14 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TableColumnDefinition7 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition8 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition9 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition6 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition7 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition8 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim ItemTemplate1 As DevExpress.XtraGrid.Views.Tile.ItemTemplate = New DevExpress.XtraGrid.Views.Tile.ItemTemplate()
        Dim TableColumnDefinition10 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition11 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition12 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TileViewItemElement15 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement16 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TableRowDefinition9 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition10 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition11 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan7 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan8 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableColumnDefinition13 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition14 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition15 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition12 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition13 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition14 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan9 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan10 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan11 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement17 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement18 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement19 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.JobNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RegNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.CusName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.AccountNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.VhcStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.DateOut = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TimeOut = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.DueOutSort = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TechName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.CurrentJob = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TcardView = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.Status = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.WinExplorerView1 = New DevExpress.XtraGrid.Views.WinExplorer.WinExplorerView()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.TechTcard = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TimeIn = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.JobStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TimeAlloc = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TimeTaken = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.IsTechIn = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.btnExportCsv = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExporttoExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCopyCell = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCopyRow2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.pleasewait = New System.Windows.Forms.PictureBox()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinExplorerView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechTcard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pleasewait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JobNo
        '
        Me.JobNo.Caption = "Job No"
        Me.JobNo.FieldName = "Job No"
        Me.JobNo.Name = "JobNo"
        Me.JobNo.Visible = True
        Me.JobNo.VisibleIndex = 0
        '
        'RegNo
        '
        Me.RegNo.Caption = "Reg No"
        Me.RegNo.FieldName = "Reg No"
        Me.RegNo.Name = "RegNo"
        Me.RegNo.Visible = True
        Me.RegNo.VisibleIndex = 1
        '
        'CusName
        '
        Me.CusName.Caption = "Name"
        Me.CusName.FieldName = "Name"
        Me.CusName.Name = "CusName"
        Me.CusName.Visible = True
        Me.CusName.VisibleIndex = 2
        '
        'AccountNo
        '
        Me.AccountNo.Caption = "Account No"
        Me.AccountNo.FieldName = "Account No"
        Me.AccountNo.Name = "AccountNo"
        Me.AccountNo.Visible = True
        Me.AccountNo.VisibleIndex = 4
        '
        'VhcStatus
        '
        Me.VhcStatus.Caption = "VhcStatus"
        Me.VhcStatus.FieldName = "vhc"
        Me.VhcStatus.Name = "VhcStatus"
        Me.VhcStatus.Visible = True
        Me.VhcStatus.VisibleIndex = 5
        '
        'DateOut
        '
        Me.DateOut.Caption = "Date Out"
        Me.DateOut.FieldName = "DueOutDate"
        Me.DateOut.Name = "DateOut"
        Me.DateOut.Visible = True
        Me.DateOut.VisibleIndex = 6
        '
        'TimeOut
        '
        Me.TimeOut.Caption = "Time Out"
        Me.TimeOut.FieldName = "DueOutTime"
        Me.TimeOut.Name = "TimeOut"
        Me.TimeOut.Visible = True
        Me.TimeOut.VisibleIndex = 7
        '
        'DueOutSort
        '
        Me.DueOutSort.Caption = "Due Out (sort)"
        Me.DueOutSort.FieldName = "DueOutSort"
        Me.DueOutSort.Name = "DueOutSort"
        Me.DueOutSort.Visible = False
        '
        'TechName
        '
        Me.TechName.Caption = "TechName"
        Me.TechName.FieldName = "Name"
        Me.TechName.Name = "TechName"
        Me.TechName.Visible = True
        Me.TechName.VisibleIndex = 0
        '
        'CurrentJob
        '
        Me.CurrentJob.Caption = "Current job"
        Me.CurrentJob.FieldName = "Current job"
        Me.CurrentJob.Name = "CurrentJob"
        Me.CurrentJob.Visible = True
        Me.CurrentJob.VisibleIndex = 3
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GridControl1.EmbeddedNavigator.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseForeColor = True
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridLevelNode1.RelationName = "Level1"
        GridLevelNode2.RelationName = "Level2"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2})
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(478, 200)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.TcardView, Me.TileView1, Me.CardView1, Me.WinExplorerView1, Me.LayoutView1, Me.TechTcard})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoUpdateTotalSummary = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.PaintStyleName = "Skin"
        '
        'TcardView
        '
        Me.TcardView.Appearance.Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TcardView.Appearance.Group.Options.UseFont = True
        Me.TcardView.Appearance.Group.Options.UseTextOptions = True
        Me.TcardView.Appearance.Group.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TcardView.Appearance.ItemNormal.BackColor = System.Drawing.Color.PaleGreen
        Me.TcardView.Appearance.ItemNormal.BorderColor = System.Drawing.Color.Black
        Me.TcardView.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TcardView.Appearance.ItemNormal.Options.UseBorderColor = True
        Me.TcardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.JobNo, Me.RegNo, Me.CusName, Me.Status, Me.AccountNo, Me.VhcStatus, Me.DateOut, Me.TimeOut, Me.DueOutSort})
        Me.TcardView.ColumnSet.GroupColumn = Me.Status
        Me.TcardView.GridControl = Me.GridControl1
        Me.TcardView.Name = "TcardView"
        Me.TcardView.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TcardView.OptionsTiles.IndentBetweenGroups = 21
        Me.TcardView.OptionsTiles.IndentBetweenItems = 6
        Me.TcardView.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(4)
        Me.TcardView.OptionsTiles.ItemSize = New System.Drawing.Size(150, 114)
        Me.TcardView.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TcardView.OptionsTiles.Padding = New System.Windows.Forms.Padding(5)
        Me.TcardView.OptionsTiles.RowCount = 0
        Me.TcardView.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TcardView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.Status, DevExpress.Data.ColumnSortOrder.Ascending)})
        TableColumnDefinition1.Length.Value = 59.0R
        TableColumnDefinition2.Length.Value = 0.0R
        TableColumnDefinition3.Length.Value = 10.0R
        TableColumnDefinition4.Length.Value = 20.0R
        TableColumnDefinition5.Length.Value = 20.0R
        TableColumnDefinition6.Length.Value = 13.0R
        Me.TcardView.TileColumns.Add(TableColumnDefinition1)
        Me.TcardView.TileColumns.Add(TableColumnDefinition2)
        Me.TcardView.TileColumns.Add(TableColumnDefinition3)
        Me.TcardView.TileColumns.Add(TableColumnDefinition4)
        Me.TcardView.TileColumns.Add(TableColumnDefinition5)
        Me.TcardView.TileColumns.Add(TableColumnDefinition6)
        TableRowDefinition1.Length.Value = 22.0R
        TableRowDefinition2.Length.Value = 19.0R
        TableRowDefinition3.Length.Value = 19.0R
        TableRowDefinition4.Length.Value = 22.0R
        TableRowDefinition5.Length.Value = 19.0R
        Me.TcardView.TileRows.Add(TableRowDefinition1)
        Me.TcardView.TileRows.Add(TableRowDefinition2)
        Me.TcardView.TileRows.Add(TableRowDefinition3)
        Me.TcardView.TileRows.Add(TableRowDefinition4)
        Me.TcardView.TileRows.Add(TableRowDefinition5)
        TableSpan1.ColumnSpan = 3
        TableSpan1.RowIndex = 1
        TableSpan2.ColumnSpan = 3
        TableSpan3.ColumnSpan = 3
        TableSpan3.RowIndex = 3
        TableSpan4.ColumnSpan = 3
        TableSpan4.RowIndex = 2
        TableSpan5.ColumnIndex = 2
        TableSpan5.ColumnSpan = 3
        TableSpan5.RowIndex = 4
        TableSpan6.ColumnIndex = 5
        TableSpan6.RowSpan = 4
        Me.TcardView.TileSpans.Add(TableSpan1)
        Me.TcardView.TileSpans.Add(TableSpan2)
        Me.TcardView.TileSpans.Add(TableSpan3)
        Me.TcardView.TileSpans.Add(TableSpan4)
        Me.TcardView.TileSpans.Add(TableSpan6)
        Me.TcardView.TileSpans.Add(TableSpan5)
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement1.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement1.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement1.Column = Me.JobNo
        TileViewItemElement1.ColumnIndex = 1
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement1.Text = "JobNo"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement2.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement2.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement2.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement2.Column = Me.RegNo
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement2.RowIndex = 1
        TileViewItemElement2.Text = "RegNo"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement3.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement3.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement3.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement3.Column = Me.CusName
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement3.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileViewItemElement3.RowIndex = 3
        TileViewItemElement3.Text = "CusName"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement4.ColumnIndex = 3
        TileViewItemElement4.ImageOptions.Image = My.Resources.Resources.car_new
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Stretch
        TileViewItemElement4.Name = "Warranty"
        TileViewItemElement4.RowIndex = 1
        TileViewItemElement4.Text = ""
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ColumnIndex = 3
        TileViewItemElement5.ImageOptions.Image = My.Resources.Resources.ribbon
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Stretch
        TileViewItemElement5.Name = "Waiting"
        TileViewItemElement5.Text = ""
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ColumnIndex = 3
        TileViewItemElement6.ImageOptions.Image = My.Resources.Resources.hourglass1
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Stretch
        TileViewItemElement6.Name = "Loan"
        TileViewItemElement6.RowIndex = 2
        TileViewItemElement6.Text = ""
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.Column = Me.AccountNo
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement7.RowIndex = 2
        TileViewItemElement7.Text = "AccountNo"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement8.Column = Me.VhcStatus
        TileViewItemElement8.ColumnIndex = 4
        TileViewItemElement8.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.Name = "vhcElement"
        TileViewItemElement8.StretchVertical = True
        TileViewItemElement8.Text = "VhcStatus"
        TileViewItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.TextVisible = False
        TileViewItemElement8.Width = 3
        TileViewItemElement9.ColumnIndex = 3
        TileViewItemElement9.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        TileViewItemElement9.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement9.Name = "BumperRef"
        TileViewItemElement9.RowIndex = 3
        TileViewItemElement9.Text = ""
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ColumnIndex = 3
        TileViewItemElement10.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        TileViewItemElement10.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement10.Name = "BumperWai"
        TileViewItemElement10.RowIndex = 3
        TileViewItemElement10.Text = ""
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.ColumnIndex = 3
        TileViewItemElement11.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        TileViewItemElement11.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement11.Name = "BumperApp"
        TileViewItemElement11.RowIndex = 3
        TileViewItemElement11.Text = ""
        TileViewItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement12.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement12.ColumnIndex = 5
        TileViewItemElement12.Height = 100
        TileViewItemElement12.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement12.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement12.MaxWidth = 20
        TileViewItemElement12.Name = "workTypePanel"
        TileViewItemElement12.RowIndex = 1
        TileViewItemElement12.Text = ""
        TileViewItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement12.Width = 20
        TileViewItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement13.Appearance.Normal.Options.UseFont = True
        TileViewItemElement13.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement13.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement13.Column = Me.DateOut
        TileViewItemElement13.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement13.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement13.Name = "DateOutElement"
        TileViewItemElement13.RowIndex = 4
        TileViewItemElement13.Text = "Due:"
        TileViewItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement14.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement14.Appearance.Normal.Options.UseFont = True
        TileViewItemElement14.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement14.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement14.Column = Me.TimeOut
        TileViewItemElement14.ColumnIndex = 2
        TileViewItemElement14.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement14.Name = "TimeOutElement"
        TileViewItemElement14.RowIndex = 4
        TileViewItemElement14.Text = "TimeOut"
        TileViewItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        Me.TcardView.TileTemplate.Add(TileViewItemElement1)
        Me.TcardView.TileTemplate.Add(TileViewItemElement2)
        Me.TcardView.TileTemplate.Add(TileViewItemElement3)
        Me.TcardView.TileTemplate.Add(TileViewItemElement4)
        Me.TcardView.TileTemplate.Add(TileViewItemElement5)
        Me.TcardView.TileTemplate.Add(TileViewItemElement6)
        Me.TcardView.TileTemplate.Add(TileViewItemElement7)
        Me.TcardView.TileTemplate.Add(TileViewItemElement8)
        Me.TcardView.TileTemplate.Add(TileViewItemElement9)
        Me.TcardView.TileTemplate.Add(TileViewItemElement10)
        Me.TcardView.TileTemplate.Add(TileViewItemElement11)
        Me.TcardView.TileTemplate.Add(TileViewItemElement12)
        Me.TcardView.TileTemplate.Add(TileViewItemElement13)
        Me.TcardView.TileTemplate.Add(TileViewItemElement14)
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.FieldName = "Status"
        Me.Status.Name = "Status"
        Me.Status.Visible = True
        Me.Status.VisibleIndex = 3
        '
        'TileView1
        '
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        TableColumnDefinition7.Length.Value = 74.0R
        TableColumnDefinition8.Length.Value = 73.0R
        TableColumnDefinition9.Length.Value = 77.0R
        Me.TileView1.TileColumns.Add(TableColumnDefinition7)
        Me.TileView1.TileColumns.Add(TableColumnDefinition8)
        Me.TileView1.TileColumns.Add(TableColumnDefinition9)
        Me.TileView1.TileRows.Add(TableRowDefinition6)
        Me.TileView1.TileRows.Add(TableRowDefinition7)
        Me.TileView1.TileRows.Add(TableRowDefinition8)
        '
        'CardView1
        '
        Me.CardView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CardView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.CardView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CardView1.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CardView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.CardView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CardView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.CardView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.CardView1.Appearance.FilterCloseButton.Options.UseFont = True
        Me.CardView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.CardView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.CardView1.Appearance.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CardView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CardView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.CardView1.Appearance.FilterPanel.Options.UseFont = True
        Me.CardView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.CardView1.Appearance.ViewCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CardView1.Appearance.ViewCaption.Options.UseFont = True
        Me.CardView1.GridControl = Me.GridControl1
        Me.CardView1.Name = "CardView1"
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'WinExplorerView1
        '
        Me.WinExplorerView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.WinExplorerView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.WinExplorerView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.WinExplorerView1.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.WinExplorerView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.WinExplorerView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.WinExplorerView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.WinExplorerView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.WinExplorerView1.Appearance.FilterCloseButton.Options.UseFont = True
        Me.WinExplorerView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.WinExplorerView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.WinExplorerView1.Appearance.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.WinExplorerView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.WinExplorerView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.WinExplorerView1.Appearance.FilterPanel.Options.UseFont = True
        Me.WinExplorerView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.WinExplorerView1.Appearance.ViewCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.WinExplorerView1.Appearance.ViewCaption.Options.UseFont = True
        Me.WinExplorerView1.GridControl = Me.GridControl1
        Me.WinExplorerView1.Name = "WinExplorerView1"
        '
        'LayoutView1
        '
        Me.LayoutView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LayoutView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LayoutView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LayoutView1.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LayoutView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.LayoutView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LayoutView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.LayoutView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.LayoutView1.Appearance.FilterCloseButton.Options.UseFont = True
        Me.LayoutView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.LayoutView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.LayoutView1.Appearance.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LayoutView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LayoutView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.LayoutView1.Appearance.FilterPanel.Options.UseFont = True
        Me.LayoutView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.LayoutView1.Appearance.ViewCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LayoutView1.Appearance.ViewCaption.Options.UseFont = True
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Name = "LayoutViewCard1"
        '
        'TechTcard
        '
        Me.TechTcard.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TechName, Me.TimeIn, Me.JobStatus, Me.CurrentJob, Me.TimeAlloc, Me.TimeTaken, Me.IsTechIn})
        Me.TechTcard.ColumnSet.GroupColumn = Me.IsTechIn
        Me.TechTcard.GridControl = Me.GridControl1
        Me.TechTcard.Name = "TechTcard"
        Me.TechTcard.OptionsTiles.ColumnCount = 4
        Me.TechTcard.OptionsTiles.IndentBetweenGroups = 22
        Me.TechTcard.OptionsTiles.IndentBetweenItems = 12
        Me.TechTcard.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(4)
        Me.TechTcard.OptionsTiles.ItemSize = New System.Drawing.Size(225, 120)
        Me.TechTcard.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TechTcard.OptionsTiles.Padding = New System.Windows.Forms.Padding(2)
        Me.TechTcard.OptionsTiles.RowCount = 2
        Me.TechTcard.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.IsTechIn, DevExpress.Data.ColumnSortOrder.Ascending)})
        ItemTemplate1.Columns.Add(TableColumnDefinition10)
        ItemTemplate1.Columns.Add(TableColumnDefinition11)
        ItemTemplate1.Columns.Add(TableColumnDefinition12)
        TileViewItemElement15.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement15.Appearance.Normal.Options.UseFont = True
        TileViewItemElement15.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement15.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement15.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement15.Column = Me.TechName
        TileViewItemElement15.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement15.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement15.Text = "TechName"
        TileViewItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement16.Column = Me.CurrentJob
        TileViewItemElement16.ColumnIndex = 1
        TileViewItemElement16.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement16.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement16.Name = "CurrentJob"
        TileViewItemElement16.RowIndex = 1
        TileViewItemElement16.Text = "CurrentJob"
        TileViewItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        ItemTemplate1.Elements.Add(TileViewItemElement15)
        ItemTemplate1.Elements.Add(TileViewItemElement16)
        ItemTemplate1.Name = "techtcard"
        ItemTemplate1.Rows.Add(TableRowDefinition9)
        ItemTemplate1.Rows.Add(TableRowDefinition10)
        ItemTemplate1.Rows.Add(TableRowDefinition11)
        TableSpan7.ColumnSpan = 3
        TableSpan8.ColumnSpan = 3
        TableSpan8.RowIndex = 1
        ItemTemplate1.Spans.Add(TableSpan7)
        ItemTemplate1.Spans.Add(TableSpan8)
        Me.TechTcard.Templates.Add(ItemTemplate1)
        Me.TechTcard.TileColumns.Add(TableColumnDefinition13)
        Me.TechTcard.TileColumns.Add(TableColumnDefinition14)
        Me.TechTcard.TileColumns.Add(TableColumnDefinition15)
        TableRowDefinition12.Length.Value = 34.0R
        TableRowDefinition13.Length.Value = 32.0R
        TableRowDefinition14.Length.Value = 34.0R
        Me.TechTcard.TileRows.Add(TableRowDefinition12)
        Me.TechTcard.TileRows.Add(TableRowDefinition13)
        Me.TechTcard.TileRows.Add(TableRowDefinition14)
        TableSpan9.ColumnSpan = 3
        TableSpan10.ColumnSpan = 3
        TableSpan10.RowIndex = 1
        TableSpan11.ColumnSpan = 3
        TableSpan11.RowIndex = 2
        Me.TechTcard.TileSpans.Add(TableSpan9)
        Me.TechTcard.TileSpans.Add(TableSpan10)
        Me.TechTcard.TileSpans.Add(TableSpan11)
        TileViewItemElement17.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement17.Appearance.Normal.Options.UseFont = True
        TileViewItemElement17.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement17.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        TileViewItemElement17.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement17.Column = Me.TechName
        TileViewItemElement17.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement17.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement17.Text = "TechName"
        TileViewItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement18.Column = Me.CurrentJob
        TileViewItemElement18.ColumnIndex = 1
        TileViewItemElement18.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement18.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement18.Name = "CurrentJob"
        TileViewItemElement18.RowIndex = 1
        TileViewItemElement18.Text = "CurrentJob"
        TileViewItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement19.ColumnIndex = 2
        TileViewItemElement19.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement19.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement19.RowIndex = 2
        TileViewItemElement19.Text = ""
        TileViewItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        Me.TechTcard.TileTemplate.Add(TileViewItemElement17)
        Me.TechTcard.TileTemplate.Add(TileViewItemElement18)
        Me.TechTcard.TileTemplate.Add(TileViewItemElement19)
        '
        'TimeIn
        '
        Me.TimeIn.Caption = "Time In"
        Me.TimeIn.FieldName = "Time in"
        Me.TimeIn.Name = "TimeIn"
        Me.TimeIn.Visible = True
        Me.TimeIn.VisibleIndex = 1
        '
        'JobStatus
        '
        Me.JobStatus.Caption = "Status"
        Me.JobStatus.Name = "JobStatus"
        Me.JobStatus.Visible = True
        Me.JobStatus.VisibleIndex = 2
        '
        'TimeAlloc
        '
        Me.TimeAlloc.Caption = "Time Alloc"
        Me.TimeAlloc.FieldName = "Time Allocated"
        Me.TimeAlloc.Name = "TimeAlloc"
        Me.TimeAlloc.Visible = True
        Me.TimeAlloc.VisibleIndex = 4
        '
        'TimeTaken
        '
        Me.TimeTaken.Caption = "Time Taken"
        Me.TimeTaken.FieldName = "Time Taken"
        Me.TimeTaken.Name = "TimeTaken"
        Me.TimeTaken.Visible = True
        Me.TimeTaken.VisibleIndex = 5
        '
        'IsTechIn
        '
        Me.IsTechIn.FieldName = "IsTechIn"
        Me.IsTechIn.Name = "IsTechIn"
        Me.IsTechIn.Visible = True
        Me.IsTechIn.VisibleIndex = 6
        '
        'RadialMenu1
        '
        Me.RadialMenu1.Glyph = CType(resources.GetObject("RadialMenu1.Glyph"), System.Drawing.Image)
        Me.RadialMenu1.InnerRadius = 40
        Me.RadialMenu1.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportCsv), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExporttoExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCopyCell), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCopyRow2)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.Name = "RadialMenu1"
        '
        'btnExportCsv
        '
        Me.btnExportCsv.Caption = "Export to CSV"
        Me.btnExportCsv.CategoryGuid = New System.Guid("ff00e8c3-10a8-48cc-bbb4-e358b3e23e64")
        Me.btnExportCsv.CloseRadialMenuOnItemClick = True
        Me.btnExportCsv.Id = 0
        Me.btnExportCsv.ImageOptions.Image = CType(resources.GetObject("btnExportCsv.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportCsv.ImageOptions.LargeImage = CType(resources.GetObject("btnExportCsv.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExportCsv.Name = "btnExportCsv"
        '
        'btnExporttoExcel
        '
        Me.btnExporttoExcel.Caption = "Export to Excel"
        Me.btnExporttoExcel.CategoryGuid = New System.Guid("ff00e8c3-10a8-48cc-bbb4-e358b3e23e64")
        Me.btnExporttoExcel.Id = 1
        Me.btnExporttoExcel.ImageOptions.Image = CType(resources.GetObject("btnExporttoExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExporttoExcel.ImageOptions.LargeImage = CType(resources.GetObject("btnExporttoExcel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExporttoExcel.Name = "btnExporttoExcel"
        '
        'btnCopyCell
        '
        Me.btnCopyCell.Caption = "Copy Cell"
        Me.btnCopyCell.CategoryGuid = New System.Guid("2223f9fb-2ae9-4ed3-b0e5-c4f59aa8c5f4")
        Me.btnCopyCell.CloseRadialMenuOnItemClick = True
        Me.btnCopyCell.Id = 2
        Me.btnCopyCell.ImageOptions.Image = CType(resources.GetObject("btnCopyCell.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCopyCell.ImageOptions.LargeImage = CType(resources.GetObject("btnCopyCell.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCopyCell.Name = "btnCopyCell"
        '
        'btnPrint2
        '
        Me.btnPrint2.Caption = "Print"
        Me.btnPrint2.CloseRadialMenuOnItemClick = True
        Me.btnPrint2.Id = 5
        Me.btnPrint2.ImageOptions.Image = CType(resources.GetObject("btnPrint2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint2.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint2.Name = "btnPrint2"
        '
        'btnCopyRow2
        '
        Me.btnCopyRow2.Caption = "Copy Row"
        Me.btnCopyRow2.CloseRadialMenuOnItemClick = True
        Me.btnCopyRow2.Id = 6
        Me.btnCopyRow2.ImageOptions.Image = CType(resources.GetObject("btnCopyRow2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCopyRow2.ImageOptions.LargeImage = CType(resources.GetObject("btnCopyRow2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCopyRow2.Name = "btnCopyRow2"
        '
        'BarManager1
        '
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("Export", New System.Guid("ff00e8c3-10a8-48cc-bbb4-e358b3e23e64")), New DevExpress.XtraBars.BarManagerCategory("Other", New System.Guid("2223f9fb-2ae9-4ed3-b0e5-c4f59aa8c5f4"))})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnExportCsv, Me.btnExporttoExcel, Me.btnCopyCell, Me.btnPrint, Me.btnPrint2, Me.btnCopyRow2})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(478, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 200)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(478, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 200)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(478, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 200)
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.CategoryGuid = New System.Guid("ff00e8c3-10a8-48cc-bbb4-e358b3e23e64")
        Me.btnPrint.CloseRadialMenuOnItemClick = True
        Me.btnPrint.Id = 4
        Me.btnPrint.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint.Name = "btnPrint"
        '
        'pleasewait
        '
        Me.pleasewait.BackColor = System.Drawing.Color.Transparent
        Me.pleasewait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pleasewait.Image = CType(resources.GetObject("pleasewait.Image"), System.Drawing.Image)
        Me.pleasewait.Location = New System.Drawing.Point(23, 86)
        Me.pleasewait.Name = "pleasewait"
        Me.pleasewait.Size = New System.Drawing.Size(202, 76)
        Me.pleasewait.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pleasewait.TabIndex = 5
        Me.pleasewait.TabStop = False
        Me.pleasewait.Visible = False
        '
        'DmsReport
        '
        Me.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.pleasewait)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "DmsReport"
        Me.Size = New System.Drawing.Size(478, 200)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinExplorerView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechTcard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pleasewait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
