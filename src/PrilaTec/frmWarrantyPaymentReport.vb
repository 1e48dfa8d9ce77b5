''' <summary>
''' The form creates a "Report" record on load, then on each button click copies the user's branch
''' number and two of that record's fields into a "PARAM" record, which it sends to warrantyReport's
''' asynchronous call.
''' </summary>
Public Class frmWarrantyPaymentReport

    Private Sub frmWarrantyPaymentReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' getReport reads fields 2 and 3 of this record.
        dms.CreateRecordOnly("Report")
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' getReport is Async Sub, so it catches its own errors after its first await.
            getReport()
        Catch ex As Exception
            MsgBox("Error getting report: " & ex.Message)
        End Try

    End Sub

    Private Async Sub getReport()
        Try
            dms.CreateRecordOnly("PARAM")
            dms.data("PARAM", 1, 0, 0) = dmsuser.BranchNo
            ' PARAM keeps the order branch, Report field 2, then Report field 3.
            dms.data("PARAM", 2, 0, 0) = dms.data("Report", 1, 2, 0)
            dms.data("PARAM", 3, 0, 0) = dms.data("Report", 1, 3, 0)
            Await warrantyReport.PopulateCallAsync("WIN.WORKS.LIST.PAID.WARRANTY.CLAIM.NEW", dms.record("PARAM"), False)
        Catch ex As Exception
            MsgBox("Error getting report: " & ex.Message)
        End Try
    End Sub

End Class
