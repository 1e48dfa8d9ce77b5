''' <summary>
''' Shows the hire system main form as a modal dialog and reports any exception in an exclamation
''' message box.
''' </summary>
Public Class Hire

    Public Sub DisplayHireMenu()
        Try
            Using frm As New frmHireSystemMain
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Hire System")
        End Try

    End Sub

End Class
