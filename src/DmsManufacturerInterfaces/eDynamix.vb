''' <summary>
''' Shows the eDynamix export form as a modal dialog and disposes it afterwards; any exception's
''' message appears in an exclamation message box rather than propagating.
''' </summary>
Public Class eDynamix
    Public Sub ShowFileExport()
        Try
            Dim frmExport As New frmEdynamixExport
            frmExport.ShowDialog()
            frmExport.Dispose()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
