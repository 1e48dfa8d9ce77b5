' A branch-level setup form for appointment, invoice, thank-you and reminder messages, sent by
' email or SMS, plus the SMS send hour and the reminder schedule. Load reads each text as a named
' dms record, keyed by the user's branch where it applies, and puts the HTML ones into the
' editors. Focus and tab handlers set _ActiveBox, which decides where a clicked substitution token
' or an uploaded image lands. Save writes the records back and passes the SMS hour and the email
' reminder time to server programs. Other handlers keep the list of SMS reminder days and the
' named email templates, and refresh each list after it changes.
Partial Public Class frmEmailSetup
    Inherits TalvoTia.frmDmsBase


    Private Sub frmEmailSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both editors lose their new, open, save, image and YouTube buttons, so content is
            ' edited only in place and saved through this form's own Save button.
            EmailEditor.BtnInsertYouTubeVideo.Visible = False
            EmailEditor.BtnNew.Visible = False
            EmailEditor.BtnOpen.Visible = False
            EmailEditor.BtnSave.Visible = False
            EmailEditor.BtnImage.Visible = False

            EmailEditor2.BtnInsertYouTubeVideo.Visible = False
            EmailEditor2.BtnNew.Visible = False
            EmailEditor2.BtnOpen.Visible = False
            EmailEditor2.BtnSave.Visible = False
            EmailEditor2.BtnImage.Visible = False

            ' Each createrecord call loads a record under a local alias that later get_data,
            ' set_data and WriteRecord calls use. Most keys end in the branch number, so each
            ' branch keeps its own texts.
            dms.createrecord("Email", "PARAMETERS", "WORKS.APPOINTMENT.EMAIL." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
            ' The stored HTML has every ý and ü character removed before it is shown in the
            ' editor. The thank-you, invoice and reminder texts below go through the same step.
            Dim str As String = dms.get_data("Email", 1, 0, 0).Replace("ý", "").Replace("ü", "")
            EmailEditor.Content.SetDocumentHtml(str)

            dms.createrecord("Sms", "PARAMETERS", "WORKS.APPOINTMENT.SMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)

            dms.createrecord("SMSThankYou", "PARAMETERS", "WORKS.APPOINTMENT.THANK.YOU.SMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)

            dms.createrecord("SmsReminder", "PARAMETERS", "WORKS.APPOINTMENT.SMS.REMINDER." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)

            dms.createrecord("StandardNotes", "PROFILE.TABLES", "WORKSHOP.STANDARD.NOTES", DorleVo.clsDmsData.ReadAction.Read)

            dms.createrecord("EmailInvoice", "PARAMETERS", "SERVICE.INV.TEXT." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)

            dms.createrecord("EmailThankYou", "PARAMETERS", "WORKS.APPOINTMENT.THANK.YOU.EMAIL." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)


            dms.createrecord("SMSTime", "PARAMETERS", "CUSTOM.SMS.TIME", DorleVo.clsDmsData.ReadAction.Read)



            dms.createrecord("EmailReminder", "PARAMETERS", "WORKS.APPOINTMENT.EMAIL.REMINDER." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)

            ' Field 1 holding "1" means a custom SMS hour is on, and field 2 then holds that hour.
            ' When it is off, SMSHours keeps whatever value the control already had.
            If dms.get_data("SMSTime", 1, 1, 0) = "1" Then
                SMSTimeCheck.Checked = True
                ' Adding 0 makes the string from get_data convert to a number before it goes into
                ' the numeric control. For example, "18" + 0 gives 18.
                SMSHours.Value = dms.get_data("SMSTime", 2, 1, 0) + 0
            Else
                SMSTimeCheck.Checked = False
            End If


            Dim strTY As String = dms.get_data("EmailThankYou", 1, 0, 0).Replace("ý", "").Replace("ü", "")
            EmailThankYouHTMLEditor.Content.SetDocumentHtml(strTY)

            Dim strEmailInvoice As String = dms.get_data("EmailInvoice", 1, 0, 0).Replace("ý", "").Replace("ü", "")
            EmailEditor2.Content.SetDocumentHtml(strEmailInvoice)

            ' The reminder HTML is in field 4 of its record, not field 1. tbxTime_SolrifenUpdated
            ' and btnSave_Click treat field 1 as a time in seconds.
            Dim strEmailReminder As String = dms.get_data("EmailReminder", 4, 0, 0).Replace("ý", "").Replace("ü", "")
            WinFormHtmlEditor1.Content.SetDocumentHtml(strEmailReminder)

            populateDays()

            ' Column 1 holds the token that gets inserted and has width 0, so users see only the
            ' description in column 2 but selecting a row still gives the token.
            With tblSubstitution
                .Cols = 2
                .set_ColWidth(1, 0)
                .set_ColHeaderDesc(1, "Data")
                .set_ColWidth(2, 100)
                .set_ColHeaderDesc(2, "Description")
                .resizeTable()
                .AddRow(New String() {"{Reg}", "Reg No"}, False, False)
                .AddRow(New String() {"{Make}", "Vehicle Make"}, False, False)
                .AddRow(New String() {"{Model}", "Vehicle Model"}, False, False)
                .AddRow(New String() {"{JobNo}", "Job No"}, False, False)
                .AddRow(New String() {"{JobTime}", "Appointment Time"}, False, False)
                .AddRow(New String() {"{JobDate}", "Appointment Date"}, False, False)
                .AddRow(New String() {"{Name}", "Customer Name"}, False, False)
                .AddRow(New String() {"{From}", "Staff Name"}, False, False)
                .AddRow(New String() {"{Payment}", "Link for payment"}, False, False)
                .AddRow(New String() {"{ObPayment}", "Link for Open Banking Payment"}, False, False)

            End With
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmEmailSetup.vb_frmEmailSetup_Load - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    Private Sub populateDays()
        dms.CreateRecordOnly("param")
        dms.set_data("param", 1, 0, 0, dmsuser.BranchNo)
        daytimereport.PopulateCallAsync("WIN.WORKS.POPULATE.TIMEDAYREPORT", dms.get_record("param"), False)
    End Sub

    Private Sub tblSubstitution_RowSelected(RowNo As Integer) Handles tblSubstitution.RowSelected
        Try

            ' _ActiveBox holds the last focused editor or 1 + the selected tab index. Cases 1–6
            ' match the focus handlers below. Any value without a case, such as 7 or 9, inserts
            ' nothing.
            Select Case _ActiveBox
                Case "1"
                    EmailEditor.Content.InsertHtml(tblSubstitution.get_data(RowNo, 1, 1), False)
                Case "2"
                    txtSms.Text = txtSms.Text.Insert(txtSms.SelectionStart, tblSubstitution.get_data(RowNo, 1, 1))
                Case "3"
                    txtsmsRem.Text = txtsmsRem.Text.Insert(txtsmsRem.SelectionStart, tblSubstitution.get_data(RowNo, 1, 1))
                Case "4"
                    txtStandardNotes.Text = txtStandardNotes.Text.Insert(txtStandardNotes.SelectionStart, tblSubstitution.get_data(RowNo, 1, 1))
                Case "5"
                    EmailEditor2.Content.InsertHtml(tblSubstitution.get_data(RowNo, 1, 1), False)
                Case "6"
                    ' Both thank-you targets get the token with its braces turned into slashes, so
                    ' {Reg} is inserted as /Reg/. The other targets get it with braces.
                    EmailThankYouHTMLEditor.Content.InsertHtml(tblSubstitution.get_data(RowNo, 1, 1).Replace("{", "/").Replace("}", "/"), False)
                Case "8"
                    SMSThankYouTextBox.Text = SMSThankYouTextBox.Text.Insert(SMSThankYouTextBox.SelectionStart, tblSubstitution.get_data(RowNo, 1, 1).Replace("{", "/").Replace("}", "/"))
                Case "10"
                    WinFormHtmlEditor1.Content.InsertHtml(tblSubstitution.get_data(RowNo, 1, 1), False)
            End Select

        Catch ex As Exception
            WriteDiagnostics("frmEmailSetup.vb_tblSubstitution_RowSelected - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            ' Line breaks are removed from the editor HTML before it is stored. The invoice,
            ' thank-you and reminder texts are handled the same way.
            Dim str As String = EmailEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")

            dms.set_data("Email", 1, 0, 0, str)
            dms.WriteRecord("Email")

            ' Sms, SmsReminder, StandardNotes and SMSThankYou are written as they are in their dms
            ' records. This handler copies no control text into them.
            dms.WriteRecord("Sms")

            dms.WriteRecord("SmsReminder")

            dms.WriteRecord("StandardNotes")

            dms.WriteRecord("SMSThankYou")

            Dim strInvoice As String = EmailEditor2.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
            dms.set_data("EmailInvoice", 1, 0, 0, strInvoice)
            dms.WriteRecord("EmailInvoice")

            Dim strThankYou As String = EmailThankYouHTMLEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
            dms.set_data("EmailThankYou", 1, 0, 0, strThankYou)
            dms.WriteRecord("EmailThankYou")

            ' The SMS setting goes to a server program, not through WriteRecord: field 1 is the
            ' checkbox state and field 2 is the hour. The program's reply replaces the smsTmp
            ' record.
            dms.CreateRecordOnly("smsTmp")
            dms.set_data("smsTmp", 1, 1, 0, SMSTimeCheck.Checked)
            dms.set_data("smsTmp", 2, 1, 0, SMSHours.Value)
            dms.set_record("smsTmp", dms.CallProg("WIN.WORKS.SAVE.SMS.TIME", dms.get_record("smsTmp")))

            ' The reminder HTML goes into field 4. The time in field 1 is sent with the branch
            ' number to WIN.WORKS.SAVE.EMAIL.TIME before the record itself is written.
            Dim strEmailReminder As String = WinFormHtmlEditor1.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
            dms.set_data("EmailReminder", 4, 0, 0, strEmailReminder)
            dms.CreateRecordOnly("temp")
            dms.set_data("temp", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("temp", 2, 0, 0, dms.get_data("EmailReminder", 1, 0, 0))
            dms.CallProg("WIN.WORKS.SAVE.EMAIL.TIME", dms.get_record("temp"))
            dms.WriteRecord("EmailReminder")

        Catch ex As Exception
            WriteDiagnostics("frmEmailSetup.vb_btnSave_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub txtBody_SolrifenUpdated()

    End Sub

    Private Sub EmailEditor_GotFocus(sender As Object, e As EventArgs) Handles EmailEditor.GotFocus
        _ActiveBox = 1
    End Sub

    Private Sub txtSms_Enter(sender As Object, e As EventArgs) Handles txtSms.Enter
        _ActiveBox = 2
    End Sub

    Private Sub txtsmsRem_Enter(sender As Object, e As EventArgs) Handles txtsmsRem.Enter
        _ActiveBox = 3
    End Sub

    Private Sub txtStandardNotes_Enter(sender As Object, e As EventArgs) Handles txtStandardNotes.Enter
        _ActiveBox = 4
    End Sub

    Private Sub EmailEditor2_Enter(sender As Object, e As EventArgs) Handles EmailEditor2.Enter
        _ActiveBox = 5
    End Sub

    Private Sub EmailThankYouHTMLEditor_Enter(sender As Object, e As EventArgs) Handles EmailThankYouHTMLEditor.Enter
        _ActiveBox = 6
    End Sub

    Private Sub SolrifenLookup1_SolrifenChanged() Handles DmsLookup1.DmsChanged
        Try
            txtStandardNotes.Vmc = dms.get_datanumeric("StandardNoteNo", 1, 0, 0)
            dms.set_data("StandardNotes", 1, dms.get_datanumeric("StandardNoteNo", 1, 0, 0), 0, DmsLookup1.SelectedItem)
        Catch ex As Exception
            WriteDiagnostics("frmEmailSetup.vb_SolrifenLookup1_SolrifenChanged - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub TabControl1_TabIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.TabIndexChanged

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' A tab change also sets the insert target, so tab index 0 gives 1 and tab index 9
            ' gives 10, which selects WinFormHtmlEditor1 in tblSubstitution_RowSelected.
            _ActiveBox = TabControl1.SelectedTabPageIndex + 1
            ' The SMS template tab hides the substitution list and Save button, because it hosts a
            ' separate editor that saves for itself.
            If TabControl1.SelectedTabPage Is smsTemplates Then

                Label3.Visible = False
                tblSubstitution.Visible = False
                btnSave.Visible = False
                ' The template editor is loaded from DmsSales.dll by type name only on the first
                ' visit. Later visits reuse the same instance inside the smsTemplates page.
                If frmSalesSmsTemplateEditor Is Nothing Then
                    frmSalesSmsTemplateEditor = DmsObjects.Functions.LoadMeByName("DmsSales.dll", "DmsSales.frmSalesSmsTemplateEditor", Nothing)
                    frmSalesSmsTemplateEditor.fromJob()
                    frmSalesSmsTemplateEditor.makeContained(smsTemplates)
                End If
            Else
                Label3.Visible = True
                tblSubstitution.Visible = True
                btnSave.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmEmailSetup.vb_TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)

        End Try
        ' This check runs after the Try block, so the template list still refreshes if the code
        ' above threw.
        If TabControl1.SelectedTabPage Is tabEmailTemplates Then
            populateEmailTemplates()
        End If

    End Sub

    Private Sub populateEmailTemplates()
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
        rptEmailTemplates.PopulateCallAsync("WIN.WORKS.EMAIL.TEMPLATE", dms.get_record("tmp"), False)
    End Sub
    Private Sub insertimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles insertimage.Click, ToolStripButton2.Click
        Dim filePath As String
        Dim fileKb As Integer
        Dim resize As Integer

        Dim NewImage As System.Drawing.Image
        Dim imageExt As String
        Dim imageTime As String
        Dim fileName As String
        Dim solrifenServerName As String
        ' The server name with its dots removed starts every uploaded image name.
        solrifenServerName = dms.GetDmsServerName.Replace(".", "")
        Dim FileDialog As New OpenFileDialog

        With FileDialog
            .Reset()
            .Multiselect = False
            .Title = "Insert Image"
            .Filter = "Picture file|*.jpg;*.png"
            .ShowHelp = True
            .ShowDialog()
            .Dispose()
        End With


        If FileDialog.FileNames.Count > 0 Then
            ' The size is rounded to whole kilobytes. For example, 307,200 bytes gives 300 KB,
            ' which is over 200, so the image gets resized.
            fileKb = CInt(Math.Round(FileLen(FileDialog.FileName) / 1024, 0))
            filePath = FileDialog.FileName
            resize = 0
            If fileKb > 200 Then
                Dim count As Integer = 1
                NewImage = System.Drawing.Image.FromFile(filePath)
                Dim savePath As String = System.Windows.Forms.Application.StartupPath & "\test.jpg"
                ' Each pass redraws the original image count percent smaller and saves it as JPEG
                ' to test.jpg in the startup folder, until the file is 150 KB or less. For
                ' example, with a 1000-pixel-wide image, pass 5 gives width Int(1000 - 1000*0.05)
                ' = 950.
                While (fileKb > 150)
                    Dim width As Integer = Int(NewImage.Width - NewImage.Width * (count / 100))
                    Dim height As Integer = Int(NewImage.Height - NewImage.Height * (count / 100))
                    Dim newbmp As New Bitmap(width, height)
                    Dim gr As Graphics = Graphics.FromImage(newbmp)
                    gr.InterpolationMode = Drawing2D.InterpolationMode.Default
                    gr.DrawImage(NewImage, 0, 0, width, height)
                    newbmp.Save(savePath, System.Drawing.Imaging.ImageFormat.Jpeg)
                    fileKb = CInt(Math.Round(FileLen(savePath) / 1024, 0))
                    count += 1
                End While
                ' From here on, the upload uses the resized copy, and resize = 1 makes sure that
                ' temporary file is deleted after the upload.
                filePath = savePath
                resize = 1
            End If


            imageExt = IO.Path.GetExtension(filePath)

            ' The current date and time are turned into a string and stripped of colons, slashes
            ' and spaces. This gives a name part that changes with each second, in a format that
            ' follows the machine's culture settings.
            imageTime = Date.Now()
            imageTime = imageTime.Replace(":", "")
            imageTime = imageTime.Replace("/", "")
            imageTime = imageTime.Replace(" ", "")

            fileName = solrifenServerName & imageTime.Replace(":", "") & imageExt
            SendLogFile(filePath, fileName)

            ' Only an _ActiveBox of 1 puts the image tag in the appointment editor. Every other
            ' value, including thank-you or reminder targets, puts it in the invoice editor.
            If _ActiveBox = 1 Then

                EmailEditor.Content.InsertHtml("<img alt="""" src=""http://media.example/emailimages/" & fileName & """ />", False)
            Else
                EmailEditor2.Content.InsertHtml("<img alt="""" src=""http://media.example/emailimages/" & fileName & """ />", False)
            End If
            If resize = 1 Then
                System.IO.File.Delete(filePath)
                resize = 0
            End If

        End If
    End Sub
    Private Sub SendLogFile(ByVal FileName As String, ByVal TargetName As String)

        Dim data() As Byte
        ' The target path combines the server incoming directory with the generated image name, so
        ' two uploads in the same second from the same server overwrite each other.
        Dim path = IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, TargetName)
        Dim mstrm As New System.IO.MemoryStream
        ' The whole local file is read into one byte array sized to its length, and the file is
        ' closed before the write.
        Dim filestr As System.IO.FileStream = System.IO.File.Open(FileName, IO.FileMode.Open)
        Dim bytes(0 To filestr.Length - 1) As Byte
        filestr.Read(bytes, 0, filestr.Length)
        filestr.Close()
        dms.WriteFile(path, bytes)
        ' The bytes just written are read back from the server path into a memory stream, which is
        ' then disposed.
        data = dms.ReadFile(path)

        mstrm.Write(data, 0, data.GetLongLength(0))

        mstrm.Dispose()

        ' WIN.UPLOAD.EMAIL.IMAGE gets the incoming directory in field 1 and the file name in field
        ' 2. Its reply is stored in the "respond" record.
        dms.CreateRecordOnly("savefile")
        dms.set_data("savefile", 1, 0, 0, Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory)
        dms.set_data("savefile", 2, 0, 0, TargetName)
        dms.set_record("respond", dms.CallProg("WIN.UPLOAD.EMAIL.IMAGE", dms.get_record("savefile")))


    End Sub

    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click

    End Sub


    Private Sub btnAddEmailTemplate_Click(sender As Object, e As EventArgs) Handles btnAddEmailTemplate.Click
        ' The typed name, even if empty, is passed straight to a new frmEmailEditor. The list is
        ' reloaded after the modal editor closes.
        Dim templateName As String = dms.InputBox("Name", "Email Template Name", "")
        Dim selectedTemplate As frmEmailEditor = New frmEmailEditor(templateName)
        selectedTemplate.ShowDialog()
        populateEmailTemplates()
    End Sub

    Private Sub rptEmailTemplates_Load(sender As Object, e As EventArgs) Handles rptEmailTemplates.Load

    End Sub

    Private Sub rptEmailTemplates_RowSelected2(rowNo As Integer) Handles rptEmailTemplates.RowSelected2
        ' The template name is taken from column 0 of the clicked row. It is stored in the form's
        ' own Name property and then used to open the editor.
        Me.Name = rptEmailTemplates(rowNo, 0)
        Dim selectedTemplate As frmEmailEditor = New frmEmailEditor(Me.Name)
        selectedTemplate.ShowDialog()
        populateEmailTemplates()
    End Sub

    Private Sub addDayBtn_Click(sender As Object, e As EventArgs) Handles addDayBtn.Click
        Try
            ' The value in field 1 of "daytmp" is appended as the next value of SmsReminder field
            ' 2. For example, with 3 days stored, it goes in position 4. The record is written and
            ' the list reloaded, and any exception is silently ignored.
            dms.set_data("SmsReminder", 2, dms.get_Dcount("SmsReminder", 2, 0) + 1, 0, dms.get_data("daytmp", 1, 0, 0))
            dms.WriteRecord("SmsReminder")
            populateDays()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub daytimereport_RowSelected2(rowNo As Integer) Handles daytimereport.RowSelected2
        ' Clicking or selecting a row in the day list sets rowNum, which deleteRow then uses.
        rowNum = rowNo
    End Sub
    Private Sub deleteRow()

        Try
            ' Report rows are counted from 0 and dms value positions from 1, so row 0 deletes
            ' value 1.
            dms.Delete("SmsReminder", 2, rowNum + 1, 0)
            dms.WriteRecord("SmsReminder")
            populateDays()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SolrifenButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        deleteRow()
    End Sub

    Private Sub daytimereport_RowClicked(rowno As Integer) Handles daytimereport.RowClicked
        rowNum = rowno
    End Sub

    Private Sub SMSTimeCheck_CheckedChanged(sender As Object, e As EventArgs) Handles SMSTimeCheck.CheckedChanged
        If SMSTimeCheck.Checked = True Then
            ' When the checkbox is turned on and no hour is stored, 17 is saved as the default
            ' before it is shown. Turning it off resets the control to 17.
            If dms.get_data("CUSTOM.SMS.TIME", 2, 1, 0) = "" Then dms.set_data("CUSTOM.SMS.TIME", 2, 1, 0, 17)
            SMSHours.Value = dms.get_data("CUSTOM.SMS.TIME", 2, 1, 0)

        Else
            SMSHours.Value = 17
        End If
    End Sub

    Private Sub tbxDaysPrior_SolrifenUpdated() Handles tbxDaysPrior.DmsUpdated
        ' Field 2 is the number of days before the booking. A value outside 1–7, such as 9, shows
        ' an error and is reset to 1.
        If (dms.get_data("EmailReminder", 2, 0, 0) > 7) Or (dms.get_data("EmailReminder", 2, 0, 0) < 1) Then
            DorleVo.clsDmsData.DmsMsgbox("The reminder must be scheduled between 1-7 days prior to the booking.", vbCritical, "Invalid schedule!")
            dms.set_data("EmailReminder", 2, 0, 0, "1")
        End If


    End Sub

    Private Sub tbxTime_SolrifenUpdated() Handles tbxTime.DmsUpdated
        Dim hours As Integer
        ' The time in field 1 is rounded to whole hours of 3600 seconds. For example, 37800 gives
        ' 10.5, which Integer conversion rounds to the even 10, so 36000 is stored.
        hours = dms.get_data("EmailReminder", 1, 0, 0) / 3600
        dms.set_data("EmailReminder", 1, 0, 0, hours * 3600)
    End Sub
End Class
