''' <summary>
''' Retail price list report form: Load stores the value "1" in a "Report" record, the report button
''' passes that record to the WIN.RETAIL.PRICE.LIST call on DmsReport, and selecting a result row
''' opens a product maintenance dialog for that row. Each handler catches its own exceptions and
''' logs them through WriteDiagnostics instead of raising them.
''' </summary>
Public Class frmRetailPriceList
    Inherits TalvoTia.fmDmsBaseReport

#Region "frmRetailPriceList_Load"
    Private Sub frmRetailPriceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        
            ' btnReport_Click reads this record, so Load must have run before a report is
            ' requested.
            dms.CreateRecordOnly("Report")
            dms.set_data("Report", 1, 0, 0, "1")
        
        Catch ex As Exception
            WriteDiagnostics("frmRetailPriceList_frmRetailPriceList_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

#Region "Panel1_Paint"
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

#End Region

#Region "btnReport_Click"
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            DmsReport.PopulateCallAsync("WIN.RETAIL.PRICE.LIST", dms.get_record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmRetailPriceList_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "DmsReport_RowSelected"
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Try
            ' Column 0 of the selected row is the value the maintenance form is opened with.
            Dim PARTS As New frmRetailProductMaintenance(DmsReport.Item(RowNo, 0))
            PARTS.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' once the dialog returns.
            PARTS.Dispose()
            PARTS = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmRetailPriceList_DmsReport_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
