' Lets the user pick a part from search results, or an awning when the "Awnings" parameter is "1",
' then closes with OK. Both searches send a record to a server routine through report controls.
' Selecting a row writes its first column into field 2 of the shared "Search" record, and PartNo
' reads it back after the dialog closes.
Option Explicit On 
Public Class frmSearchPart

    Public FromPartRecord As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Field 2 starts as the branch number, so PartNo returns that string until a row is
        ' picked.
        dms.CreateRecordOnly("Search")
        dms.Data("Search", 2, 0, 0) = CStr(dmsuser.BranchNo)
       
    End Sub

    Private Sub frmSearchPart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing and re-adding the tabs means the awning tab appears only when the parameter
            ' is exactly "1".
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(tabPart)

            If dmsuser.Parameter("Awnings") = "1" Then
                TabControl1.TabPages.Add(tabAwning)
            End If

            TabControl1.SelectedTabPage = tabPart

            DmsTextBox1.Select()

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmSearchPart_frmSearchPart_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' When set, the flag goes to the server as "1" in field 3; otherwise field 3 is left
            ' as it is.
            If FromPartRecord = True Then
                dms.Data("Search", 3, 0, 0) = "1"
            End If

            dms.PleaseWait("")

            DmsReport1.PopulateCallAsync("WIN.PARTS.SEARCH", dms.Record("Search"), False)

            dms.PleaseWaitClear()

        Catch ex As Exception
            dms.PleaseWaitClear()
            MyBase.WriteDiagnostics("frmSearchPart_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Overwrites the branch number that was seeded in field 2, which the search may also
            ' have used.
            dms.Data("Search", 2, 0, 0) = DmsReport1.Item(RowNo, 0)

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmSearchPart_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property PartNo() As String
        Get
            Return dms.Data("Search", 2, 0, 0)
        End Get
    End Property

    Private Sub btnAwningSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAwningSearch.Click
        Try
            dms.Data("AwningSearch", 6, 0, 0) = CStr(dmsuser.BranchNo)

            rptAwnings.PopulateCallAsync("WIN.PARTS.AWNINGS.SEARCH", dms.Record("AwningSearch"), False)

        Catch ex As Exception
            dms.PleaseWaitClear()
            MyBase.WriteDiagnostics("frmSearchPart_btnAwningSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptAwnings_RowSelected(ByVal RowNo As Integer) Handles rptAwnings.RowSelected
        Try
            ' Rebuilds the Search record before storing the awning's key, so nothing from a part
            ' search is kept.
            dms.CreateRecordOnly("Search")

            dms.Data("Search", 2, 0, 0) = rptAwnings.Item(RowNo, 0)

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmSearchPart_rptAwnings_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Discards the ShowDialog result, so callers check the form's DialogResult before reading
    ''' PartNo.
    ''' </summary>
    Public Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub
End Class
