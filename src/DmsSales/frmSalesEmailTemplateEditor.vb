' Lets staff list, create, edit, delete and test-send HTML email templates stored as multi-valued
' records through a shared dms data layer. The list is filled by calling the server program
' WIN.EMAIL.TEMPLATE.MANAGE. Selecting a row loads that template into the "Data" record and the
' HTML editor. New or Select prepares an "Email" request record, and SaveButton_Click completes it
' and sends it back through the same program. The ID property carries the chosen template key
' between the list, Save and Delete, and clos tells the caller whether Use closed the form.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports SpiceLogic

Public Class frmSalesEmailTemplateEditor

  Private Sub LoadList()

    ' The request record is rebuilt on each call, so earlier field values cannot leak into the
    ' list query.
    dms.CreateRecordOnly("tmpRecord")

    dms.data("tmpRecord", 1, 0, 0) = "6"
    ' The grid is filled asynchronously, so rows may not yet be present when this method returns.
    EmailList.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.record("tmpRecord"), False)
    EmailList.GridView1.OptionsView.ColumnAutoWidth = True

  End Sub

  Public Property ID As String = ""
  Public Property clos As Integer = 0
  Private IDfield As String = ""

  Private Sub CampEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    LoadList()


  End Sub

  Private Sub btnLoadSave_Click(sender As Object, e As EventArgs)
    pnlEditor.Visible = False
  End Sub

  Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
    If TamplateName.Text.Trim = "" Then
      DmsMsgbox("Please enter a name for this tamplate", MsgBoxStyle.Exclamation, "Tamplate")
      Exit Sub
    End If
    ' Field 1 holds "7" only when the Email record was prepared by EmailList_RowSelected, so only
    ' an edit of an existing template sends the selected ID.
    If dms.data("Email", 1, 0, 0) = "7" Then
      dms.data("Email", 1, 2, 0) = ID
    End If
    dms.data("Email", 2, 0, 0) = TamplateName.Text
    dms.data("Email", 3, 0, 0) = TamplateDesc.Text
    ' Subvalues 3 and 4 of field 4 take the staff number and date on every save, while New fills
    ' subvalues 1 and 2 only once.
    dms.data("Email", 4, 3, 0) = dmsuser.StaffNo
    dms.data("Email", 4, 4, 0) = [Date]()
    ' Fields 4 and 5 of the loaded "Data" record are copied across unchanged, so these values come
    ' from the last selected template.
    dms.data("Email", 5, 0, 0) = dms.data("Data", 4, 0, 0)
    dms.data("Email", 6, 0, 0) = dms.data("Data", 5, 0, 0)
    dms.data("Email", 7, 0, 0) = subject.Text
    dms.data("Email", 8, 0, 0) = DmsHTMLEmail1.HTMBody


    dms.CreateRecordOnly("tmpa")
    dms.record("tmpa") = dms.CallProg("WIN.EMAIL.TEMPLATE.MANAGE", dms.record("Email"))

    ' The panel stays open unless the server returns "1", so the user can correct the template and
    ' save again, but the list is reloaded and ID is cleared either way.
    If dms.data("tmpa", 1, 0, 0) = "1" Then
      pnlEditor.Visible = False
    End If
    LoadList()
    ID = ""

  End Sub


  Private Sub NewButton_Click_1(sender As Object, e As EventArgs) Handles NewButton.Click

    DmsHTMLEmail1.HTMBody = ""
    TamplateName.Text = ""
    ' The Email record is recreated with field 1 set to "8", which SaveButton_Click does not treat
    ' as an edit, so no ID is sent.
    dms.CreateRecordOnly("Email")
    dms.data("Email", 1, 0, 0) = "8"
    dms.data("Email", 4, 1, 0) = dmsuser.StaffNo
    dms.data("Email", 4, 2, 0) = [Date]()
    pnlEditor.Visible = True
  End Sub

  Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
    pnlEditor.Visible = False
    DmsHTMLEmail1.HTMBody = ""
    TamplateName.Text = ""
    TamplateDesc.Text = ""
    subject.Text = ""
    ID = ""
  End Sub

  Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
    If ID <> "" Then
      ' The template record is read by key, given a value of "1" in field 1 subvalue 2, and
      ' written back. Nothing happens when no row has been chosen.
      dms.createrecord("Delete", "EMAIL.TEMPLATES", ID)
      dms.data("Delete", 1, 2, 0) = "1"
      dms.WriteRecord("Delete")
      dms.CreateRecordOnly("tmpRecord")
      dms.data("tmpRecord", 1, 0, 0) = "0"
      LoadList()
    End If
  End Sub

  Private Sub EmailList_RowClicked(rowno As Integer) Handles EmailList.RowClicked
    ID = EmailList.Item(rowno, 0)


  End Sub

  Private Sub EmailList_RowSelected(RowNo As Integer) Handles EmailList.RowSelected2
    Dim html As String
    ID = EmailList.Item(RowNo, 0)
    pnlEditor.Visible = True


    dms.createrecord("Data", "EMAIL.TEMPLATES", ID)
    html = ""
    ' Template HTML begins at field 7 and may span all later fields. Each field has every "ý"
    ' character removed before the fields are joined in order.
    For i = 7 To dms.Dcount("Data", 0, 0)
      Dim strg As String = dms.data("Data", i, 0, 0)
      Dim addHtml = strg.Replace("ý", "")
      html &= addHtml

    Next

    DmsHTMLEmail1.HTMBody = html


    ' This prepares the request for an edit, and it has to run after the load so that a later Save
    ' uses the selected ID.
    dms.CreateRecordOnly("Email")
    dms.data("Email", 1, 0, 0) = "7"

  End Sub

  Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles TestButton.Click
    ' The Test button toggles the recipient label, text box and Send button as a group.
    If EMLabel.Visible Then
      EMLabel.Visible = False
      EmlTextBox.Visible = False
      SendButton.Visible = False
      Exit Sub
    End If
    EMLabel.Visible = True
    EmlTextBox.Visible = True
    SendButton.Visible = True

  End Sub

  Public Function ValidEmailAddress(ByVal emailAddress As String, ByRef errorMessage As String) As Boolean
    If emailAddress.Length = 0 Then
      errorMessage = "E-mail address is required."
      Return False
    End If
    If emailAddress.IndexOf("@") > -1 Then
      If emailAddress.IndexOf(".", emailAddress.IndexOf("@")) > emailAddress.IndexOf("@") Then
        If emailAddress.Split(CChar(".")).Length > 0 Then
          If emailAddress.Split(CChar("."))(1) <> "" Then
            errorMessage = ""
            Return True
          End If
        End If
      End If
    End If
    errorMessage = "E-mail address must be valid e-mail address format."
    Return False
  End Function
  Private Sub SendButton_Click(sender As Object, e As EventArgs) Handles SendButton.Click
    ' An empty recipient exits silently, while a malformed one shows the validator's message.
    If EmlTextBox.Text = "" Then
      Exit Sub
    End If
    Dim ret As String
    dms.CreateRecordOnly("SendEmail")
    dms.data("SendEmail", 1, 0, 0) = "Test"
    Dim errorMessage = ""
    If Not ValidEmailAddress(EmlTextBox.Text, errorMessage) Then
      DmsMsgbox(errorMessage)
      Exit Sub
    End If
    dms.data("SendEmail", 2, 0, 0) = EmlTextBox.Text
    dms.data("SendEmail", 3, 0, 0) = dmsuser.StaffName & " - Template test"
    dms.data("SendEmail", 4, 0, 0) = dmsuser.Email
    dms.data("SendEmail", 5, 0, 0) = subject.Text
    dms.data("SendEmail", 6, 0, 0) = ""

    dms.data("SendEmail", 10, 0, 0) = DmsHTMLEmail1.HTMBody

    dms.CreateRecordOnly("Answ")
    dms.record("Answ") = dms.CallProg("WIN.SEND.HTML.EMAIL", dms.record("SendEmail"))
    ret = dms.data("Answ", 1, 0, 0)
    ' Success is reported only when the server returns "1". The test controls are hidden whatever
    ' the result.
    If ret = "1" Then
      DmsMsgbox("Email was sent.", MsgBoxStyle.Exclamation, "Email")
    End If
    EMLabel.Visible = False
    EmlTextBox.Visible = False
    SendButton.Visible = False

  End Sub
  Private Sub SendLogFile(ByVal FileName As String, ByVal TargetName As String)
    Try
      Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://ftp.vendor.example/software/EmailImages/" & TargetName)
      request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
      request.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

      Dim streamReader As New IO.StreamReader(FileName)
      ' The whole file is read into memory so that ContentLength can be set before the request
      ' stream is opened.
      Dim Data As Byte() = IO.File.ReadAllBytes(FileName)

      streamReader.Close()

      request.ContentLength = Data.Length
      Dim requestStream As IO.Stream = request.GetRequestStream
      requestStream.Write(Data, 0, Data.Length)
      requestStream.Close()
      Dim response As System.Net.FtpWebResponse = request.GetResponse
      Dim status As String = response.StatusDescription
      response.Close()

    Catch ex As Exception

      ' Upload failures are logged and swallowed, so callers never see an exception.
      WriteDiagnostics("Error sending log: " & ex.Message, Nothing)

    End Try
  End Sub
  Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
    Dim Frm As New JalriTo.EmailImages
    Frm.AddImage(True)


  End Sub

  Private Sub UseButton_Click(sender As Object, e As EventArgs) Handles UseButton.Click
    ' The caller can read clos after the form closes to tell a Use close from any other close.
    clos = 1
    Me.Close()

  End Sub


  Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)

  End Sub

  Private Sub DmsFields_RowClick(ByVal RowNo As Integer)


  End Sub

  Private Sub DmsFields_RowSelected(ByVal RowNo As Integer)



  End Sub


  Private Sub HtmlEditor_HtmlElementMouseDown(sender As Object, e As HtmlEditorControl.Domain.BOs.EditorEventArgs.HtmlElementClickedEventArgs)


    If e.EventData.MouseButtonsPressed = MouseButtons.Right Then
      ' A right-click on a link opens the link dialog with the link's href, its inner HTML and the
      ' current Data record.
      If e.ClickedElement.TagName = "A" Then
        Dim LNK As String = e.ClickedElement.GetAttribute("href")
        Dim LKT As String = e.ClickedElement.InnerHtml

        Dim Frm As JalriTo.frmCreateLink = New JalriTo.frmCreateLink(LNK, LKT, dms.record("Data"))
        Frm.ShowDialog()
        ' "C" and "D" both blank the clicked anchor's text and href and take back the dialog's
        ' updated Data record. Any other CloseF value leaves the anchor and the record untouched.
        If Frm.CloseF = "C" Then
          e.ClickedElement.InnerHtml = ""
          e.ClickedElement.SetAttribute("href", "")

          Dim NewLink As String = "<a href=" & Chr(34) & Frm.link & Chr(34) & ">" & Frm.linkText & "</a>"
          dms.record("Data") = Frm.Data

        End If

        If Frm.CloseF = "D" Then
          e.ClickedElement.InnerHtml = ""
          e.ClickedElement.SetAttribute("href", "")

          dms.record("Data") = Frm.Data


        End If
        Frm.Dispose()
        Frm = Nothing
      End If
    End If



  End Sub

  Private Sub HtmlEditor_Pasting(sender As Object, e As HtmlEditorControl.Domain.BOs.EditorEventArgs.PastingHtmlEventArgs)
    Dim pastingTxt As String = e.PastingHtml.ToString()

  End Sub

  Private Sub EmailList_Load(sender As Object, e As EventArgs)

  End Sub




End Class
