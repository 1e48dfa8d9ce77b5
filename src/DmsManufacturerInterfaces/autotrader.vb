Imports TalvoTia
Imports DorleVo
Public Class autotrader
    Public Sub ShowAutoTraderSettings()
        Try
            ' Using disposes the form once the dialog closes, even if it throws.
            Using frmATSettings As New frmAutoTraderFeedSetup
                ' with previous base class I got multiple instances of forms being created as each base class loaded a new instance of 
                'application param
                'This new base class should not do this, 
                'lets wrap this in a using statement to ensure memory is released
                frmATSettings.ShowDialog()
                Return
            End Using
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as above; any error opening this dialog is shown to the user.
    ''' </summary>
    Public Sub ShowAutoTraderLeedsAPI()
        Try
            Using frmATAPI As New frmAutotraderLeadsAPI
                frmATAPI.ShowDialog()
                Return
            End Using
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
