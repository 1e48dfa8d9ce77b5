' Dialog that collects a VAT turnover amount and passes it to the caller through VatTurnover;
' Close refuses to exit until an amount is present.
Imports DmsObjects
Imports DorleVo

Public Class frmNominalLedgerJournalVatTurnover

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If dms.data("Vat", 1, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Must enter a turnover amount for VAT return!", MsgBoxStyle.Exclamation, "Add to VAT Return")
            ' Resetting DialogResult to None keeps a modal dialog open after this click, so the
            ' user can still enter the amount.
            Me.DialogResult = DialogResult.None
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the same value that btnClose_Click checks, on each call.
    ''' </summary>
    Public ReadOnly Property VatTurnover As String
        Get
            Return dms.data("Vat", 1, 0, 0)
        End Get
    End Property

    Private Sub frmNominalLedgerJournalVatTurnover_Load(sender As Object, e As EventArgs) Handles Me.Load
        BringToFront()
    End Sub
End Class
