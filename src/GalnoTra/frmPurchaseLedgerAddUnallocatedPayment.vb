' Dialog that gathers a reference and an amount in field 1 and field 2 of the "UnalPay" record of
' dms. The Reference and Amount properties read those fields back, and Amount can also write field
' 2.
Option Strict Off
Option Explicit On
Public Class frmPurchaseLedgerAddUnallocatedPayment
    Inherits TalvoTia.frmDmsBase

    Public ReadOnly Property Reference() As String
        Get
            Return dms.data("UnalPay", 1)
        End Get
    End Property

    Public Property Amount() As String
        Get
            Return dms.datamr2("UnalPay", 2)
        End Get
        Set(ByVal Value As String)
            dms.datamr2("UnalPay", 2) = Value
        End Set
    End Property

    Private Sub frmPurchaseLedgerAddUnallocatedPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Field 2 is blanked on every load so an earlier amount does not carry over; field 1 keeps
        ' its value.
        dms.data("UnalPay", 2) = ""

    End Sub
    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOk.Click

        ' Only OK swaps an empty reference for "No ref"; Cancel closes with field 1 left as it is.
        If dms.data("UnalPay", 1) = "" Then
            dms.data("UnalPay", 1) = "No ref"
        End If
        Me.Close()

    End Sub

End Class
