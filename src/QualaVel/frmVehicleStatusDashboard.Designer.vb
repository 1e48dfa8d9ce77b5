<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVehicleStatusDashboard
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmVehicleStatusDashboard))
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition2 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition3 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition4 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition5 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition4 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan1 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan2 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan3 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan4 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan5 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan6 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.MakeModel = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Price = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.daysInStock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Reg = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Colour = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.StockNumber = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.gridEnquiries = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.Status = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.enable = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.sort = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.grpPrepStatus = New DorleVo.DmsGroupControl()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.gridEnquiries, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grpPrepStatus, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), Windows.Forms.ImageListStreamer)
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
        'MakeModel
        '
        Me.MakeModel.Caption = "Make/Model"
        Me.MakeModel.FieldName = "makeModel"
        Me.MakeModel.Name = "MakeModel"
        Me.MakeModel.Visible = True
        Me.MakeModel.VisibleIndex = 3
        '
        'Price
        '
        Me.Price.Caption = "Retial Price"
        Me.Price.FieldName = "price"
        Me.Price.Name = "Price"
        Me.Price.Visible = True
        Me.Price.VisibleIndex = 4
        '
        'daysInStock
        '
        Me.daysInStock.Caption = "Days In Stock"
        Me.daysInStock.FieldName = "age"
        Me.daysInStock.Name = "daysInStock"
        Me.daysInStock.Visible = True
        Me.daysInStock.VisibleIndex = 5
        '
        'Reg
        '
        Me.Reg.Caption = "Reg"
        Me.Reg.FieldName = "reg"
        Me.Reg.Name = "Reg"
        Me.Reg.Visible = True
        Me.Reg.VisibleIndex = 1
        '
        'Colour
        '
        Me.Colour.Caption = "Colour"
        Me.Colour.FieldName = "colour"
        Me.Colour.Name = "Colour"
        Me.Colour.Visible = True
        Me.Colour.VisibleIndex = 2
        '
        'StockNumber
        '
        Me.StockNumber.Caption = "Stock Number"
        Me.StockNumber.FieldName = "stockId"
        Me.StockNumber.Name = "StockNumber"
        Me.StockNumber.OptionsEditForm.Caption = "Stock Number"
        Me.StockNumber.Visible = True
        Me.StockNumber.VisibleIndex = 0
        '
        'gridEnquiries
        '
        Me.gridEnquiries.AllowDrop = True
        Me.gridEnquiries.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.gridEnquiries.Anchor = CType(((Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Bottom) _
            Or Windows.Forms.AnchorStyles.Left) _
            Or Windows.Forms.AnchorStyles.Right, Windows.Forms.AnchorStyles)
        Me.gridEnquiries.EmbeddedNavigator.Buttons.Next.ImageIndex = 3
        Me.gridEnquiries.EmbeddedNavigator.Buttons.NextPage.ImageIndex = 4
        Me.gridEnquiries.EmbeddedNavigator.Buttons.Prev.ImageIndex = 2
        Me.gridEnquiries.EmbeddedNavigator.Buttons.PrevPage.ImageIndex = 1
        Me.gridEnquiries.Font = New Font("Tahoma", 9.25!)
        Me.gridEnquiries.Location = New Point(4, 7)
        Me.gridEnquiries.MainView = Me.TileView1
        Me.gridEnquiries.Name = "gridEnquiries"
        Me.gridEnquiries.Size = New Size(1282, 671)
        Me.gridEnquiries.TabIndex = 9
        Me.gridEnquiries.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1, Me.GridView1})
        '
        'TileView1
        '
        Me.TileView1.Appearance.Group.Font = New Font("Segoe UI Light", 18.0!)
        Me.TileView1.Appearance.Group.ForeColor = Color.Black
        Me.TileView1.Appearance.Group.Options.UseFont = True
        Me.TileView1.Appearance.Group.Options.UseForeColor = True
        Me.TileView1.Appearance.ItemHovered.BorderColor = Color.Red
        Me.TileView1.Appearance.ItemHovered.Options.UseBorderColor = True
        Me.TileView1.Appearance.ItemSelected.BorderColor = Color.Red
        Me.TileView1.Appearance.ItemSelected.Options.UseBorderColor = True
        Me.TileView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.StockNumber, Me.Reg, Me.Colour, Me.MakeModel, Me.Price, Me.daysInStock, Me.Status, Me.enable, Me.sort})
        Me.TileView1.ColumnSet.GroupColumn = Me.Status
        Me.TileView1.GridControl = Me.gridEnquiries
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsDragDrop.AllowDrag = True
        Me.TileView1.OptionsFind.AlwaysVisible = True
        Me.TileView1.OptionsFind.Condition = DevExpress.Data.Filtering.FilterCondition.Contains
        Me.TileView1.OptionsKanban.ShowGroupBackground = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileView1.OptionsLayout.Columns.RemoveOldColumns = False
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 26
        Me.TileView1.OptionsTiles.IndentBetweenItems = 5
        Me.TileView1.OptionsTiles.ItemPadding = New Padding(2)
        Me.TileView1.OptionsTiles.ItemSize = New Size(233, 114)
        Me.TileView1.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.Status, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.sort, DevExpress.Data.ColumnSortOrder.Ascending)})
        TableColumnDefinition1.Length.Value = 4.0R
        TableColumnDefinition2.Length.Value = 97.0R
        TableColumnDefinition3.Length.Value = 82.0R
        TableColumnDefinition4.Length.Value = 41.0R
        TableColumnDefinition5.Length.Value = 11.0R
        Me.TileView1.TileColumns.Add(TableColumnDefinition1)
        Me.TileView1.TileColumns.Add(TableColumnDefinition2)
        Me.TileView1.TileColumns.Add(TableColumnDefinition3)
        Me.TileView1.TileColumns.Add(TableColumnDefinition4)
        Me.TileView1.TileColumns.Add(TableColumnDefinition5)
        TableRowDefinition1.Length.Value = 19.0R
        TableRowDefinition2.Length.Value = 27.0R
        TableRowDefinition3.Length.Value = 16.0R
        TableRowDefinition4.Length.Value = 17.0R
        Me.TileView1.TileRows.Add(TableRowDefinition1)
        Me.TileView1.TileRows.Add(TableRowDefinition2)
        Me.TileView1.TileRows.Add(TableRowDefinition3)
        Me.TileView1.TileRows.Add(TableRowDefinition4)
        TableSpan1.ColumnIndex = 4
        TableSpan1.RowSpan = 4
        TableSpan2.RowSpan = 4
        TableSpan3.ColumnIndex = 1
        TableSpan3.ColumnSpan = 3
        TableSpan3.RowIndex = 1
        TableSpan4.ColumnIndex = 1
        TableSpan4.ColumnSpan = 3
        TableSpan4.RowIndex = 2
        TableSpan5.ColumnIndex = 2
        TableSpan5.ColumnSpan = 2
        TableSpan5.RowIndex = 3
        TableSpan6.ColumnIndex = 2
        TableSpan6.ColumnSpan = 2
        Me.TileView1.TileSpans.Add(TableSpan1)
        Me.TileView1.TileSpans.Add(TableSpan2)
        Me.TileView1.TileSpans.Add(TableSpan3)
        Me.TileView1.TileSpans.Add(TableSpan4)
        Me.TileView1.TileSpans.Add(TableSpan5)
        Me.TileView1.TileSpans.Add(TableSpan6)
        TileViewItemElement1.Column = Me.MakeModel
        TileViewItemElement1.ColumnIndex = 1
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement1.RowIndex = 1
        TileViewItemElement1.Text = "MakeModel"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.Column = Me.Price
        TileViewItemElement2.ColumnIndex = 1
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement2.RowIndex = 3
        TileViewItemElement2.Text = "Price"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement3.Appearance.Normal.Font = New Font("Tahoma", 7.25!)
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Column = Me.daysInStock
        TileViewItemElement3.ColumnIndex = 2
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement3.RowIndex = 3
        TileViewItemElement3.Text = "daysInStock"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement4.Appearance.Normal.BackColor = Color.Yellow
        TileViewItemElement4.Appearance.Normal.BackColor2 = Color.Yellow
        TileViewItemElement4.Appearance.Normal.BorderColor = Color.Black
        TileViewItemElement4.Appearance.Normal.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        TileViewItemElement4.Appearance.Normal.ForeColor = Color.Black
        TileViewItemElement4.Appearance.Normal.Options.UseBackColor = True
        TileViewItemElement4.Appearance.Normal.Options.UseBorderColor = True
        TileViewItemElement4.Appearance.Normal.Options.UseFont = True
        TileViewItemElement4.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement4.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement4.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement4.Column = Me.Reg
        TileViewItemElement4.ColumnIndex = 2
        TileViewItemElement4.Height = 15
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement4.Text = "Reg"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement4.Width = 60
        TileViewItemElement5.Column = Me.Colour
        TileViewItemElement5.ColumnIndex = 1
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement5.RowIndex = 2
        TileViewItemElement5.Text = "Colour"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.Appearance.Normal.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement6.Appearance.Normal.Options.UseFont = True
        TileViewItemElement6.Column = Me.StockNumber
        TileViewItemElement6.ColumnIndex = 1
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement6.Text = "StockNumber"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement7.Appearance.Normal.Font = New Font("Arial", 20.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement7.Appearance.Normal.ForeColor = Color.White
        TileViewItemElement7.Appearance.Normal.Options.UseFont = True
        TileViewItemElement7.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement7.Column = Me.daysInStock
        TileViewItemElement7.ColumnIndex = 4
        TileViewItemElement7.Height = 100
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement7.RowIndex = 1
        TileViewItemElement7.Text = "daysInStock"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement7.Width = 5
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        Me.TileView1.TileTemplate.Add(TileViewItemElement5)
        Me.TileView1.TileTemplate.Add(TileViewItemElement6)
        Me.TileView1.TileTemplate.Add(TileViewItemElement7)
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.FieldName = "status"
        Me.Status.Name = "Status"
        Me.Status.Visible = True
        Me.Status.VisibleIndex = 6
        '
        'enable
        '
        Me.enable.Caption = "enable"
        Me.enable.FieldName = "enable"
        Me.enable.Name = "enable"
        '
        'sort
        '
        Me.sort.Caption = "sort"
        Me.sort.FieldName = "sort"
        Me.sort.Name = "sort"
        Me.sort.OptionsEditForm.ColumnSpan = 8
        Me.sort.OptionsEditForm.UseEditorColRowSpan = False
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.GridControl = Me.gridEnquiries
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Stage"
        Me.GridColumn1.FieldName = "Stage"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Enquiry No"
        Me.GridColumn2.FieldName = "Ref"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 107
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Customer"
        Me.GridColumn3.FieldName = "Customer"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 303
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Type"
        Me.GridColumn4.FieldName = "Type"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 303
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Next Contact"
        Me.GridColumn5.FieldName = "Next Contact"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 157
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Reason"
        Me.GridColumn6.FieldName = "Reason"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 453
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Bottom) _
            Or Windows.Forms.AnchorStyles.Left) _
            Or Windows.Forms.AnchorStyles.Right, Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.gridEnquiries)
        Me.GroupControl1.Controls.Add(Me.grpPrepStatus)
        Me.GroupControl1.Location = New Point(0, 38)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New Padding(2)
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New Size(1298, 680)
        Me.GroupControl1.TabIndex = 14
        '
        'grpPrepStatus
        '
        Me.grpPrepStatus.Anchor = CType(((Windows.Forms.AnchorStyles.Bottom Or (Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right)) _
            Or Windows.Forms.AnchorStyles.Left) _
            Or Windows.Forms.AnchorStyles.Right, Windows.Forms.AnchorStyles)
        Me.grpPrepStatus.Appearance.BackColor = Color.AliceBlue
        Me.grpPrepStatus.Appearance.Options.UseBackColor = True
        Me.grpPrepStatus.AppearanceCaption.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        Me.grpPrepStatus.AppearanceCaption.ForeColor = Color.White
        Me.grpPrepStatus.AppearanceCaption.Options.UseFont = True
        Me.grpPrepStatus.AppearanceCaption.Options.UseForeColor = True
        Me.grpPrepStatus.Location = New Point(5, 378)
        Me.grpPrepStatus.Name = "grpPrepStatus"
        Me.grpPrepStatus.Padding = New Padding(2)
        Me.grpPrepStatus.Size = New Size(1286, 300)
        Me.grpPrepStatus.TabIndex = 10
        Me.grpPrepStatus.Text = "Prep Status"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 7
        Me.DmsLookup2.Appearance.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "dashSettings"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New Point(250, 8)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "STOCK.DASHBOARD.FILTERS"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New Size(247, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 20
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Visible = False
        Me.DmsLookup2.Vmc = 0
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 1
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New Point(4, 7)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "branch"
        Me.DmsBranchList1.Size = New Size(224, 25)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 17
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right), Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New Point(1150, 8)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New Size(143, 22)
        Me.DmsButton1.TabIndex = 16
        Me.DmsButton1.Text = "Close PDI"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.DmsButton1.Visible = False
        '
        'frmVehicleStatusDashboard
        '
        Me.Appearance.BackColor = Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(1298, 728)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleStatusDashboard.IconOptions.Icon"), Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleStatusDashboard.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleStatusDashboard"
        Me.Text = "Prep Board"
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.gridEnquiries, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grpPrepStatus, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridEnquiries As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents StockNumber As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Reg As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Colour As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents MakeModel As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Price As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents daysInStock As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Status As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents enable As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents sort As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents grpPrepStatus As DorleVo.DmsGroupControl
End Class
