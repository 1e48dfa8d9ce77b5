''' <summary>
''' Once loaded, the form exposes its text box through the public infoWindow field and logs any load
''' error.
''' </summary>
Public Class frmCtmInfo
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stays Nothing until the Load handler runs, so read it only after the form loads.
    ''' </summary>
    Public infoWindow As System.Windows.Forms.TextBox

    Private Sub frmCtmInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            infoWindow = txtCtmInfo '--Observe this
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCtmInfo.frmCtmInfo_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
