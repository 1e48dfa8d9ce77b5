''' <summary>
''' Shows an API key and a list of functions for the list item the caller assigns to li, then lets
''' the user copy the key or open a liveness-check URL built from it. li, and usually encoded, must
''' be set before the form loads, because Load reads them once. Each handler writes any exception to
''' WriteDiagnostics instead of letting it propagate.
''' </summary>
Public Class ApiView
    Inherits TalvoTia.frmDmsBase
    Public li As ListViewItem
    Public encoded As String = String.Empty
    Private Property BranchNumber As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ApiView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' SubItems(3) is the fourth column, and an item with fewer columns throws and is only
            ' logged.
            Dim strFunctions As String = li.SubItems(3).Text
            Dim functions As String() = strFunctions.Split(New Char() {","c})
            ' The key is the item text, an underscore, then encoded, so "A1" and "xyz" give
            ' "A1_xyz".
            Dim keymain As String = li.Text & "_" & encoded

            txtApiKey.Text = keymain

            ListView1.Items.Clear()

            For Each fnc As String In functions
                ' This local li hides the li field inside the loop, so the field keeps the
                ' caller's item.
                Dim li As New ListViewItem(fnc)
                li.ImageIndex = 0
                ListView1.Items.Add(li)
                li = Nothing
            Next
        Catch ex As Exception
            WriteDiagnostics("ApiView_ApiView_Load - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            txtApiKey.SelectionStart = 0
            txtApiKey.SelectionLength = txtApiKey.TextLength
            ' With an empty key, nothing is copied and no message is shown.
            If txtApiKey.SelectedText <> "" Then
                Clipboard.SetDataObject(txtApiKey.SelectedText)
                ' The confirmation appears only if the clipboard then reports text.
                If Clipboard.GetDataObject().GetDataPresent(DataFormats.Text) Then
                    DorleVo.clsDmsData.DmsMsgbox("API key has been copied to the clipboard!", MsgBoxStyle.Information, "API Key Copy")
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("ApiView_DmsButton1_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            Dim strWSiteUrl As String = "https://api.example/DmsNavigator.NavigatorWebService.svc/"
            Dim strMethod As String = "GetApiAliveXml/"
            BranchNumber = CStr(dmsuser.BranchNo)
            ' With key "A1_xyz" and branch 7, the URL ends in "GetApiAliveXml/A1_xyz,7".
            Dim strUrl As String = strWSiteUrl + strMethod + txtApiKey.Text + "," + BranchNumber
            Dim myProcess As New Process
            Process.Start(strUrl)
        Catch ex As Exception
            WriteDiagnostics("ApiView_DmsButton2_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
