' Shows vehicle health check jobs as tiles on a DevExpress kanban board with one column per
' status. Callers replace the whole list through ReportData. Each tile's sixth element is
' colour-coded by its text, and double-clicking a tile opens the job progress for the job number
' in its third element.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Tile

Public Class VhcKanbanReport

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent because it configures VhcTileView, which the designer
        ' code creates.
        InitKanban()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public WriteOnly Property ReportData() As List(Of VhcReportItem)
        Set(ByVal value As List(Of VhcReportItem))

            ' Bracketing the data source swap suspends view updates so the board is rebuilt once
            ' rather than on each change.
            VhcTileView.BeginDataUpdate()
            RptVhcJobs.DataSource = value
            VhcTileView.EndDataUpdate()
        End Set
    End Property

    Private Sub InitKanban()
        VhcTileView.OptionsKanban.ShowGroupBackground = DevExpress.Utils.DefaultBoolean.True
        ' Columns are added one by one in workflow order, from awaiting inspection through to
        ' complete.
        VhcTileView.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = VhcStatus.AwaitingInspection})
        VhcTileView.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = VhcStatus.AwaitingParts})
        VhcTileView.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = VhcStatus.AwaitingLabour})
        VhcTileView.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = VhcStatus.AwaitingAuthorisation})
        VhcTileView.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = VhcStatus.Complete})

    End Sub

    Private Sub VhcTileView_ItemDoubleClick(sender As Object, e As TileViewItemClickEventArgs) Handles VhcTileView.ItemDoubleClick
        Try
            ' Relies on the tile template keeping the job number at element index 2; a shorter
            ' template throws here and the error is shown in the message box below.
            Dim jobNumber = e.Item.Elements(2).Text
            If Not jobNumber.IsNullOrEmpty Then JobCard.DisplayJobProgress(jobNumber)
        Catch ex As Exception
            XtraMessageBox.Show($"Got an error while selecting a vhc job:{vbNewLine}{ex.Message}", "Oops!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub VhcTileView_ItemCustomize(sender As Object, e As TileViewItemCustomizeEventArgs) Handles VhcTileView.ItemCustomize

        Try
            ' The text "0", "1" or "2" selects green, red or orange. Other text keeps the default
            ' colour, and any error is swallowed so the tile still draws.
            Select Case e.Item.Elements(5).Text
                Case "0"
                    e.Item.Elements(5).Appearance.Normal.BackColor = Color.Green
                Case "1"
                    e.Item.Elements(5).Appearance.Normal.BackColor = Color.Red
                Case "2"
                    e.Item.Elements(5).Appearance.Normal.BackColor = Color.Orange
            End Select

        Catch
        End Try

    End Sub

End Class
