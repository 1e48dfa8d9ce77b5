' Shows the web service API keys for the logged-in user's branch and opens frmWebSvcApiNew to add
' or open one. Init puts the branch number in the "args" record and fills rptApiKeys
' asynchronously from "WIN.WEBSERVICE.KEY.LIST". It runs on load and again after each dialog
' closes, so the list picks up changes.
Imports TalvoTia
Imports DorleVo

Public Class frmWebSvcApiGen

    Dim _funclist() As String
    Private _iApiRow As Integer = -1

    Private Sub frmWebSvcApiGen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadDefaults()
            Init()
        Catch ex As Exception
            ' Errors are only logged, so the form still opens.
            WriteDiagnostics("frmWebSvcApiGen_frmWebSvcApiGen_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadDefaults()
    End Sub

    Private Function ServerName() As String
        Try
            Return dms.ServerName
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            Return String.Empty
        End Try
    End Function

    Private Sub Init()
        Try
            ' Creates "args" when it is absent, so the assignment below has a record to write
            ' into.
            If Not dms.RecordExists("args") Then
                dms.CreateRecordOnly("args")
            End If
            dms.data("args", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            rptApiKeys.PopulateCallAsync("WIN.WEBSERVICE.KEY.LIST", dms.record("args"), False)
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As System.EventArgs) Handles btnAdd.Click

        ' This is a string comparison, so only exactly "1" may add keys.
        If (TalvoTia.frmDmsBase.dmsuser.StaffNo <> "1") Then 'you need to be logged in as Staff no 1 to add keys
            clsDmsData.DmsMsgbox("Must be logged in as Staff No 1!", MsgBoxStyle.Critical, "Not allowed!")
        Else
            Dim clsFrmWebSvcApiNew As New frmWebSvcApiNew
            clsFrmWebSvcApiNew.ShowDialog()
            clsFrmWebSvcApiNew.Dispose()
            Init()
        End If

    End Sub

    Private Sub rptApiKeys_RowSelected2(rowNo As Integer) Handles rptApiKeys.RowSelected2
        ' Column 7 of the chosen row is passed to the dialog's constructor.
        Dim clsFrmWebSvcApiNew As New frmWebSvcApiNew(rptApiKeys.Item(rowNo, 7)) 'go and use this key
        clsFrmWebSvcApiNew.ShowDialog()
        clsFrmWebSvcApiNew.Dispose()
        Init()
    End Sub

End Class
