''' <summary>
''' Shows one customer's audit report: the constructor keeps the id, and on load that id becomes
''' field 1 of a scratch record passed to an asynchronous report call.
''' </summary>
Public Class frmCustomerAudit
    Inherits TalvoTia.frmDmsBase
    Dim _CustomerId As String
    Sub New(CustomerId As String)
        InitializeComponent()
        _CustomerId = CustomerId
    End Sub

    Private Sub frmCustomerAudit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _CustomerId
            DmsReport1.PopulateCallAsync("WIN.VIEW.CUSTOMER.AUDIT", dms.record("tmp"))
        Catch ex As Exception
            ' Errors are logged rather than rethrown, so the form still opens.
            WriteDiagnostics("JalriTo.frmCustomerAudit.frmCustomerAudit_Load - Error: " & ex.Message)
        End Try
    End Sub
End Class
