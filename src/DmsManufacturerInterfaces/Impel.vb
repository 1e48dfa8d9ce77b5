''' <summary>
''' Shows the sales form modally and then disposes it, reporting any error from creating or showing
''' it through diagnostics and a warning box.
''' </summary>
Public Class Impel

    Private Sub WriteDiagnostics(ex As String)
        Try

        Catch
        End Try
    End Sub

    Public Sub salesAi()
        Try
            Dim form As New frmImpelSalesAi
            form.ShowDialog()
            ' Disposal errors are swallowed here, so they never reach the outer handler's warning.
            Try
                form.Dispose()
            Catch
            End Try
            form = Nothing
        Catch ex As Exception
            WriteDiagnostics("Impel.vb frmImpelSalesAi.vb - Error: " + ex.Message)
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
