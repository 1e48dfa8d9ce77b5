''' <summary>
''' Collects one payment as a date and an amount, both read back as strings from positions 1 and 2
''' of the dms "Payment" entry. Add closes with DialogResult OK and Cancel closes with Cancel, so
''' the caller checks for OK before reading Date and Amount. Loading does nothing extra.
''' </summary>
Public Class frmVehicleStockPlanPayment
    Inherits TalvoTia.frmDmsBase

    Private Sub frmVehicleStockPlanPayment_Load(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
    Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
    Handles btnAdd.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Public ReadOnly Property [Date]() As String
        Get
            Return Me.dms.data("Payment", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Amount() As String
        Get
            Return Me.dms.data("Payment", 2, 0, 0)
        End Get
    End Property

End Class
