' Loads branch follow-up parameters into the "Data" record and lists customer contact streams in a
' checkable list view, where the user can reorder rows and edit each row's second-column value
' through a floating input panel. The letter buttons pick per-branch Word letter files into "Data"
' and show an indicator picture when a DocMail template is chosen. Closing writes "Data" back
' first and then rebuilds and saves the stream settings from the list view's current order. The
' move buttons and the input panel all act on _currentRow, which is set from the list selection.
Imports DorleVo.clsDmsData


Public Class frmServiceFollowUpConfig
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Used only after dms.hasLicence("DocMail") passes, both to supply template names to the
    ''' letter picker and to test whether a stored letter name is a template.
    ''' </summary>
    Private _ctmail As New EvlaTo.Mailing
#Region " Windows Form Designer generated code "

    Private Const _CLSID As String = "JalriTo.frmServiceFollowUpConfig"
    ''' <summary>
    ''' Index into lvwStreams.Items, taken from the list selection; it is 0 until a row is selected,
    ''' so the edit and move buttons act on the first row by default.
    ''' </summary>
    Private _currentRow As Integer
    ''' <summary>
    ''' Set once in Load from the list view's position; MoveInput adds these offsets to coordinates
    ''' that are relative to the list view.
    ''' </summary>
    Private _leftMarg As Integer
    Private _topMarg As Integer

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Places the panel over the current row's second-column cell. For example, a list at Left 10
    ''' with a 120-wide first column gives a panel Left of 10 + 5 + 120 = 135.
    ''' </summary>
    Private Sub MoveInput()
        Try
            With pnlInput
                .Left = _leftMarg + lvwStreams.Columns(0).Width
                .Top = _topMarg + lvwStreams.Items(_currentRow).Bounds.Top
                .Width = lvwStreams.Columns(1).Width
                .Visible = True
                txtInputLead.Focus()
            End With
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".MoveInput - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#Region "Form Control"

    Private Sub frmServiceFollowUpConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The order matters: "Data" must be filled before CheckForCtmOverride reads the letter
            ' names, and the margins must be set before any MoveInput call.
            dms.CreateRecordOnly("Tmp")
            ' Field 1 of the request carries the user's branch number, so the parameters fetched
            ' are the ones for that branch.
            dms.set_data("Tmp", 1, 0, 0, talvoTia.frmDmsBase.dmsuser.BranchNo)    'BRANCH NO
            dms.CreateRecordOnly("Data")
            dms.record("Data") = dms.callProg("WIN.SERVICE.FOLLOW.UP.PARAMATERS.GET", dms.record("tmp"))
            CheckForCtmOverride()
            _leftMarg = lvwStreams.Left + 5
            _topMarg = lvwStreams.Top + 1
            pnlInput.BackColor = Color.White
            txtInputLead.BorderStyle = 0
            GetStream()
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".frmServiceFollowUpConfig_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' "Data" is saved before the streams. SaveStream rethrows on failure, so Me.Close is
            ' skipped, the error is logged here and the form stays open.
            dms.callProg("WIN.SERVICE.FOLLOW.UP.PARAMETERS.SET", dms.record("Data"))
            SaveStream()

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Streams"

    ''' <summary>
    ''' Sends "GET" and builds one row per returned value. Field 1 holds the type code, field 2 the
    ''' second-column value and field 3 the enabled flag, where "1" means checked.
    ''' </summary>
    Private Sub GetStream()
        Try
            Dim Contacts As Integer
            Dim x As Integer

            dms.CreateRecordOnly("StreamSettings")
            dms.CreateRecordOnly("GetArgs")
            dms.set_data("GetArgs", 1, 0, 0, "GET")
            dms.record("StreamSettings") = dms.callProg("WIN.MIMETO.BASE.PARAMS", dms.record("GetArgs"))

            lvwStreams.Items.Clear()
            Contacts = dms.get_Dcount("StreamSettings", 1, 0)
            ' With no streams returned, the list and all three of its buttons are disabled, so
            ' neither editing nor reordering is possible.
            If Contacts > 0 Then
                For x = 1 To Contacts
                    Dim lsvFields As New ListViewItem
                    ' The Tag keeps the raw type code that SaveStream writes back, and the row
                    ' text is only its display name.
                    lsvFields.Tag = dms.get_data("StreamSettings", 1, x, 0)
                    lsvFields.Text = GetStreamDesc(lsvFields.Tag)
                    lsvFields.SubItems.Add(dms.get_data("StreamSettings", 2, x, 0))
                    lsvFields.Checked = (dms.get_data("StreamSettings", 3, x, 0) = "1")
                    lvwStreams.Items.Add(lsvFields)
                Next
            Else
                DmsMsgbox("This system has not been configured to use Customer Contact Streams, please ask the Navigator helpdesk for more information", MsgBoxStyle.Information, "Contact Streams")
                lvwStreams.Enabled = False
                DmsButton1.Enabled = False
                DmsButton2.Enabled = False
                DmsButton3.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".GetStream - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a one-letter code without regard to case, so "e" gives "Email". Unknown codes give
    ''' "????", and a code that makes ToUpper throw gives "?".
    ''' </summary>
    Private Function GetStreamDesc(ByVal StreamCode As String) As String
        Try
            Select Case StreamCode.ToUpper
                Case "E"
                    Return "Email"
                Case "S"
                    Return "Text Message"
                Case "L"
                    Return "Letter"
                Case "T"
                    Return "Telephone"
                Case "A"
                    Return "Agency"
                Case Else
                    Return "????"
            End Select
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".GetStreamDesc - Error: " & ex.Message, Nothing)
            Return "?"
        End Try
    End Function

    ''' <summary>
    ''' Field 1 holds the verb, so each request field sits one place later than the matching field
    ''' in the GET reply. Value positions are the list index + 1, so the on-screen order becomes the
    ''' saved order.
    ''' </summary>
    Private Sub SaveStream()
        Try
            dms.CreateRecordOnly("StreamSettings")
            dms.CreateRecordOnly("SaveRes")
            '    TYPE                    1
            '    STREAM                  2
            '    PRIORITY                3
            '    ENABLED                 4

            dms.set_data("StreamSettings", 1, 0, 0, "SET")
            For Each lsvFields As ListViewItem In lvwStreams.Items
                dms.set_data("StreamSettings", 2, lsvFields.Index + 1, 0, lsvFields.Tag)                            'type
                ' The first row always saves a priority of "0", whatever its cell shows.
                If lsvFields.Index = 0 Then
                    dms.set_data("StreamSettings", 3, 1, 0, "0")                                                    'priority
                Else
                    dms.set_data("StreamSettings", 3, lsvFields.Index + 1, 0, lsvFields.SubItems(1).Text)           'priority
                End If
                If lsvFields.Checked Then
                    dms.set_data("StreamSettings", 4, lsvFields.Index + 1, 0, "1")                                  'enabled
                Else
                    dms.set_data("StreamSettings", 4, lsvFields.Index + 1, 0, "0")                                  'enabled
                End If
            Next
            ' The reply is stored but not checked here.
            dms.record("SaveRes") = dms.callProg("WIN.MIMETO.BASE.PARAMS", dms.record("StreamSettings"))


        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".SaveStream - Error: " & ex.Message, Nothing)
            ' Rethrown so that btnClose_Click does not close the form after a failed save.
            Throw
        End Try
    End Sub

#End Region

#Region "Letters"

    ''' <summary>
    ''' Offers "SERVICE" + branch + ".doc" as the default, so branch 3 gives "SERVICE3.doc". Without
    ''' the DocMail licence, templates stays Nothing. The choice is stored in field 6 of "Data".
    ''' </summary>
    Private Sub btnSelectServiceLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectServiceLetter.Click
        Try
            Dim wm As New EvlaTo.WordMerge
            Dim templates As Collection = Nothing
            If dms.hasLicence("DocMail") Then
                templates = _ctmail.TemplateNamesOnLoad
            End If
            dms.set_data("Data", 6, 0, 0, wm.ChooseLetterFileOnServer("SERVICE" & talvoTia.frmDmsBase.dmsuser.BranchNo & ".doc", templates))
            ' A "$CTM$|" prefix marks a template choice: only the text after the first bar is
            ' kept, so "$CTM$|Reminder" becomes "Reminder", and the indicator is shown.
            If dms.get_data("Data", 6, 0, 0).StartsWith("$CTM$|") Then
                picCtmService.Visible = True
                dms.set_data("Data", 6, 0, 0, Split(dms.get_data("Data", 6, 0, 0), "|")(1))
            Else
                picCtmService.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".btnSelectServiceLetter_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only turns indicators on, for names already loaded when the form opens; the letter buttons
    ''' are what turn them off.
    ''' </summary>
    Private Sub CheckForCtmOverride()
        Try
            If dms.hasLicence("DocMail") Then
                If _ctmail.FileIsTemplate(DmsTextBox4.Text) Then picCtmService.Visible = True
                If _ctmail.FileIsTemplate(DmsTextBox5.Text) Then picCtmMOT.Visible = True
                If _ctmail.FileIsTemplate(DmsTextBox6.Text) Then picCtmServiceMOT.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".CheckForCtmOverride - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the service letter, with an "MOT" default name, field 7 of "Data" and the
    ''' MOT indicator.
    ''' </summary>
    Private Sub btnSelectMOTLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectMOTLetter.Click
        Try
            Dim wm As New EvlaTo.WordMerge
            Dim templates As Collection = Nothing
            If dms.hasLicence("DocMail") Then
                templates = _ctmail.TemplateNamesOnLoad
            End If
            dms.set_data("Data", 7, 0, 0, wm.ChooseLetterFileOnServer("MOT" & talvoTia.frmDmsBase.dmsuser.BranchNo & ".doc", templates))
            If dms.get_data("Data", 7, 0, 0).StartsWith("$CTM$|") Then
                picCtmMOT.Visible = True
                dms.set_data("Data", 7, 0, 0, Split(dms.get_data("Data", 7, 0, 0), "|")(1))
            Else
                picCtmMOT.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".btnSelectMOTLetter_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, with a "SERVICE+MOT" default name, field 8 of "Data" and the combined
    ''' indicator.
    ''' </summary>
    Private Sub btnSelectBothLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBothLetters.Click
        Try
            Dim wm As New EvlaTo.WordMerge
            Dim templates As Collection = Nothing
            If dms.hasLicence("DocMail") Then
                templates = _ctmail.TemplateNamesOnLoad
            End If
            dms.set_data("Data", 8, 0, 0, wm.ChooseLetterFileOnServer("SERVICE+MOT" & talvoTia.frmDmsBase.dmsuser.BranchNo & ".doc", templates))
            If dms.get_data("Data", 8, 0, 0).StartsWith("$CTM$|") Then
                picCtmServiceMOT.Visible = True
                dms.set_data("Data", 8, 0, 0, Split(dms.get_data("Data", 8, 0, 0), "|")(1))
            Else
                picCtmServiceMOT.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".btnSelectBothLetters_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "User Input Touch Screen Controls"

    ''' <summary>
    ''' Copies the current row's second-column text into the box and selects it, so typing replaces
    ''' it, then shows the panel over that row.
    ''' </summary>
    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            txtInputLead.Text = lvwStreams.Items(_currentRow).SubItems(1).Text
            txtInputLead.SelectAll()
            MoveInput()
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".DmsButton3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lvwStreams_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwStreams.SelectedIndexChanged
        Try
            ' When the selection is cleared, SelectedIndices is empty and this throws. The error
            ' is logged and _currentRow keeps its previous row.
            _currentRow = lvwStreams.SelectedIndices(0)
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".lvwStreams_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Enter writes the text back only when IsNumeric accepts it, otherwise the edit is dropped.
    ''' Escape always drops it. Either key hides the panel and returns focus to the list.
    ''' </summary>
    Private Sub txtInputLead_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInputLead.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                If IsNumeric(txtInputLead.Text) Then
                    lvwStreams.Items(_currentRow).SubItems(1).Text = txtInputLead.Text
                End If
                pnlInput.Visible = False
                lvwStreams.Focus()
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                pnlInput.Visible = False
                lvwStreams.Focus()
            ElseIf e.KeyValue < 48 Or e.KeyValue > 57 Then
                e.Handled = False
            End If
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".txtInputLead_KeyDown - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Removing and reinserting the same ListViewItem keeps its Tag, subitems and checked state.
    ''' Nothing happens on the top row.
    ''' </summary>
    Private Sub MoveUp()
        Try
            If _currentRow = 0 Then Exit Sub
            Dim i As Integer
            Dim l As ListViewItem

            i = _currentRow - 1
            l = lvwStreams.Items(_currentRow)
            lvwStreams.Items.RemoveAt(_currentRow)
            lvwStreams.Items.Insert(i, l)
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".MoveUp - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MoveDown()
        Try
            ' Nothing happens on the bottom row. On an empty list Count - 1 is -1, so Items(0)
            ' throws and the error is logged.
            If _currentRow = lvwStreams.Items.Count - 1 Then Exit Sub
            Dim i As Integer
            Dim l As ListViewItem
            i = _currentRow + 1
            l = lvwStreams.Items(_currentRow)
            lvwStreams.Items.RemoveAt(_currentRow)
            lvwStreams.Items.Insert(i, l)
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".MoveDown - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Losing focus hides the panel without copying the text back, so clicking elsewhere discards
    ''' the edit.
    ''' </summary>
    Private Sub txtInputLead_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInputLead.LostFocus
        Try
            pnlInput.Visible = False
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".txtInputLead_LostFocus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the current row down, then refocuses the list so the selection stays visible.
    ''' </summary>
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            MoveDown()
            lvwStreams.Focus()
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the current row up, then refocuses the list.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            MoveUp()
            lvwStreams.Focus()
        Catch ex As Exception
            WriteDiagnostics(_CLSID & ".DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region
End Class
