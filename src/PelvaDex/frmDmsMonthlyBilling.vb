''' <summary>
''' Raises monthly invoices when the billing button is clicked: it sends the Billing record to
''' WIN.DMS.MONTHLY.BILLING under a wait message, stores the reply in Result and closes the form.
''' </summary>
Public Class frmDmsMonthlyBilling
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmDmsMonthlyBilling_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnBilling_Click(sender As System.Object, e As System.EventArgs) Handles btnBilling.Click
        Try
            ' Nothing is raised unless the Billing record's first field has a value.
            If dms.data("Billing", 1, 0, 0) = "" Then
                Exit Sub
            End If

            dms.PleaseWait("Raising Monthly Invoices")
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.DMS.MONTHLY.BILLING", dms.record("Billing"))


            dms.PleaseWaitClear()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsMonthlyBilling_btnBilling_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
