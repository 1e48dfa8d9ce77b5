' On load, the form fetches a key for the user's branch through a program call, then points the
' selected tab's web control at a portal page whose query carries that key and the branch number.
' Each tab loads its page only the first time it is shown, tracked by one flag per tab.
Imports DorleVo

Public Class frmMerchantServices
    Private apiKey As String
    ''' <summary>
    ''' Set once a tab's browser gets its URL and never reset, so revisiting a tab keeps its loaded
    ''' page.
    ''' </summary>
    Private _transactionsPopulated As Boolean = False
    Private _disputesPopulated As Boolean = False
    Private _payoutsPopulated As Boolean = False

    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click

    End Sub

    Private Sub frmMerchantServices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Result")
        ' The branch number fills the first field of the request record sent to the program call.
        dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.record("Result") = dms.CallProg("WIN.MIMETO.GETAPIKEY", dms.record("tmp"))
        apiKey = dms.data("Result", 1, 0, 0)
        ' Must follow setting apiKey, which every URL embeds; this loads whichever tab is visible
        ' at startup.
        openBrowser()
    End Sub

    Private Sub openBrowser()
        ' A tab whose Name matches no case loads nothing.
        Select Case XtraTabControl1.SelectedTabPage.Name
            Case "tabTransactions"
                If _transactionsPopulated Then Return
                webTransactions.Url = "https://portal.payments.example/adyen/viewTransactions.htm?apikey=" & apiKey & "&branch=" & CStr(dmsuser.BranchNo)
                _transactionsPopulated = True
            Case "tabDisputes"
                If _disputesPopulated Then Return
                webDisputes.Url = "https://portal.payments.example/adyen/viewDisputes.htm?apikey=" & apiKey & "&branch=" & CStr(dmsuser.BranchNo)
                _disputesPopulated = True
            Case "tabPayouts"
                If _payoutsPopulated Then Return
                webPayouts.Url = "https://portal.payments.example/adyen/viewPayouts.htm?apikey=" & apiKey & "&branch=" & CStr(dmsuser.BranchNo)
                _payoutsPopulated = True
        End Select
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Runs on each tab switch; the flags make repeat visits return early.
        openBrowser()
    End Sub

    Private Sub webTransactions_Load(sender As Object, e As EventArgs) Handles webTransactions.Load

    End Sub
End Class
