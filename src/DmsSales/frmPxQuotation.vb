' Fetches a valuation for the registration held in the "Input" record and shows the result in the
' "Output" record. Load prepares both records. The quote button awaits GetValuationAsync, which
' copies Input fields 1 and 2 into a temporary record, sends it to "WIN.VEHICLE.VALUATION" and
' maps the reply into Output.
Imports PrideRel

Public Class frmPxQuotation

    Private Sub frmPxQuotation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' GetValuationAsync reads Input and writes Output. Any exception from creating these
            ' records is swallowed.
            dms.CreateRecordOnly("Input")
            dms.CreateRecordOnly("Output")
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub btnQuote_Click(sender As Object, e As EventArgs) Handles btnQuote.Click
        Try
            Await GetValuationAsync()
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Cannot Quote", MsgBoxStyle.Exclamation, ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Async Function GetValuationAsync() As System.Threading.Tasks.Task
        ' Only field 1 is checked, so an empty field 2 is still sent.
        If dms.data("Input", 1) = "" Then
            clsDmsData.DmsMsgbox("Cannot Quote", MsgBoxStyle.Exclamation, "Registration number is empty")
            Exit Function
        End If
        dms.CreateRecordOnly("CapResult")
        dms.CreateRecordOnly("CapTemp")
        dms.data("CapTemp", 1) = dms.data("Input", 1)
        dms.data("CapTemp", 2) = dms.data("Input", 2)
        dms.record("CapResult") = Await dms.CallProgAsync("WIN.VEHICLE.VALUATION", dms.record("CapTemp"))
        dms.data("Output", 1) = dms.data("CapResult", 1)
        ' Reply fields 2 to 4 are mapped in reverse order: CapResult 4 goes to Output 2, CapResult
        ' 3 to Output 3, and CapResult 2 to Output 4.
        dms.data("Output", 2) = dms.data("CapResult", 4)
        dms.data("Output", 3) = dms.data("CapResult", 3)
        dms.data("Output", 4) = dms.data("CapResult", 2)
    End Function
End Class
