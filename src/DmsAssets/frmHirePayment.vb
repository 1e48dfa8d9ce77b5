''' <summary>
''' Collects and posts a payment for one agreement. The constructor starts a new "Payment" record
''' holding the agreement number and amount. Confirming requires fields 1 and 2, adds the user's
''' staff and branch numbers, and passes the record to WIN.HIRE.POST.PAYMENT, whose reply is stored
''' in "Result".
''' </summary>
Public Class frmHirePayment

    Private _AgreementNo As String

    Sub New(ByVal AgreementNo As String, ByVal amount As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _AgreementNo = AgreementNo
        ' Creates the record before fields 3 and 2 are written into it.
        dms.CreateRecordOnly("Payment")

        dms.data("Payment", 3) = AgreementNo
        dms.datamr2("Payment", 2) = amount
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmHirePayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DmsPaymentMethod1.DisableInvoiceBox()
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        If dms.data("Payment", 1) = "" Or dms.data("Payment", 2) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Payment type and amount must be entered!", vbExclamation, "Payment")
            ' None keeps the dialog open so the user can correct the entry.
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        dms.data("Payment", 5) = dmsuser.StaffNo
        dms.data("Payment", 6) = dmsuser.BranchNo
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.HIRE.POST.PAYMENT", dms.record("Payment"))
        ' A "0" in field 1 means the post failed, with the message in field 2; the OK set earlier
        ' is reset to None.
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), vbExclamation, "Payment")
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
