' Builds a "Details" record from the constructor arguments in fields 1 to 7, and on Pay adds the
' user's staff and branch numbers as fields 9 and 10. It refuses to send while field 8 is empty,
' then passes the record to WIN.PARTS.CASH.ACCOUNT.PAYMENT. The form closes after any reply,
' showing field 2 of the reply first unless field 1 is "1". Errors only reach diagnostics.
Imports DorleVo

Public Class frmCashAccountTransaction

  Public Sub New(AccountNo As String, InvoiceNo As String, [Date] As String, Amount As String, Branch As String, Dept As String, Outstanding As String)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Every handler below reads or extends this record, so it must exist before the fields are
    ' set.
    dms.CreateRecordOnly("Details")
    dms.data("Details", 1, 0, 0) = AccountNo
    dms.data("Details", 2, 0, 0) = InvoiceNo
    dms.dataDate("Details", 3, 0, 0) = [Date]
    dms.datamr2("Details", 4, 0, 0) = Amount
    dms.data("Details", 5, 0, 0) = Branch
    dms.data("Details", 6, 0, 0) = Dept
    dms.datamr2("Details", 7, 0, 0) = Outstanding

  End Sub

  Private Sub frmCashAccountTransaction_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Try

      DmsPaymentMethod1.AllowDirectPosting = False

    Catch ex As Exception
      WriteDiagnostics("frmCashAccountTransaction_frmCashAccountTransaction_Load - Error: " & ex.Message, Nothing)

    End Try

  End Sub
  Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click

    Try

      ' These are stamped at click time, so they reflect the current user when the record is sent.
      dms.data("Details", 9, 0, 0) = dmsuser.StaffNo
      dms.data("Details", 10, 0, 0) = CStr(dmsuser.BranchNo)

      If dms.data("Details", 8, 0, 0) = "" Then
        Call clsDmsData.DmsMsgbox("Must choose a payment method!", MsgBoxStyle.Exclamation, "Pay Cash Account")
        Exit Sub
      End If

      dms.CreateRecordOnly("Result")

      ' The reply replaces Result, with field 1 as status and field 2 as message text.
      dms.record("Result") = dms.CallProg("WIN.PARTS.CASH.ACCOUNT.PAYMENT", dms.record("Details"))

      If dms.data("Result", 1, 0, 0) = "1" Then
        Me.Close()

      Else
        Call clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Pay Cash Account")

        ' The form closes on failure too, so a retry means reopening it.
        Me.Close()

      End If

    Catch ex As Exception
      WriteDiagnostics("frmCashAccountTransaction_btnPay_Click - Error: " & ex.Message, Nothing)

    End Try

  End Sub
  Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

    Me.Close()

  End Sub

  Private Sub btnCopyInvoice_Click(sender As Object, e As EventArgs) Handles btnCopyInvoice.Click
    Try

      Dim objFunctions As New DmsObjects.Functions

      ' This uses the invoice number stored in field 2 by the constructor.
      objFunctions.GetDocument("INVOICE", dms.data("Details", 2, 0, 0), True, dmsuser.BranchNo, True, 5, 1, True)

    Catch ex As Exception
      WriteDiagnostics("frmCashAccountTransaction_btnCopyInvoice_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub
End Class
