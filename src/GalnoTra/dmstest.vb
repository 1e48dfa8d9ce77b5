''' <summary>
''' Shows the test report form modally, then disposes it when closed.
''' </summary>
Public Class dmstest
    Public Sub TestReport()
        Dim oTestReport As frmTestReport
        oTestReport = New frmTestReport
        oTestReport.ShowDialog()
        oTestReport.Dispose()
    End Sub
End Class
