' Creates a Report record dated today when the form opens, fills rptBilling from that record on
' request, then hands the same record to the invoice program and closes.
Imports Plugins.Master

Public Class frmDmsTransactionBilling : Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("Report")
        dms.dataDate("Report") = Now.ToShortDateString
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub DmsLabel1_Click(sender As Object, e As EventArgs) Handles DmsLabel1.Click

    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        rptBilling.PopulateCallAsync("WIN.DMS.TRANSACTION.BILLING.REPORT", dms.record("Report"), False)
        ' Invoicing is enabled here, after a report has been requested.
        btnInvoice.Enabled = True
    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        ' Passes the same Report record that the report used.
        dms.CallProg("WIN.DMS.TRANSACTION.BILLING.INVOICE", dms.record("Report"))
        Close()
    End Sub
End Class
