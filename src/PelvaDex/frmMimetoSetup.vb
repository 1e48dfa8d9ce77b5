' Builds a setup screen from one reply of the backend program WIN.MIMETO.SETUP. On load, Init
' sends the user's branch number and stores the reply in the "data" record. GetUserDetails then
' fills the host address and user name boxes. LoadData spreads the reply's attributes over three
' list views and four text boxes, so Init must run before it. Double-clicking a code row opens
' frmMimetoSetupAddMethod on that row and copies its third column back. Errors are caught inside
' the methods and written to diagnostics rather than raised.
Imports DorleVo

Public Class frmMimetoSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Holds both the "tmp" request record and the "data" reply record; Init creates them and
    ''' LoadData reads from them.
    ''' </summary>
    Private _solrifen As clsDmsData         'solrifen object
    Private _solrifenUser As DmsObjects.User

    Private _am As String = clsDmsData.AM
    ''' <summary>
    ''' Separator LoadData uses to split a multi-valued attribute of the reply into its positions.
    ''' </summary>
    Private _vm As String = clsDmsData.VM

    Private Sub frmMimetoSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Init()
            GetUserDetails()
            LoadData()
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_frmMimetoSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#Region "Form Overrides"
    Private Sub GetUserDetails()
        Try
            ' Get the IP Address and User account name

            Dim ipHostEntry As System.Net.IPHostEntry
            ' Takes the first address the local host name resolves to, or shows "Unknown" when the
            ' list is empty. If the lookup throws, the error is only logged and the user box is
            ' not filled either.
            ipHostEntry = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName())
            If ipHostEntry.AddressList.Length > 0 Then
                txtHost.Text = ipHostEntry.AddressList(0).ToString()
            Else
                txtHost.Text = "Unknown"
            End If

            txtUser.Text = Environment.UserName.ToString()
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_GetUserDetails - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            ' Panel2 can be used only while the box is ticked.
            Panel2.Enabled = CheckBox1.Checked
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_CheckBox1_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    Private Sub Init()
        _solrifen = New clsDmsData
        ' Only its BranchNo is used, as the single request argument.
        _solrifenUser = New DmsObjects.User(False)
        Try

            With _solrifen 'tmp record contains the data that is used to execute the job
                ' The tmp record carries the user's branch number in attribute 1 as the only
                ' argument to WIN.MIMETO.SETUP. The reply is stored in "data".
                .CreateRecordOnly("tmp")
                .set_data("tmp", 1, 0, 0, CStr(_solrifenUser.BranchNo))

                .CreateRecordOnly("data")
                ' The reply stored here is the only source LoadData reads from.
                .set_record("data", .CallProg("WIN.MIMETO.SETUP", .get_record("tmp")))
            End With

        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_Init - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DisposeMe()
        _solrifen = Nothing
    End Sub

    Private Sub LoadData()
        Try
            ' Fields 1, 4 and 3 are read as parallel lists, with position i in each describing one
            ' row, and the loop runs once per value of field 1. For example, values A,B in field 1
            ' and X,Y in field 4 give the rows "X | 1 | A" and "Y | 2 | B".
            Dim Methods() As String = _solrifen.get_data("data", 1, 0, 0).Split(_vm)
            Dim Codes() As String = _solrifen.get_data("data", 4, 0, 0).Split(_vm)
            Dim Ords() As String = _solrifen.get_data("data", 3, 0, 0).Split(_vm)
            Dim i As Integer = 0
            For Each itm As String In Methods

                Try
                    ' The row text comes from field 4 and the third column from field 1. If field
                    ' 4 has fewer values than field 1, this line throws and the row is skipped.
                    ' The error is logged and i still advances to the next position.
                    Dim method As String = Codes(i)
                    ' Field 3 is indexed the same way, so a field 3 with fewer values than field 1
                    ' also causes the row to be skipped.
                    Dim code As String = Ords(i)

                    Dim itemToAdd As New ListViewItem
                    itemToAdd.Text = method
                    itemToAdd.SubItems.Add((i + 1).ToString)
                    itemToAdd.SubItems.Add(itm)
                    lvwCodes.Items.Add(itemToAdd)
                    itemToAdd = Nothing
                    i += 1
                Catch ex As Exception
                    ' The i in the message is the 0-based position of the failed row.
                    WriteDiagnostics("frmMimetoSetup_LoadData - Row " & i.ToString & " Error: " & ex.Message, Nothing)
                    i += 1
                End Try
            Next

            ' Field 5 drives two lists. lvwJobs gets each category with its 1-based number, and
            ' lvwEmailCats gets each category with the value of field 10 at the same position.
            i = 0
            Dim CATS() As String = _solrifen.get_data("data", 5, 0, 0).Split(_vm)

            For Each itm As String In CATS
                i += 1
                Dim itemToAdd As New ListViewItem
                itemToAdd.Text = i.ToString
                itemToAdd.SubItems.Add(itm)
                lvwJobs.Items.Add(itemToAdd)
                itemToAdd = Nothing
            Next

            ' Fields 6 to 9 are single values and are shown as they arrive.
            txtJangoAssetsUrl.Text = _solrifen.get_data("data", 6, 0, 0)
            txtJangoClientRef.Text = _solrifen.get_data("data", 7, 0, 0)
            txtJangoUsername.Text = _solrifen.get_data("data", 8, 0, 0)
            txtJangoPassword.Text = _solrifen.get_data("data", 9, 0, 0)

            i = 0
            For Each itm As String In CATS
                i += 1
                Dim itemToAdd As New ListViewItem
                itemToAdd.Text = itm
                ' i is 1-based here, so the first category pairs with value 1 of field 10.
                itemToAdd.SubItems.Add(_solrifen.get_data("data", 10, i, 0))
                lvwEmailCats.Items.Add(itemToAdd)
                itemToAdd = Nothing
            Next
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_LoadData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lvwCodes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwCodes.DoubleClick

        Try
            ' With no selection, Item(0) throws, the catch logs it, and the double-click changes
            ' nothing.
            If Not IsNothing(lvwCodes.SelectedItems.Item(0)) Then

                Dim listItem As ListViewItem = lvwCodes.SelectedItems.Item(0)
                'Have a popup with the modified details
                Dim frm As frmMimetoSetupAddMethod = New frmMimetoSetupAddMethod
                frm.selecteditem = listItem

                frm.ShowDialog()

                ' Only the third column, which holds the field 1 value, is taken back from the
                ' dialog; the row text and its number stay as they were.
                lvwCodes.SelectedItems(0).SubItems(2).Text = frm.selecteditem.SubItems(2).Text

                frm.Dispose()
                frm = Nothing
                GC.WaitForPendingFinalizers()
                GC.Collect()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_lvwCodes_DoubleClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub MoveInputs(ByVal pos As Point)
    End Sub

    Private Sub txtMeth_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            ' Only Enter is acted on; other keys pass without effect.
            If e.KeyCode = Keys.Enter Then
                HideInputs()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_txtMeth_KeyUp - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub HideInputs()
    End Sub
    Private Sub txtOrdinal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                HideInputs()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_txtOrdinal_KeyUp - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub txtCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                HideInputs()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_txtCode_KeyUp - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lvwJobs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwJobs.SelectedIndexChanged
    End Sub

    Private Sub SolrifenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SolrifenButton1.Click
        Try
            ' Opens the dialog with no selected row, and nothing from it is written back to the
            ' lists.
            Dim frm As frmMimetoSetupAddMethod = New frmMimetoSetupAddMethod
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetup_SolrifenButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lvwCodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwCodes.SelectedIndexChanged

    End Sub
End Class
