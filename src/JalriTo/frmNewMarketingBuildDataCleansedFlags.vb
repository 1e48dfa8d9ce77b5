' Dialog that keeps a Flags string in the inherited dms data under the key "Flags" and, on OK,
' raises Add with itself so subscribers can read Flags. Failures are logged through
' WriteDiagnostics and never rethrown.
Imports TalvoTia
Imports DorleVo
Public Class frmNewMarketingBuildDataCleansedFlags
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Subscribers get this form instance and read Flags from it.
    ''' </summary>
    Public Event Add(ByVal frm As frmNewMarketingBuildDataCleansedFlags)
    Private Sub frmNewMarketingBuildDataCleansedFlags_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Public Property Flags As String
        Get
            Try
                Return dms.data("Flags")
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildDataCleansedFlags.Flags - Error: " & ex.Message)
                ' A failed read yields Nothing, so callers must allow for it.
                Return Nothing
            End Try
        End Get
        Set(ByVal value As String)
            Try
                dms.data("Flags") = value
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildDataCleansedFlags.Flags - Error: " & ex.Message)
            End Try
        End Set
    End Property


    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Try
            ' An exception thrown by any Add handler is caught below and only logged.
            RaiseEvent Add(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildDataCleansedFlags.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
