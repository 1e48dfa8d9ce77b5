''' <summary>
''' Lists vehicle import results in a grid titled with the count passed in and sorted by the success
''' flag.
''' </summary>
Public Class FrmFailedReport

    Public Sub New(failedToImportVehicles As IList(Of VehicleImportServiceResult))
        InitializeComponent()
        Text = "Failed To Import " & failedToImportVehicles.Count & " Records"
        GridControl1.DataSource = failedToImportVehicles
        SortGridView()
    End Sub

    Private Sub SortGridView()
        GridView1.BeginSort()
        Try
            GridView1.ClearSorting()
            ' Ascending on a Boolean puts False before True, so unsuccessful rows come first.
            GridView1.Columns("Successfull").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Finally
            GridView1.EndSort()
        End Try
    End Sub
End Class

Public Class VehicleImportServiceResult

    Public Property Successfull As Boolean
    Public Property StockNo As String
    Public Property RegNo As String
    Public Property ErrorMessage As String

End Class
