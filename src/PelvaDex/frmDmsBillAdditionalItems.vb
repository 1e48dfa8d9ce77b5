''' <summary>
''' Lists the additional items for the current "Billing" record in a report grid and then invoices
''' them. Loading the report enables invoicing; picking a row passes its columns 4 and 8 to an
''' account-selection dialog and reloads the grid afterwards. Invoicing stores the program's reply
''' in the "Result" record and closes the form.
''' </summary>
Public Class frmDmsBillAdditionalItems

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.DMS.ADDITIONAL.INVOICE", dms.record("Billing"))
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Await populate()
    End Sub

    Private Async Function populate() As Task
        Await DmsReport1.PopulateCallAsync("WIN.DMS.ADDITIONAL.REPORT", dms.record("Billing"), False)
        ' Invoicing stays disabled until a report has loaded at least once.
        Me.btnInvoice.Enabled = True
    End Function

    Private Async Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        dms.CreateRecordOnly("Email")
        dms.data("Email", 1, 0, 0) = Me.DmsReport1.Item(rowNo, 4)
        dms.data("Email", 2, 0, 0) = Me.DmsReport1.Item(rowNo, 8)
        Using frm As New frmDmsBillAdditionalSelectAccount(dms.record("Email").StringVal)
            frm.ShowDialog()
        End Using
        ' Reloading shows any changes made in the dialog.
        Await populate()
    End Sub
End Class
