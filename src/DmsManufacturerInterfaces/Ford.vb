''' <summary>
''' Opens each Ford dialog form modally and releases it once the user closes it. Every method
''' repeats one sequence: create a new form, block on ShowDialog until it closes, call Dispose
''' inside a Try whose empty Catch swallows any exception, then clear the local reference. No state
''' is shared, so each call gets a fresh form.
''' </summary>
Public Class Ford
    Public Sub ShowFordConfig()
        Dim ford As New frmFordConfig
        ford.ShowDialog()
        ' A form shown with ShowDialog is hidden, not disposed, when closed, so Dispose is called
        ' here explicitly.
        Try
            ford.Dispose()
        Catch
        End Try

        ford = Nothing
    End Sub
    Public Sub FordInvoiceReport()
        Dim report As New frmFordInvoiceReport
        report.ShowDialog()
        Try
            report.Dispose()
        Catch
        End Try
        report = Nothing
    End Sub
    Public Sub FordGWEUtilities()
        Dim ford As New frmFordGWEUtilities
        ford.ShowDialog()
        Try
            ford.Dispose()
        Catch
        End Try
        ford = Nothing
    End Sub
    Public Sub FordFSAUtilities()
        Dim ford As New frmFordFSAUtilities
        ford.ShowDialog()
        Try
            ford.Dispose()
        Catch
        End Try
        ford = Nothing
    End Sub
    Public Sub FordRetailUtilities()
        Dim ford As New frmFordRetailUtilities
        ford.ShowDialog()
        Try
            ford.Dispose()
        Catch
        End Try
        ford = Nothing
    End Sub
    Public Sub FordLDSUtilities()
        Dim ford As New frmFordLDSUtilities
        ford.ShowDialog()
        Try
            ford.Dispose()
        Catch
        End Try
        ford = Nothing
    End Sub
    Public Sub FordFCJDisplay()
        Dim fcj As New frmFordFCJDisplay
        fcj.ShowDialog()
        Try
            fcj.Dispose()
        Catch
        End Try
        fcj = Nothing
    End Sub
    Public Sub FordVLMDisplay()
        ' This entry point opens frmFordVLMSetup.
        Dim vlmDisplay As New frmFordVLMSetup

        vlmDisplay.ShowDialog()

        Try
            vlmDisplay.Dispose()

        Catch
        End Try

        vlmDisplay = Nothing

    End Sub
End Class
