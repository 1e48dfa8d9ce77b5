''' <summary>
''' Edits a sales ledger note keyed by account and line number: loading fills fields 1 and 2 of a
''' "Note" record and swaps in what the read program returns, and saving passes that record to the
''' write program off the UI thread, then closes.
''' </summary>
Public Class frmSalesLedgerLedgerInvoiceNote
    Inherits TalvoTia.frmDmsBase

    Private _AccountNo As String
    Private _LineNo As String
    Sub New(ByVal AccountNo As String, ByVal LineNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _AccountNo = AccountNo
        _LineNo = LineNo


    End Sub

 
    Private Sub frmSalesLedgerLedgerInvoiceNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Note")
        dms.data("Note", 1) = _AccountNo
        dms.data("Note", 2) = _LineNo
        dms.record("Note") = dms.CallProg("WIN.SALES.LEDGER.NOTE.READ", dms.record("Note"))
    End Sub


    Private Async Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Await System.Threading.Tasks.Task.Run(Sub()
                                            dms.CallProg("WIN.SALES.LEDGER.NOTE.WRITE", dms.record("Note"))
                                        End Sub
                                            )
        ' Reached only after the write has completed.
        Me.Close()
    End Sub

End Class
