<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VhcKanbanReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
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
        Me.colRegNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colJobNumber = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colVhcColourStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colAppointmentDate = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RptVhcJobs = New DevExpress.XtraGrid.GridControl()
        Me.VhcReportItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VhcTileView = New DevExpress.XtraGrid.Views.Tile.TileView()
        CType(Me.RptVhcJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VhcReportItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VhcTileView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colRegNo
        '
        Me.colRegNo.FieldName = "RegNo"
        Me.colRegNo.Name = "colRegNo"
        Me.colRegNo.Visible = True
        Me.colRegNo.VisibleIndex = 1
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 0
        '
        'colJobNumber
        '
        Me.colJobNumber.FieldName = "JobNumber"
        Me.colJobNumber.Name = "colJobNumber"
        Me.colJobNumber.Visible = True
        Me.colJobNumber.VisibleIndex = 6
        '
        'colModel
        '
        Me.colModel.FieldName = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 2
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 4
        '
        'colVhcColourStatus
        '
        Me.colVhcColourStatus.FieldName = "VhcColourStatus"
        Me.colVhcColourStatus.Name = "colVhcColourStatus"
        Me.colVhcColourStatus.Visible = True
        Me.colVhcColourStatus.VisibleIndex = 5
        '
        'colAppointmentDate
        '
        Me.colAppointmentDate.FieldName = "AppointmentDate"
        Me.colAppointmentDate.Name = "colAppointmentDate"
        Me.colAppointmentDate.Visible = True
        Me.colAppointmentDate.VisibleIndex = 3
        '
        'RptVhcJobs
        '
        Me.RptVhcJobs.DataSource = Me.VhcReportItemBindingSource
        Me.RptVhcJobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RptVhcJobs.Location = New System.Drawing.Point(0, 0)
        Me.RptVhcJobs.MainView = Me.VhcTileView
        Me.RptVhcJobs.Name = "RptVhcJobs"
        Me.RptVhcJobs.Size = New System.Drawing.Size(685, 411)
        Me.RptVhcJobs.TabIndex = 7
        Me.RptVhcJobs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.VhcTileView})
        '
        'VhcReportItemBindingSource
        '
        Me.VhcReportItemBindingSource.DataSource = GetType(PrilaTec.VhcReportItem)
        '
        'VhcTileView
        '
        Me.VhcTileView.Appearance.Group.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VhcTileView.Appearance.Group.Options.UseFont = True
        Me.VhcTileView.Appearance.Group.Options.UseTextOptions = True
        Me.VhcTileView.Appearance.Group.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VhcTileView.Appearance.Group.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VhcTileView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCustomerName, Me.colRegNo, Me.colModel, Me.colAppointmentDate, Me.colStatus, Me.colVhcColourStatus, Me.colJobNumber})
        Me.VhcTileView.ColumnSet.GroupColumn = Me.colStatus
        Me.VhcTileView.GridControl = Me.RptVhcJobs
        Me.VhcTileView.Name = "VhcTileView"
        Me.VhcTileView.OptionsBehavior.AllowMousePanning = False
        Me.VhcTileView.OptionsTiles.GroupTextPadding = New System.Windows.Forms.Padding(0, 10, -1, 25)
        Me.VhcTileView.OptionsTiles.IndentBetweenItems = 9
        Me.VhcTileView.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(5)
        Me.VhcTileView.OptionsTiles.ItemSize = New System.Drawing.Size(210, 110)
        Me.VhcTileView.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.Kanban
        Me.VhcTileView.OptionsTiles.Padding = New System.Windows.Forms.Padding(17)
        Me.VhcTileView.OptionsTiles.RowCount = 0
        Me.VhcTileView.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Me.VhcTileView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colStatus, DevExpress.Data.ColumnSortOrder.Ascending)})
        TableColumnDefinition1.Length.Value = 72.0R
        TableColumnDefinition2.Length.Value = 0.0R
        TableColumnDefinition3.Length.Value = 118.0R
        TableColumnDefinition4.Length.Value = 0.0R
        TableColumnDefinition5.Length.Value = 10.0R
        Me.VhcTileView.TileColumns.Add(TableColumnDefinition1)
        Me.VhcTileView.TileColumns.Add(TableColumnDefinition2)
        Me.VhcTileView.TileColumns.Add(TableColumnDefinition3)
        Me.VhcTileView.TileColumns.Add(TableColumnDefinition4)
        Me.VhcTileView.TileColumns.Add(TableColumnDefinition5)
        Me.VhcTileView.TileRows.Add(TableRowDefinition1)
        Me.VhcTileView.TileRows.Add(TableRowDefinition2)
        Me.VhcTileView.TileRows.Add(TableRowDefinition3)
        Me.VhcTileView.TileRows.Add(TableRowDefinition4)
        TableSpan1.ColumnSpan = 2
        TableSpan2.ColumnIndex = 1
        TableSpan2.ColumnSpan = 2
        TableSpan2.RowIndex = 1
        TableSpan3.ColumnSpan = 3
        TableSpan3.RowIndex = 2
        TableSpan4.ColumnSpan = 4
        TableSpan4.RowIndex = 3
        TableSpan5.ColumnIndex = 4
        TableSpan5.RowSpan = 4
        TableSpan6.ColumnIndex = 3
        TableSpan6.RowSpan = 3
        Me.VhcTileView.TileSpans.Add(TableSpan1)
        Me.VhcTileView.TileSpans.Add(TableSpan2)
        Me.VhcTileView.TileSpans.Add(TableSpan3)
        Me.VhcTileView.TileSpans.Add(TableSpan4)
        Me.VhcTileView.TileSpans.Add(TableSpan5)
        Me.VhcTileView.TileSpans.Add(TableSpan6)
        TileViewItemElement1.Column = Me.colRegNo
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement1.RowIndex = 1
        TileViewItemElement1.Text = "colRegNo"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement2.Column = Me.colCustomerName
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement2.RowIndex = 3
        TileViewItemElement2.Text = "colCustomerName"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement3.Column = Me.colJobNumber
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement3.Text = "colJobNumber"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement4.Column = Me.colModel
        TileViewItemElement4.ColumnIndex = 2
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement4.RowIndex = 2
        TileViewItemElement4.Text = "colModel"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement5.Column = Me.colStatus
        TileViewItemElement5.ColumnIndex = 3
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement5.Text = "colStatus"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement5.TextVisible = False
        TileViewItemElement6.Appearance.Normal.Options.UseBackColor = True
        TileViewItemElement6.Column = Me.colVhcColourStatus
        TileViewItemElement6.ColumnIndex = 4
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement6.RowIndex = 1
        TileViewItemElement6.StretchVertical = True
        TileViewItemElement6.Text = "colVhcColourStatus"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.TextVisible = False
        TileViewItemElement7.Column = Me.colAppointmentDate
        TileViewItemElement7.ColumnIndex = 2
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement7.Text = "colAppointmentDate"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement1)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement2)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement3)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement4)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement5)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement6)
        Me.VhcTileView.TileTemplate.Add(TileViewItemElement7)
        '
        'VhcKanbanReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RptVhcJobs)
        Me.Name = "VhcKanbanReport"
        Me.Size = New System.Drawing.Size(685, 411)
        CType(Me.RptVhcJobs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VhcReportItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VhcTileView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RptVhcJobs As DevExpress.XtraGrid.GridControl
    Friend WithEvents VhcTileView As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents CustomerName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents VhcReportItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCustomerName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colRegNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colAppointmentDate As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colVhcColourStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colJobNumber As DevExpress.XtraGrid.Columns.TileViewColumn

End Class
