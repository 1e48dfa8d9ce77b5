' Fetches the user's branch AutoTrader stock export settings into the "atFeedSettings" record on
' load and writes that record back when Close is clicked. The settingsLoaded flag ties the
' handlers together, so a failed load skips the save.
Imports TalvoTia


Public Class frmAutoTraderFeedSetup
    Inherits TalvoTia.frmDmsBase

    Private settingsLoaded As Boolean = False


    Private Sub frmAutoTraderFeedSetup_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            'get the settings
            dms.set_data("atFeedSettings", 1, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_record("atFeedSettings", dms.CallProg("WIN.AUTOTRADER.STOCK.EXPORT.SETTINGS.GET", dms.get_record("atFeedSettings")))
            ' Set only after the GET result is stored, so an exception above leaves it False.
            settingsLoaded = True

        Catch exception As Exception
            WriteDiagnostics("frmAutoTraderFeedSetup_Load - Error: " & exception.Message, Nothing)
        End Try

    End Sub
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Try
            ' Without a successful load, the record would be written back unfilled.
            If settingsLoaded Then
                dms.CallProg("WIN.AUTOTRADER.STOCK.EXPORT.SETTINGS.SET", dms.get_record("atFeedSettings"))
            End If
            Me.Close()
        Catch exception As Exception
            Me.WriteDiagnostics("frmAutoTraderFeedSetup.btnClose_Click - Error: " & exception.Message, Nothing)
        End Try
    End Sub
End Class
