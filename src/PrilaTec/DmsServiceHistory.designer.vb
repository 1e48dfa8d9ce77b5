<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsServiceHistory
    Inherits DorleVo.DmsReport

    'Control overrides dispose to clean up the component list.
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechTcard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseForeColor = True
        '
        'GridControl1
        '
        GridLevelNode1.RelationName = "Level1"
        GridLevelNode2.RelationName = "Level2"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2})
        Me.GridControl1.Size = New System.Drawing.Size(872, 416)
        '
        'GridView1.Appearance
        '
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        '
        'GridView1.OptionsBehavior
        '
        Me.GridView1.OptionsBehavior.AutoUpdateTotalSummary = False
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'GridView1.OptionsMenu
        '
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        '
        'GridView1.OptionsView
        '
        Me.GridView1.OptionsView.BestFitMaxRowCount = 200
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'TcardView.Appearance
        '
        Me.TcardView.Appearance.Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TcardView.Appearance.Group.Options.UseFont = True
        Me.TcardView.Appearance.Group.Options.UseTextOptions = True
        Me.TcardView.Appearance.Group.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TcardView.Appearance.ItemNormal.BackColor = System.Drawing.Color.PaleGreen
        Me.TcardView.Appearance.ItemNormal.BorderColor = System.Drawing.Color.Black
        Me.TcardView.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TcardView.Appearance.ItemNormal.Options.UseBorderColor = True
        '
        'TcardView.OptionsTiles
        '
        Me.TcardView.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TcardView.OptionsTiles.IndentBetweenGroups = 21
        Me.TcardView.OptionsTiles.IndentBetweenItems = 6
        Me.TcardView.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(4)
        Me.TcardView.OptionsTiles.ItemSize = New System.Drawing.Size(150, 95)
        Me.TcardView.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TcardView.OptionsTiles.Padding = New System.Windows.Forms.Padding(5)
        Me.TcardView.OptionsTiles.RowCount = 0
        Me.TcardView.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        '
        'TechTcard.OptionsTiles
        '
        Me.TechTcard.OptionsTiles.ColumnCount = 4
        Me.TechTcard.OptionsTiles.IndentBetweenGroups = 22
        Me.TechTcard.OptionsTiles.IndentBetweenItems = 12
        Me.TechTcard.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(4)
        Me.TechTcard.OptionsTiles.ItemSize = New System.Drawing.Size(225, 120)
        Me.TechTcard.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TechTcard.OptionsTiles.Padding = New System.Windows.Forms.Padding(2)
        Me.TechTcard.OptionsTiles.RowCount = 2
        '
        'DmsServiceHistory
        '
        Me.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseFont = True
        Me.Name = "DmsServiceHistory"
        Me.Size = New System.Drawing.Size(872, 416)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechTcard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
