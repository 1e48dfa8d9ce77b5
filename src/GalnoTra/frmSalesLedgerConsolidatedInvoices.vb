' Runs a consolidated invoice batch. It checks that a run date has been entered, adds the user's
' branch and staff numbers to the Data record and calls a server program. It then emails or prints
' each invoice the program returns, and closes the form.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Public Class frmSalesLedgerConsolidatedInvoices

    Private Sub frmSalesLedgerConsolidatedInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click

        ' Attribute 1 of the Data record holds the run date. If it is empty, the run stops before
        ' Result is created.
        If dms.data("Data", 1, 0, 0) = "" Then
            DmsMsgbox("Must Enter Date", MsgBoxStyle.Exclamation, "Consolidated Invoice Run")

            Exit Sub
        End If

        txtLog.Text = "Creating Consolidated Invoices ...."

        dms.CreateRecordOnly("Result")
        dms.data("Data", 2, 0, 0) = dmsuser.BranchNo
        dms.data("Data", 3, 0, 0) = dmsuser.StaffNo


        dms.record("Result") = dms.CallProg("WIN.SL.CONSOLIDATE.INVOICES", dms.record("Data"))

        ' A value of "0" in attribute 2 counts as failure, and the error message shows that same
        ' value.
        If dms.data("Result", 2, 0, 0) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Consolidated Invoice Run")

            Exit Sub

        End If

        Dim fns As New DmsObjects.Functions

        ' For each position i, attribute 2 of Result holds the invoice number and attribute 3
        ' holds its address. A blank address prints the invoice instead of emailing it.
        For i As Integer = 1 To dms.Dcount("Result", 2, 0)

            If dms.data("Result", 3, i, 0) <> "" Then
                txtLog.Text = "Emailing Invoice " & dms.data("Result", 2, i, 0) & " to " & dms.data("Result", 3, i, 0)

                fns.EmailDocument("INVOICE", dms.data("Result", 2, i, 0), CStr(dmsuser.BranchNo), dms.data("Result", 3, i, 0), "Consolidated Parts Invoice as at " & dms.dataDate("Data", 1, 0, 0), "Please find attached your consolidated parts invoice for the last period", True, "")
            Else
                txtLog.Text = "Printing Invoice " & dms.data("Result", 2, i, 0)

                fns.GetDocument("INVOICE", dms.data("Result", 2, i, 0), False, CStr(dmsuser.BranchNo), False, 5, 1, True)
            End If

        Next

        ' The form closes only once the loop finishes; both earlier exits leave it open.
        Me.Close()
    End Sub
End Class
