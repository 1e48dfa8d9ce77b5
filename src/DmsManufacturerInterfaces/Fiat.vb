''' <summary>
''' Each method with a body opens one screen: it creates a new form and shows it modally, so the
''' call blocks until the user closes it, then disposes that form.
''' </summary>
Public Class Fiat


  Public Sub exportParts()
    With New frmFiatPartsExport()
      .ShowDialog()
      ' Any exception from Dispose is caught and discarded, so it never reaches the caller.
      Try
        .Dispose()
      Catch
      Finally
      End Try
    End With
  End Sub
  Public Sub setupFiat()
    With New frmFiatSetup()
      .ShowDialog()
      Try
        .Dispose()
      Catch
      Finally
      End Try
    End With
  End Sub
  Public Sub viewPrim2Errs()
    With New frmFiatPrim2Errs()
      .ShowDialog()
      Try
        .Dispose()
      Catch
      Finally
      End Try
    End With
  End Sub
  Public Sub csiReport()
    With New frmFiatCsi()
      .ShowDialog()
      Try
        .Dispose()
      Catch
      Finally
      End Try
    End With
  End Sub
  Public Sub ShowFgaTest()
  End Sub
  Public Sub ShowFgaUkLogs()
    With New frmFgaUkLog
      .ShowDialog()
      Try
        .Dispose()
      Catch
      Finally
      End Try
    End With
  End Sub
End Class
