''' <summary>
''' Shows nominal transactions for one invoice: the constructor starts an asynchronous table fill
''' keyed by the invoice number, then sets the caption.
''' </summary>
Public Class frmViewNominal

    Public Sub New(ByVal invoiceNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Not awaited, so the caption below may be set before the table fills.
        populate(invoiceNo)

        Me.Text = String.Concat("Nominal transaction report for invoice ", invoiceNo)

    End Sub

    Private Async Sub populate(ByVal invoiceNo)

        Dim invoiceInput As String
        ' For example, invoice 1234 becomes I1234.
        invoiceInput = "I" & invoiceNo
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 7, 0, 0) = invoiceInput
        Await tableTransactions.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", dms.record("tmp"), False)

        tableTransactions.Heading = "Nominal Transaction Report"

    End Sub

End Class
