''' <summary>
''' Opens either retail toolkit form modally, disposing it afterwards and passing any exception's
''' message to WriteDiagnostics rather than letting it reach the caller.
''' </summary>
Public Class Retail

#Region " Diagnostics "

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

#End Region

    Public Sub ShowHeadOfficeToolkit()

        Try
            ' ShowDialog blocks until the form closes; Using then disposes it, so each call gets a
            ' fresh form.
            Using _frmRetailHeadOfficeToolkit As New frmRetailHeadOfficeToolkit
                _frmRetailHeadOfficeToolkit.ShowDialog()
            End Using

        Catch ex As Exception
            WriteDiagnostics("Retail_ShowHeadOfficeToolkit - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub ShowShopManagersToolkit()

        Try
            Using _frmRetailShopManagersToolkit As New frmRetailShopManagersToolkit
                _frmRetailShopManagersToolkit.ShowDialog()
            End Using

        Catch ex As Exception
            WriteDiagnostics("Retail_ShowShopManagersToolkit - Error: " & ex.Message)
        End Try

    End Sub

End Class
