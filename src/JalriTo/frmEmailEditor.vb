' Lets a user keep a set of HTML e-mail templates: it lists them in a grid, edits one in an HTML
' editor, saves it, deletes it, sends a test copy, or closes with one chosen. On load, flags in a
' settings record choose which editor buttons show, the merge-field list is read, and LoadList
' fills the grid. A row click stores the template key in ID; selecting the row then loads that
' template into the "Data" record and the editor. It also starts an "Email" record flagged "1",
' while New starts one flagged "2". Save builds "Email" from the form and "Data" and sends it to
' the server, and callers read clos to learn whether the form closed with a choice.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DorleVo.clsDmsData
Imports SpiceLogic.HtmlEditorControl.Domain.BOs
Imports SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs
Imports SpiceLogic.WinHTMLEditor.WinForm
Imports System.ComponentModel
Imports DorleVo
Imports DorleVo.DmsButton
Imports TalvoTia.frmDmsBase
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmEmailEditor
   ''' <summary>
   ''' When this is 1, selecting a row closes the form with clos set to 1 instead of opening the
   ''' template in the editor.
   ''' </summary>
   Public Property doubleclick1 As Integer = 0
   ''' <summary>
   ''' Template key taken from column 3 of the clicked row; empty means none is chosen, and Delete
   ''' and row selection then do nothing.
   ''' </summary>
   Public Property ID As String = ""
   ''' <summary>
   ''' Set to 1 only by UseButton or by a row selection in double-click mode; any other close leaves
   ''' it at 0.
   ''' </summary>
   Public Property clos As Integer = 0
    ''' <summary>
    ''' Holds column 1 of the last clicked DmsFields row, which a later row selection inserts into
    ''' the editor as HTML.
    ''' </summary>
    Private IDfield As String = ""
    ''' <summary>
    ''' The editor settings hold "1"/"0" flags: a whole number other than 0 gives True; empty or
    ''' non-numeric text gives False (as PelvaDex's staff record reads its flags).
    ''' </summary>
    Private Function CheckBoolean(what As String) As Boolean
        Try
            ' Text beyond the Int16 range (-32768 to 32767) also throws here, so it too gives
            ' False.
            Return Convert.ToBoolean(Convert.ToInt16(what))
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Sub CampEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In this settings record, value 2 of attributes 1 to 6 holds one flag each: 1-4 and 6
        ' show buttons, and 5 picks the editor mode.
        dms.createrecord("Buttons", "DMS.TEXT", "HTML.EDITOR.SETTINGS", clsDmsData.ReadAction.OpenOrCreate)
        ' The built-in image button is always hidden, so images go through AddImageButton.
        HtmlEditor.BtnImage.Visible = False
        HtmlEditor.BtnOpen.Visible = CheckBoolean(dms.get_data("Buttons", 1, 2, 0))
        HtmlEditor.BtnNew.Visible = CheckBoolean(dms.get_data("Buttons", 2, 2, 0))
        HtmlEditor.BtnSave.Visible = CheckBoolean(dms.get_data("Buttons", 3, 2, 0))
        HtmlEditor.BtnSpellCheck.Visible = CheckBoolean(dms.get_data("Buttons", 4, 2, 0))
        HtmlEditor.BtnInsertYouTubeVideo.Visible = CheckBoolean(dms.get_data("Buttons", 6, 2, 0))

        If CheckBoolean(dms.get_data("Buttons", 5, 2, 0)) Then
            HtmlEditor.EditorMode = EditorModes.SourceDesign
        Else
            HtmlEditor.EditorMode = EditorModes.Design
        End If

        ' A one-attribute request holding "1" fills the DmsFields grid from the server.
        dms.CreateRecordOnly("tmpA")
        dms.set_data("tmpA", 1, 0, 0, "1")
        DmsFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.get_record("tmpA"))
        ' Each attribute of "Fields" holds a display name in value 1 and the text to insert in
        ' value 2; reading stops at the first empty name, so a gap ends the list.
        dms.createrecord("Fields", "DMS.TEXT", "EMAIL.FIELDS", clsDmsData.ReadAction.OpenOrCreate)
        Dim s As Integer = 1
        Do
            If dms.get_data("Fields", s, 1, 0) = "" Then Exit Do
            Fields.Items.Add(dms.get_data("Fields", s, 1, 0))
            s = s + 1
        Loop


        ' Selects the first field when at least one was read.
        If Fields.Items.Count > 0 Then Fields.SelectedIndex = 0


        ' LoadList is an Async Sub, so Load returns before the grid is filled.
        LoadList()
    End Sub

    Private Sub btnLoadSave_Click(sender As Object, e As EventArgs)
        editor.Visible = False
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles EmailList.RowClicked
        ID = EmailList.Item(rowno, 3)
    End Sub

  
    Private Sub addfield_Click(sender As Object, e As EventArgs) Handles addfield.Click

        ' The list index plus 1 is the attribute number, because the list was filled from
        ' attribute 1 in order.
        HtmlEditor.Content.InsertText(dms.get_data("Fields", Fields.SelectedIndex + 1, 2, 0))

    End Sub
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If TamplateName.Text.Trim = "" Then
            DmsMsgbox("Please enter a name for this template", vbExclamation, "Template")
            Exit Sub
        End If
        ' Images are embedded before the HTML is read, so the stored template carries them itself.
        HtmlEditor.Content.EmbedLocalImagesAsBase64()
        ' Flag "1" (set on row selection) marks an existing template and stores its key; a new
        ' template (flag "2") is sent without one.
        If dms.get_data("Email", 1, 0, 0) = "1" Then
            dms.set_data("Email", 1, 2, 0, ID)
        End If
        dms.set_data("Email", 2, 0, 0, TamplateName.Text)
        dms.set_data("Email", 3, 0, 0, TamplateDesc.Text)
        ' Values 3 and 4 of attribute 4 take the editing user and date, while New sets values 1
        ' and 2 as the creator and creation date.
        dms.set_data("Email", 4, 3, 0, dmsuser.StaffNo)
        dms.set_data("Email", 4, 4, 0, CStr([Date]()))
        ' Attributes 5 and 6 are copied from "Data" as it stands, which row selection loads and
        ' the link dialogs replace.
        dms.set_data("Email", 5, 0, 0, dms.get_data("Data", 4, 0, 0))
        dms.set_data("Email", 6, 0, 0, dms.get_data("Data", 5, 0, 0))
        dms.set_data("Email", 7, 0, 0, subject.Text)
        ' Line breaks are removed before the HTML is stored in attribute 8.
        Dim html As String = HtmlEditor.Content.GetDocumentHtml().Replace(Environment.NewLine, String.Empty)
        dms.set_data("Email", 8, 0, 0, html)
        dms.CreateRecordOnly("tmpa")
        dms.set_record("tmpa", dms.CallProg("WIN.EMAIL.TEMPLATE.MANAGE", dms.get_record("Email")))

        ' Any reply other than "1" leaves the editor open with its content, so the user can retry.
        If dms.get_data("tmpa", 1, 0, 0) <> "1" Then
            DmsMsgbox("The template could not be saved.", vbExclamation, "Template")
            Exit Sub
        End If
        editor.Visible = False
        LoadList()
        HtmlEditor.Content.ClearContent()
        TamplateName.Text = ""
        TamplateDesc.Text = ""
        subject.Text = ""
        ID = ""
        editor.Visible = False
    End Sub
    Private Sub NewButton_Click_1(sender As Object, e As EventArgs) Handles NewButton.Click
        HtmlEditor.Content.ClearContent()
        TamplateName.Text = ""
        dms.CreateRecordOnly("Email")
        ' Flag "2" tells Save this is a new template, so no key is written.
        dms.set_data("Email", 1, 0, 0, "2")
        dms.set_data("Email", 4, 1, 0, dmsuser.StaffNo)
        dms.set_data("Email", 4, 2, 0, CStr([Date]()))
        editor.Visible = True
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        editor.Visible = False
        HtmlEditor.Content.ClearContent()
        TamplateName.Text = ""
        TamplateDesc.Text = ""
        subject.Text = ""
        ID = ""
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        If ID = "" Then Exit Sub
        ' Deleting sets value 2 of attribute 1 to "1" and writes the record back, then refreshes
        ' the list.
        dms.createrecord("Delete", "EMAIL.TEMPLATES", ID, clsDmsData.ReadAction.OpenOrCreate)
        dms.set_data("Delete", 1, 2, 0, "1")
        dms.WriteRecord("Delete")
        dms.CreateRecordOnly("tmpRecord")
        dms.set_data("tmpRecord", 1, 0, 0, "0")
        LoadList()
    End Sub

    Private Sub EmailList_RowSelected(RowNo As Integer) Handles EmailList.RowSelected2
        If ID = "" Then Exit Sub
        If doubleclick1 = 1 Then
            clos = 1
            Close()
            Exit Sub
        End If
        editor.Visible = True
        dms.createrecord("Data", "EMAIL.TEMPLATES", ID, clsDmsData.ReadAction.OpenOrCreate)
      
        Dim html As String = ""
        ' The template HTML is spread over attributes 7 to the last; each piece has "ý" removed
        ' and the pieces are joined in order.
        For i = 7 To dms.get_Dcount("Data", 0, 0)
            Dim s As String = dms.get_data("Data", i, 0, 0).Replace("ý", "")

            html = html & s
        Next
        HtmlEditor.Content.SetDocumentHtml(html)
        ' A fresh "Email" flagged "1" makes the next Save write this template's key.
        dms.CreateRecordOnly("Email")
        dms.set_data("Email", 1, 0, 0, "1")

    End Sub


    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        ' Shows or hides the test-send address box and its Send button together.
        If EMLabel.Visible Then
            EMLabel.Visible = False
            EmlTextBox.Visible = False
            SendButton.Visible = False
        Else
            EMLabel.Visible = True
            EmlTextBox.Visible = True
            SendButton.Visible = True
        End If
    End Sub
    Public Function ValidEmailAddress(emailAddress As String, ByRef errorMessage As String) As Boolean
        If emailAddress.Length = 0 Then
            errorMessage = "E-mail address is required."
            Return False
        End If

        If emailAddress.IndexOf("@") > -1 AndAlso emailAddress.IndexOf(".", emailAddress.IndexOf("@")) > emailAddress.IndexOf("@") AndAlso emailAddress.Split(New Char() {"."c}).Length > 0 AndAlso emailAddress.Split(New Char() {"."c})(1) <> "" Then
            errorMessage = ""
            Return True
        End If

        errorMessage = "E-mail address must be valid e-mail address format."
        Return False

    End Function
    Private Sub SendButton_Click(sender As Object, e As EventArgs) Handles SendButton.Click
        ' An empty address returns silently; only non-empty text is validated.
        If EmlTextBox.Text = "" Then Exit Sub
        HtmlEditor.Content.EmbedLocalImagesAsBase64()
        dms.CreateRecordOnly("SendEmail")
        dms.set_data("SendEmail", 1, 0, 0, "Test")
        Dim MessageS As String = ""
        If Not ValidEmailAddress(EmlTextBox.Text, MessageS) Then
            DmsMsgbox(MessageS, vbExclamation, "Email")
            Exit Sub
        End If
        dms.set_data("SendEmail", 2, 0, 0, EmlTextBox.Text)
        dms.set_data("SendEmail", 3, 0, 0, "From Test")
        dms.set_data("SendEmail", 4, 0, 0, dmsuser.Email)
        dms.set_data("SendEmail", 5, 0, 0, subject.Text)
        dms.set_data("SendEmail", 6, 0, 0, "")
        dms.set_data("SendEmail", 10, 0, 0, HtmlEditor.Content.GetDocumentHtml().Replace(Environment.NewLine, String.Empty))
        dms.CreateRecordOnly("Answ")
        ' Only a reply of "1" gets a confirmation; in every case that reaches here, the send
        ' controls are hidden afterwards.
        dms.set_record("Answ", dms.CallProg("WIN.SEND.HTML.EMAIL", dms.get_record("SendEmail")))
        If dms.get_data("Answ", 1, 0, 0) = "1" Then
            DmsMsgbox("Email was send", vbExclamation, "Email")
        End If
        EMLabel.Visible = False
        EmlTextBox.Visible = False
        SendButton.Visible = False
    End Sub


   
    Private Sub UseButton_Click(sender As Object, e As EventArgs) Handles UseButton.Click
        clos = 1
        Close()
    End Sub

    Private Sub DmsFields_RowClick(RowNo As Integer) Handles DmsFields.RowClick
        IDfield = DmsFields.data(RowNo, 1, 1)
    End Sub

    Private Sub DmsFields_RowSelected(RowNo As Integer) Handles DmsFields.RowSelected
        HtmlEditor.Content.InsertHtml(IDfield, True)
    End Sub

  
    Private Sub HtmlEditor_HtmlElementMouseDown(sender As Object, e As HtmlElementClickedEventArgs) Handles HtmlEditor.HtmlElementMouseDown
        ' A right-click on a link opens the link dialog filled with its address and text. "C"
        ' empties the old link and inserts the edited anchor at the caret, "D" only empties it,
        ' and both replace "Data" with the dialog's record.
        If e.EventData.MouseButtonsPressed = MouseButtons.Right Then

            If e.ClickedElement.TagName = "A" Then
                Dim link As String = e.ClickedElement.GetAttribute("href")
                Dim linktext As String = e.ClickedElement.InnerHtml
                Dim Popup As New frmCreateLink(link, linktext, dms.get_record("Data"))
                Popup.ShowDialog()
                If Popup.CloseF = "C" Then
                    e.ClickedElement.InnerHtml = ""
                    e.ClickedElement.SetAttribute("href", "")
                    Dim html As String = "<a href=" & Chr(34) & Popup.link & Chr(34) & ">" & Popup.linkText & "</a>"
                    HtmlEditor.Content.InsertHtml(html, False)
                    dms.set_record("Data", Popup.Data)
                End If
                If Popup.CloseF = "D" Then
                    e.ClickedElement.InnerHtml = ""
                    e.ClickedElement.SetAttribute("href", "")
                    dms.set_record("Data", Popup.Data)
                End If

                Popup.Dispose()
                Popup = Nothing
            End If
        End If
    End Sub

    Private Sub InsertLinkButton_Click(sender As Object, e As EventArgs) Handles InsertLinkButton.Click
        ' An existing link is edited only through the right-click path.
        If HtmlEditor.StateQuery.IsHyperLink() = True Then
            DmsMsgbox("Please use right click to edit link.", vbExclamation, "Email")
            Exit Sub
        End If
        Dim Popup As New frmCreateLink("", "", dms.get_record("Data"))
        Popup.ShowDialog()
        If Popup.CloseF = "C" Then
            Dim html As String = "<a href=" & Chr(34) & Popup.link & Chr(34) & ">" & Popup.linkText & "</a>"
            HtmlEditor.Content.InsertHtml(html, False)
            dms.set_record("Data", Popup.Data)
        End If

        Popup.Dispose()
        Popup = Nothing
    End Sub

    Private Sub AddImageButton_Click(sender As Object, e As EventArgs) Handles AddImageButton.Click
        ' AddImage(True) returns HTML that is inserted at the caret.
        Dim imagesX As New EmailImages()
        Dim html As String = imagesX.AddImage(True)
        HtmlEditor.Content.InsertHtml(html, False)
    End Sub

    Private Sub HtmlEditor_Pasting(sender As Object, e As PastingHtmlEventArgs) Handles HtmlEditor.Pasting
        Try

            ' A paste is cancelled if its HTML has "<img" in any letter case or the clipboard
            ' holds an image; any exception is swallowed, so the paste then goes ahead.
            If (e.PastingHtml IsNot Nothing AndAlso e.PastingHtml.ToLower().Contains("<img")) Then
                MsgBox("Pasted images will be rejected from some email providers. Please use the Image button to add an image to this template!", vbExclamation, "Can't Paste Image!")
                e.Cancel = True
                Exit Sub
            End If
            If Clipboard.ContainsImage() Then
                MsgBox("Pasted images will be rejected from some email providers. Please use the Image button to add an image to this template!", vbExclamation, "Can't Paste Image!")
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The request "0" asks the server for the template list. The column widths are set after the
    ''' await, so they apply to the loaded grid, but callers of this Async Sub do not wait for it.
    ''' </summary>
    Private Async Sub LoadList()
        dms.CreateRecordOnly("tmpRecord")
        dms.set_data("tmpRecord", 1, 0, 0, "0")
        Await EmailList.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.get_record("tmpRecord"), False)
        EmailList.Splits(0).DisplayColumns(0).Width = 180
        EmailList.Splits(0).DisplayColumns(1).Width = 380
        EmailList.Splits(0).DisplayColumns(2).Width = 400
    End Sub
End Class
