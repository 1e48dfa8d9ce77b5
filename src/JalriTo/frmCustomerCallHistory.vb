' Shows one customer's call history in a grid and opens a call's linked item when a row is
' selected. The constructor stores the customer id, the Load handler puts it into a search record
' and asks the grid to fill itself from the server, and the row handler launches the selected
' row's item. Errors are logged, not raised.
Imports DorleVo
Imports TalvoTia.modBaseFunctions
Imports TalvoTia.clsData
Friend Class frmCustomerCallHistory

    Dim customerid As String
    Dim cBox As Boolean = False

    Public Sub New(custid As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Must be set here, before Load runs, because the Load handler builds its search from this
        ' id.
        customerid = custid

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmCustomerCallHistory_Load(sender As Object, e As EventArgs) Handles Me.Load
        '  load records for given customer id  - grid set to autofill
        Try
            dms.createrecord("callHist", "PARAMETERS", "JUNK", clsDmsData.ReadAction.Search)
            ' The customer id goes into the callHist parameter record, which is then passed to the
            ' grid's query.
            dms.set_data("callHist", 1, 0, 0, customerid)

            grdCallHistory.PopulateCallAsync("WIN.GET.CUSTOMER.CALL.HISTORY", dms.record("callHist"), False)
            grdCallHistory.Splits(0).DisplayColumns(3).Width = 400


            If cBox Then
                Me.ControlBox = True
            End If
            Me.Tag = dms.record("Customer").StringVal

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerCallHistory.frmCustomerCallHistory_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub grdCallHistory_RowSelected(RowNo As Integer) Handles grdCallHistory.RowSelected

        Try
            ' Process.Start opens the text in column 9 with its associated program; a missing or
            ' empty target only gets logged.
            Process.Start(grdCallHistory.Item(RowNo, 9))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerCallHistory.grdCallHistory_RowSelected - Error: " & ex.Message, Nothing)

        End Try
    End Sub


End Class
