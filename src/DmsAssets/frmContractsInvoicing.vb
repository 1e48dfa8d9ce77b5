' Builds a working "tmp" record holding the branch (field 1), an entered date (field 2) and a
' derived date (field 3). The date button lists candidates from that record and then enables
' invoicing. Invoicing sends the same record to the invoice program and prints an INVOICE document
' for each value returned in field 2 of the result.
Imports DmsObjects
Public Class frmContractsInvoicing
    Private Sub frmContractsInvoicing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dms.CreateRecordOnly("tmp")
        Dms.Data("tmp", 1) = dmsuser.BranchNo
    End Sub


    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click
        Dms.CreateRecordOnly("result")
        Dms.Record("result") = Dms.CallProg("WIN.CONTRACTS.INVOICE", Dms.Record("tmp"))

        Dms.PleaseWait("Printing Invoices...")

        Dim i As Integer = Dms.Dcount("result", 2)
        Dim Fns As New DmsObjects.Functions
        Dim j As Integer
        ' Runs zero times when the result's field 2 is empty.
        For j = 1 To i
            Fns.GetDocument("INVOICE", Dms.Data("result", 2, j), False, dmsuser.BranchNo, True, 5, 1, True)
        Next

        Dms.PleaseWaitClear()
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectDate.Click
        DmsReport1.PopulateCallAsync("WIN.CONTRACTS.INVOICE.LIST", Dms.Record("tmp"), False)
        btnInvoice.Enabled = True
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        btnSelectDate.Enabled = True
        ' An empty date stops here, so field 3 keeps any earlier value.
        If Dms.Data("tmp", 2) = "" Then Exit Sub
        Dim dtDate As Date = CDate(Dms.Oconv(Dms.Data("tmp", 2), "D4/"))
        ' Gives the 28th of the previous month: 15 March 2024 gives 28 February 2024, and a
        ' January date's month 0 rolls back to 28 December of the prior year.
        Dim dtEndDate As Date = DateSerial(Year(dtDate), Month(dtDate) - 1, 28)
        Dms.Data("tmp", 3) = Dms.Iconv(CStr(dtEndDate), "D")
    End Sub
End Class
