''' <summary>
''' Opens one of three forms and returns when the user closes it, one method per form, each call
''' creating a fresh instance and disposing it afterwards.
''' </summary>
Public Class PaymentSenseSettings

    Public Sub ShowPaymentSenseSettings()
        Dim frmpayment As New frmPaymentSenseSetup
        frmpayment.ShowDialog()
        frmpayment.Dispose()
    End Sub


    Public Sub ShowPaymentSenseReport()
        Dim frmpayment As New frmPaymentSenseReport
        frmpayment.ShowDialog()
        frmpayment.Dispose()
    End Sub


    Public Sub ShowPayLinkSettings()
        Dim frmpayment As New frmPayLinkSettings
        frmpayment.ShowDialog()
        frmpayment.Dispose()
    End Sub

End Class
