' Strips a prefix from a target keyword and, for "staff" or "allstaff", sets addsalesexecutive on
' frmsales; any other keyword changes nothing.
Imports PrideRel

Partial Public Class frmSales_pick

    Dim frmsales As frmsales
    Dim page As New frmsales
    Sub populate_targets(ByVal targets As String, ByVal position As Integer)
        ' Position 0 drops two characters, so "--staff" becomes "staff".
        If position = 0 Then targets = targets.Substring(2) Else targets = targets.Remove(0, position)
        Select Case targets
            Case "staff"
                frmsales.addsalesexecutive = True
            Case "allstaff"
                frmsales.addsalesexecutive = True

        End Select


    End Sub
    Sub tell_dms_who_we_are()
    End Sub


End Class
