''' <summary>
''' Shows the paid warranty claims report for the user's branch and, when a row is picked, fetches
''' that claim's details and closes with an OK result. Loading the report sends the branch number to
''' the report program. Picking a row reads the invoice, paid date and amounts, calls a second
''' program with the invoice number, and fills dmsData. Callers should read the public properties
''' only after an OK result, since they are set just before closing.
''' </summary>
Public Class frmWarrantyImport

    Public Property _invoiceNo As String
    Public Property _paidDate As String
    Public Property _paymentVal As String
    Public Property _vatVal As String
    Public Property dmsData As PrideRel.DynamicArray

    Private Sub DmsReport2_Load(sender As Object, e As EventArgs) Handles DmsReport2.Load
        LoadReconciliationReport()
    End Sub


    Private Sub LoadReconciliationReport()
        Try

            dms.CreateRecordOnly("ReconcileRec")
            dms.data("ReconcileRec", 1, 0, 0) = dmsuser.BranchNo
            Me.DmsReport2.PopulateCallAsync("WIN.WORKS.WARRANTY.PAID.CLAIMS.REPORT", dms.record("ReconcileRec"), False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmWarrantyImport_LoadReconciliationReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport2_RowSelected(ByVal RowNo As Integer) Handles DmsReport2.RowSelected
        Try
            _invoiceNo = DmsReport2.Item(RowNo, 0)
            _paidDate = DmsReport2.Item(RowNo, 3)
            ' Amounts are scaled by 100 and kept as text, so 12.34 becomes "1234".
            _paymentVal = DmsReport2.Item(RowNo, 5) * 100
            _vatVal = DmsReport2.Item(RowNo, 6) * 100

            dms.CreateRecordOnly("ClaimsData")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _invoiceNo
            ' The record returned for the invoice supplies fields 1 to 6, which are copied into
            ' dmsData below.
            dms.record("ClaimsData") = dms.CallProg("WIN.WORKS.WARRANTY.PAID.CLAIMS.DATA", dms.record("tmp"))

            dmsData = New PrideRel.DynamicArray
            dmsData.Insert(7, dms.data("ClaimsData", 1, 0, 0))
            dmsData.Insert(8, dms.data("ClaimsData", 2, 0, 0))
            dmsData.Insert(9, dms.data("ClaimsData", 3, 0, 0))
            dmsData.Insert(10, dms.data("ClaimsData", 4, 0, 0))
            dmsData.Insert(11, dms.data("ClaimsData", 5, 0, 0))
            dmsData.Insert(13, _invoiceNo)
            dmsData.Insert(14, dms.data("ClaimsData", 6, 0, 0))

            ' If any earlier step throws, the catch logs it and the dialog stays open without an
            ' OK result.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmWarrantyImport_DmsReport3_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
