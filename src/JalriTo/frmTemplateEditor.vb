Public Class frmTemplateEditor
    Public typeOfform As Integer
    Dim IDfield As String = ""
    Private Sub frmTemplateEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A typeOfform of 2 puts the form in letter mode, so the email-only controls are hidden
        ' and templates are keyed with ".LETTER" instead of ".EMAIL"; the field must be set before
        ' the form loads.
        If typeOfform = 2 Then
            SubjectLabel.Visible = False
            subject.Visible = False
            EMLabel.Visible = False
            EmlTextBox.Visible = False
            SendButton.Visible = False

        End If

        HtmlEditor.BtnInsertYouTubeVideo.Visible = False
        HtmlEditor.BtnNew.Visible = False
        HtmlEditor.BtnOpen.Visible = False
        HtmlEditor.BtnSave.Visible = False
        HtmlEditor.BtnBodyStyle.Visible = False
        HtmlEditor.BtnHorizontalRule.Visible = False
        HtmlEditor.BtnImage.Visible = False
        HtmlEditor.BtnPasteFromMSWord.Visible = False
        ' A scratch record with "3" in field 1 is passed to WIN.GET.EMAIL.FIELDS to fill the
        ' DmsFields grid.
        dms.CreateRecordOnly("tmpA")
        dms.set_data("tmpA", 1, 0, 0, "3")
        DmsFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.get_record("tmpA"))

        dms.createrecord("Fields", "DMS.TEXT", "MIMETO.FIELDS", DorleVo.clsDmsData.ReadAction.ReadRecord)
        dms.createrecord("jobs", "PARAMETERS", "MIMETO.JOBS", DorleVo.clsDmsData.ReadAction.ReadRecord)
        Dim jcount As Integer = dms.get_Dcount("jobs", 1, 0)
        Dim BranchNo As Integer = dmsuser.BranchNo
        template.Items.Add("MOT")
        template.Items.Add("SERVICE")
        template.Items.Add("SERVICE/MOT")
        Dim jb As Integer
        ' Field 1 of the jobs record holds job names and field BranchNo+1 holds a flag per job, so
        ' for branch 2 field 3 is checked; a job is listed only when its flag is 1, and the first
        ' two values are skipped.
        For jb = 3 To jcount
            If dms.get_data("jobs", BranchNo + 1, jb, 0) = 1 Then
                template.Items.Add(dms.get_data("jobs", 1, jb, 0))
            End If
        Next
        Dim countfiels As Integer
        countfiels = 1
        ' Field names are read one field at a time until the first empty value, so a gap ends the
        ' list.
        Do While dms.get_data("Fields", countfiels, 1, 0) <> ""
            Fields.Items.Add(dms.get_data("Fields", countfiels, 1, 0))
            countfiels += 1
        Loop
        Fields.SelectedIndex = 0
        ' Setting the index fires template_SelectedIndexChanged, which loads the stored MOT
        ' template into the editor at startup.
        template.SelectedIndex = 0
    End Sub

    Private Sub DmsFields_RowClick(RowNo As Integer) Handles DmsFields.RowClick
        ' Only the clicked row's first column is kept; RowSelected inserts it later, so until a
        ' row is clicked the inserted text is the initial empty string.
        IDfield = DmsFields.get_data(RowNo, 1, 1)

    End Sub

    Private Sub DmsFields_RowSelected(RowNo As Integer) Handles DmsFields.RowSelected
        HtmlEditor.Content.InsertHtml(IDfield, True)

    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim name As String = template.Items(template.SelectedIndex)
        Dim Type As String = ".EMAIL"
        If typeOfform = 2 Then
            Type = ".LETTER"
        End If
        ' The key must match the one in template_SelectedIndexChanged, e.g. "MIMETO.MOT.EMAIL.3" for
        ' branch 3. Field 1 holds the subject and field 2 holds the HTML with CR and LF removed.
        dms.createrecord("save", "PARAMETERS", "MIMETO." + name & Type & "." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        dms.set_data("save", 1, 0, 0, subject.Text)
        dms.set_data("save", 2, 0, 0, HtmlEditor.Content.GetDocumentHtml().Replace(vbCr, "").Replace(vbLf, ""))
        dms.WriteRecord("save")
        HtmlEditor.Content.ClearContent()
        ' Reloading from the record just written makes the editor show what was stored, with line
        ' breaks already stripped.
        template_SelectedIndexChanged(template, EventArgs.Empty)
    End Sub

    Private Sub template_SelectedIndexChanged(sender As Object, e As EventArgs) Handles template.SelectedIndexChanged
        HtmlEditor.Content.ClearContent()
        Dim Type As String = ".EMAIL"
        If typeOfform = 2 Then
            Type = ".LETTER"
        End If
        Dim name1 As String = template.Items(template.SelectedIndex)
        dms.createrecord("save", "PARAMETERS", "MIMETO." + name1 & Type & "." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Field 2 holds the HTML body and field 1 the subject, matching the order written by
        ' SaveButton_Click.
        HtmlEditor.Content.SetDocumentHtml(dms.get_data("save", 2, 0, 0))
        subject.Text = dms.get_data("save", 1, 0, 0)
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim m As New EmailImages
        Dim img As String
        ' The string returned by AddImage is inserted as raw HTML at the cursor.
        img = m.AddImage(True)
        HtmlEditor.Content.InsertHtml(img, False)
    End Sub

    Private Sub SendButton_Click(sender As Object, e As EventArgs) Handles SendButton.Click
        ' An empty address ends the send without any message; other invalid addresses get the
        ' error text below.
        If EmlTextBox.Text = "" Then Exit Sub
        dms.CreateRecordOnly("SendEmail")
        dms.set_data("SendEmail", 1, 0, 0, "Test")
        Dim Errmes As String = ""
        If Not ValidEmailAddress(EmlTextBox.Text, Errmes) Then
            Call DorleVo.clsDmsData.DmsMsgbox(Errmes, vbExclamation, "Email") : Exit Sub
        End If
        dms.set_data("SendEmail", 2, 0, 0, EmlTextBox.Text)
        dms.set_data("SendEmail", 3, 0, 0, "From Test")
        dms.set_data("SendEmail", 4, 0, 0, dmsuser.Email)
        dms.set_data("SendEmail", 5, 0, 0, subject.Text)
        dms.set_data("SendEmail", 6, 0, 0, "")
        ' A copy of the current HTML is also written to test.html in the user's temp folder.
        HtmlEditor.Content.SaveDocumentHtmlToFile(IO.Path.Combine(IO.Path.GetTempPath(), "test.html"))
        dms.set_data("SendEmail", 10, 0, 0, HtmlEditor.Content.GetDocumentHtml().Replace(vbCr, "").Replace(vbLf, ""))
        dms.CreateRecordOnly("Answ")
        ' The reply of WIN.SEND.HTML.EMAIL goes into Answ, and only "1" in its field 1 is reported
        ' as sent; other replies show nothing.
        dms.set_record("Answ", dms.CallProg("WIN.SEND.HTML.EMAIL", dms.get_record("SendEmail")))
        If (dms.get_data("Answ", 1, 0, 0) = "1") Then
            Call DorleVo.clsDmsData.DmsMsgbox("Email was send", vbExclamation, "Email")
        End If
    End Sub
    Public Function ValidEmailAddress(emailAddress As String, ByRef errorMessage As String) As Boolean
        If emailAddress.Length = 0 Then
            errorMessage = "E-mail address is required."
            Return False
        End If
        If emailAddress.IndexOf("@") > -1 Then
            If emailAddress.IndexOf(".", emailAddress.IndexOf("@")) > emailAddress.IndexOf("@") Then
                Dim s As String() = emailAddress.Split("."c)
                If s.Length > 0 Then
                    If s(1) <> "" Then
                        errorMessage = ""
                        Return True
                    End If
                End If
            End If
        End If

        errorMessage = "E-mail address must be valid e-mail address format."
        Return False
    End Function

    ''' <summary>
    ''' Closing discards any unsaved editor changes.
    ''' </summary>
    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
End Class
