' Dialog that passes a caller-set credit amount into the embedded payment-method control and, once
' closed with OK or Cancel, reports the chosen payment type.
Imports DorleVo

Public Class frmCreditInvoicePaymentType

    ''' <summary>
    ''' Set this before showing the form, because Load and Shown copy it into the control's invoice
    ''' total.
    ''' </summary>
    Public Property CreditAmount As String = ""

    Public ReadOnly Property PaymentMethod As Integer
        Get
            Return DmsPaymentMethod1.PaymentType

        End Get
    End Property


    Private Sub BtnCredit_Click(sender As Object, e As EventArgs) Handles btnCredit.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub frmCreditInvoicePaymentType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DmsPaymentMethod1.InvoiceTotal = CreditAmount

    End Sub

    Private Sub frmCreditInvoicePaymentType_Shown() Handles MyBase.Shown
        DmsPaymentMethod1.InvoiceTotal = CreditAmount
    End Sub
End Class
