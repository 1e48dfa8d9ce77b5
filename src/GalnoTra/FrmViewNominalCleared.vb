Public Class FrmViewNominalCleared
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal invoiceNo As String)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Call Populate(invoiceNo)
        'Add any initialization after the InitializeComponent() call.
        Call Populate(invoiceNo)
        Me.Text = "Nominal transaction report for invoice " + invoiceNo

    End Sub
    Private Async Sub Populate(ByVal invoiceNo)
        ' The invoice number gets an "I" prefix and goes in field 7 of the request, e.g. 1234
        ' becomes I1234.
        Dim str As String = "I" & invoiceNo
        Me.dms.CreateRecordOnly("tmp")
        Me.dms.data("tmp", 7, 0, 0) = str
        Await Me.DmsReport1.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", Me.dms.record("tmp"), False)

        Me.DmsReport1.Heading = "Nominal Transaction Report"

    End Sub

End Class
