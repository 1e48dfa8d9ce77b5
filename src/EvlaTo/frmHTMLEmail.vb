' Composes and sends an HTML email to a customer, filling blank sender and branch details from the
' signed-in user and loading a default body from a PARAMETERS record chosen by typeofemail.
' Attachment paths are kept in the "Files" record of the shared solrifen object, paired by
' position with filelist: list index i maps to value i+1. Sending copies each attachment to the
' server webs directory and builds the "send" record for WIN.SEND.HTML.EMAIL. On success it sends
' a copy to the staff member, deletes the server copies and logs the contact in customer history.
' Inserted images are shrunk if large, uploaded, and referenced by an img tag.
Imports DorleVo.clsDmsData
Imports Extensions.[Global]
Imports Navigator.Core.Common.Helpers
Imports System.IO

Public Class frmHTMLEmail
    ' The base form's data object, under the name this form uses for it.
    Private solrifen As clsDmsData = dms
    ''' <summary>
    ''' Callers set these public fields before the form loads, because Load reads them. "1" loads
    ''' the SERVICE.INV.TEXT record and "" loads the DEFAULT.EMAIL record plus the customer lookup;
    ''' any other value loads no PARAMETERS record here.
    ''' </summary>
    Public typeofemail As String
    Public branchNum As String
    Public CusName As String
    Public CusEmail As String
    Public CusEmail2 As String
    Public StaffName As String
    Public StaffEmail As String
    Public custIDem As String
    Public staffNu As String
    Public attachment As String

    Public Property EmailBody As String
    Public Property EmailSubject As String

    ''' <summary>
    ''' In VB a Nothing string compares equal to "", so fields left unset also fall back to the
    ''' DmsUser values. The branch fallback must run before the PARAMETERS reads, because their keys
    ''' end with branchNum.
    ''' </summary>
    Private Sub frmHTMLEmail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' If staff number is empty then it must be a service department email function
        If staffNu = "" Then
            staffNu = DmsUser.StaffNo
        End If

        If StaffName = "" Then
            StaffName = DmsUser.StaffName
        End If

        If StaffEmail = "" Then
            StaffEmail = DmsUser.Email
        End If

        If branchNum = "" Then
            branchNum = DmsUser.BranchNo
        End If

        EmailEditor.BtnInsertYouTubeVideo.Visible = False

        EmailEditor.BtnNew.Visible = False
        EmailEditor.BtnOpen.Visible = False
        EmailEditor.BtnSave.Visible = False
        EmailEditor.BtnImage.Visible = False

        SecondEM.Visible = False

        If typeofemail = "1" Then
            solrifen.createrecord("DefEmail", "PARAMETERS", "SERVICE.INV.TEXT." & branchNum, ReadAction.Read)
        End If

        If typeofemail = "" Then
            solrifen.createrecord("DefEmail", "PARAMETERS", "DEFAULT.EMAIL." & branchNum, ReadAction.Read)
            If CusEmail = "" Then
                solrifen.createrecord("CusRec", "CUSTOMERS", custIDem, ReadAction.Read)
                ' Both customer addresses come from the same field and value of the CUSTOMERS
                ' record, as subvalues 1 and 2.
                CusEmail = solrifen.data("CusRec", 4, 3, 1)
                CusEmail2 = solrifen.data("CusRec", 4, 3, 2)
            End If

            ' The second-address checkbox appears only for default emails where the customer has a
            ' non-empty second address.
            SecondEM.Visible = True

            If CusEmail2 = "" Then
                SecondEM.Visible = False
            End If
        End If

        Dim sigtext As String

        ' A body passed in by the caller wins. Otherwise the body is field 1 of DefEmail with
        ' every "ý" character removed. When typeofemail matched neither case, DefEmail holds
        ' whatever the shared object already had.
        If String.IsNullOrEmpty(EmailBody) Then
            sigtext = solrifen.data("DefEmail", 1, 0, 0).Replace("ý", "")
        Else
            sigtext = EmailBody
        End If

        If Not String.IsNullOrEmpty(EmailSubject) Then
            txtSubject.Text = EmailSubject
            solrifen.data("Email", 4, 0, 0) = EmailSubject
        End If

        EmailEditor.Content.SetDocumentHtml(sigtext)

        ' Resetting Files before the attachment loop makes the first stored path value 1, which
        ' keeps it aligned with list index 0.
        solrifen.CreateRecordOnly("Files")

        If CusEmail = "" Then
            txtTo.Enabled = True
        End If

        txtFrom.Text = StaffEmail

        txtTo.Text = CusEmail

        If attachment <> "" Then
            Dim files() As String
            ' For example, "a.pdf;b.doc" stores the full paths as Files values 1 and 2 and lists
            ' "a.pdf" and "b.doc".
            files = attachment.Split(";"c)
            For x = 0 To files.Count - 1
                solrifen.data("Files", x + 1, 1, 0) = files(x)
                filelist.Items.Add(Path.GetFileName(files(x)))
            Next
        End If

    End Sub


    Private Sub solrifenBtnAttach_Click(sender As System.Object, e As System.EventArgs) Handles solrifenBtnAttach.Click
        Dim ofd As New OpenFileDialog
        ofd.Reset()
        ofd.Multiselect = True
        ofd.Title = "Attach files"
        ofd.ShowHelp = True
        ofd.ShowDialog()
        ofd.Dispose()
        Dim Filecount As Integer
        Dim filelocations() As String
        filelocations = ofd.FileNames
        Filecount = ofd.FileNames.Count()
        Dim ipos As Integer
        ' New files are appended after the existing entries. With 2 already attached, the first
        ' accepted file becomes value 3.
        ipos = (solrifen.Dcount("Files", 0, 0))

        Dim added As Integer = 0
        For x = 0 To Filecount - 1 Step 1
            ' The size is measured in rounded kilobytes. A rejected file does not advance added,
            ' so accepted paths stay contiguous and match the list positions. A cancelled dialog
            ' yields no file names and the loop does not run.
            If Math.Round(FileLen(filelocations(x)) / 1024, 0) < 4800 Then
                ' The path is stored only when the size check accepts it.
                added = added + 1
                solrifen.data("Files", ipos + added, 1, 0) = filelocations(x)
                filelist.Items.Add(Path.GetFileName(filelocations(x)))
            Else
                DmsMsgbox("File" & Path.GetFileName(filelocations(x)) & " too big! 4.5mb Limit!", MsgBoxStyle.OkOnly, Nothing)
            End If
        Next

    End Sub

    Private Sub filelist_DoubleClick(sender As Object, e As System.EventArgs) Handles filelist.DoubleClick
        If filelist.Items.Count <> 0 AndAlso filelist.SelectedIndex <> -1 Then
            ' Opens the stored full path with its associated application, relying on the
            ' list-to-record pairing.
            System.Diagnostics.Process.Start(solrifen.data("Files", filelist.SelectedIndex + 1, 1, 0))
        End If
    End Sub

    Private Sub removeAttach_Click(sender As System.Object, e As System.EventArgs) Handles removeAttach.Click
        If filelist.Items.Count <> 0 Then
            If filelist.SelectedIndex <> -1 Then
                Dim i As Integer
                i = filelist.SelectedIndex
                filelist.Items.RemoveAt(i)
                ' Removes value i+1, the entry paired with list position i.
                solrifen.Delete("Files", i + 1, 0, 0)
            End If
        End If
    End Sub

    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        If txtSubject.Text = "" Then
            DmsMsgbox("Email must have text in subject.", MsgBoxStyle.OkOnly, "Email Sending")
        Else
            ' Layout of send: 1 customer name, 2 recipient, 3 staff name, 4 staff email, 5
            ' subject, 6 server attachment paths, 7 CC, 8.6 flag, 10 HTML body.
            solrifen.CreateRecordOnly("send")
            solrifen.data("send", 1, 0, 0) = CusName
            solrifen.data("send", 2, 0, 0) = txtTo.Text
            solrifen.data("send", 3, 0, 0) = StaffName
            solrifen.data("send", 4, 0, 0) = StaffEmail
            solrifen.data("send", 5, 0, 0) = txtSubject.Text

            If CCTextBox.Text <> "" Then
                Dim ccemails As String
                ' Spaces are stripped and a "CC," prefix is added, so "a, b" becomes "CC,a,b".
                ccemails = "CC," + CCTextBox.Text.Replace(" ", "")
                solrifen.data("send", 7, 0, 0) = ccemails
            Else
                ' With no CC entered, value 1 of field 7 is set to "1" instead.
                solrifen.data("send", 7, 1, 0) = "1"
            End If

            Dim fcount As Integer
            fcount = solrifen.Dcount("Files", 0, 0)
            If fcount > 0 Then
                ' Each attachment is read whole, written to the server webs directory under its
                ' bare file name and read back. Field 6 value x then records the server path, not
                ' the local one.
                For x As Integer = 1 To solrifen.Dcount("Files", 0, 0) Step 1
                    Dim bytes As Byte()
                    Dim uploadedFileName As String = Path.GetFileName(solrifen.data("Files", x, 1, 0))
                    Dim stream As New MemoryStream

                    Dim zFile As FileStream = File.Open(solrifen.data("Files", x, 1, 0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    Dim zBytes(CInt(zFile.Length - 1)) As Byte

                    zFile.Read(zBytes, 0, CInt(zFile.Length))
                    zFile.Close()
                    solrifen.WriteFile(Path.Combine(FolderHelper.ServerWebsDirectory, uploadedFileName), zBytes)
                    bytes = solrifen.ReadFile(Path.Combine(FolderHelper.ServerWebsDirectory, uploadedFileName))

                    stream.Write(bytes, 0, CInt(bytes.GetLongLength(0)))
                    stream.Dispose()
                    solrifen.data("send", 6, x, 0) = Path.Combine(FolderHelper.ServerWebsDirectory, uploadedFileName)
                Next
            End If

            Dim tempstring As String

            ' CR and LF are removed from the HTML before it is stored in field 10.
            tempstring = EmailEditor.Content.GetDocumentHtml().Replace(vbCr, "").Replace(vbLf, "")

            solrifen.data("send", 10, 0, 0) = tempstring

            solrifen.CreateRecordOnly("ret")
            ' The customer send uses "1" here; the staff copy below uses "0".
            solrifen.data("send", 8, 6, 0) = "1"

            solrifen.record("ret") = solrifen.CallProg("WIN.SEND.HTML.EMAIL", solrifen.record("send"))

            ' The program's reply goes into ret, and field 1 equal to "1" is the only case treated
            ' as success.
            If solrifen.data("ret", 1, 0, 0) = "1" Then
                DmsMsgbox("The email was sent successfully.", MsgBoxStyle.OkOnly, "Email Sending")
                ' The send record is reused for the staff copy. For example, subject "Quote"
                ' becomes "Quote(Email send to " plus CusName plus ")".
                solrifen.data("send", 1, 0, 0) = StaffName
                solrifen.data("send", 2, 0, 0) = StaffEmail
                solrifen.data("send", 5, 0, 0) = solrifen.data("send", 5, 0, 0) + "(Email send to " + CusName + ")"
                solrifen.data("send", 8, 6, 0) = "0"

                solrifen.CallProg("WIN.SEND.HTML.EMAIL", solrifen.record("send"))

                If solrifen.Dcount("Files", 0, 0) > 0 Then
                    solrifen.CreateRecordOnly("del")
                    ' The whole of field 6, holding every server attachment path, is passed to the
                    ' delete program.
                    solrifen.data("del", 1, 0, 0) = solrifen.data("send", 6, 0, 0)
                    solrifen.data("del", 2, 0, 0) = "1"
                    solrifen.CallProg("WIN.DELETE.SERVER.FILE", solrifen.record("del"))
                End If

                'update customer history with email send
                UpdateCustomerHistory()
                ' History is logged only after a successful send, and the form then closes.
                Me.Close()
            Else
                DmsMsgbox("The email could not be sent.", MsgBoxStyle.OkOnly, "Email Sending")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds a contact record for WIN.CUSTOMER.CONTACT. Field 1 value 1 holds the recipient line,
    ''' the subject and the body as subvalues 1 to 3.
    ''' </summary>
    Private Sub UpdateCustomerHistory()

        solrifen.CreateRecordOnly("tmp")
        solrifen.data("tmp", 11, 0, 0) = custIDem 'customer id
        solrifen.data("tmp", 2, 0, 0) = CStr(3) 'telesales
        solrifen.data("tmp", 1, 1, 1) = "TO: " + CusName + "(" + txtTo.Text + ")"
        solrifen.data("tmp", 1, 1, 2) = "Subject: " + txtSubject.Text

        If EmailEditor.Content.GetBodyText <> "" Then
            ' Uses the plain body text, not the HTML, and turns CR and LF into spaces rather than
            ' removing them.
            solrifen.data("tmp", 1, 1, 3) = EmailEditor.Content.GetBodyText().Replace(vbCr, " ").Replace(vbLf, " ")
        End If

        solrifen.data("tmp", 13, 0, 0) = "12"
        solrifen.data("tmp", 10, 0, 0) = staffNu
        solrifen.data("tmp", 5, 0, 0) = staffNu
        solrifen.data("tmp", 16, 0, 0) = ""

        solrifen.CallProg("WIN.CUSTOMER.CONTACT", solrifen.record("tmp"))

    End Sub

    Private Sub insertimage_Click(sender As System.Object, e As System.EventArgs) Handles insertimage.Click
        Dim branch As String
        ' The server name with dots removed becomes the prefix of the uploaded file name.
        branch = solrifen.GetDmsServerName
        branch = branch.Replace(".", "")

        Dim opd As New OpenFileDialog
        With opd
            .Reset()
            .Multiselect = False
            .Title = "Insert Image"
            .Filter = "Picture file|*.jpg;*.png"
            .ShowHelp = True
            .ShowDialog()
            .Dispose()
        End With

        Dim Filecount As Integer

        Filecount = opd.FileNames.Count()

        If Filecount > 0 Then
            Dim filesize As Integer
            filesize = Math.Round(FileLen(opd.FileName) / 1024, 0)

            Dim tofile As String
            tofile = opd.FileName
            Dim delimage As Integer
            delimage = 0
            ' Images over 200 KB are redrawn from the original into test.jpg in the startup
            ' folder, saved as JPEG, until the result is at most 150 KB.
            If filesize > 200 Then

                Dim resizredpercent As Integer
                resizredpercent = 1
                Dim men1 As System.Drawing.Image
                men1 = System.Drawing.Image.FromFile(tofile)

                Dim kraj As String
                kraj = Application.StartupPath & "\" & "test.jpg"
                Do Until filesize <= 150
                    'resize picture to reduce size
                    Dim ix As Integer
                    Dim iy As Integer
                    ' Each pass shrinks the original by resizredpercent, which starts at 1 and
                    ' grows by 1 up to 99. A 1000x800 image on the third pass gives 970x776, since
                    ' Int truncates.
                    ix = Int(men1.Width - (men1.Width * (resizredpercent / 100)))
                    iy = Int(men1.Height - (men1.Height * (resizredpercent / 100)))

                    'resize pictures
                    Dim img As New System.Drawing.Bitmap(ix, iy)
                    Dim newphoto As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(img)
                    newphoto.InterpolationMode = Drawing.Drawing2D.InterpolationMode.Default
                    newphoto.DrawImage(men1, 0, 0, ix, iy)

                    'save , release, delete
                    img.Save(kraj, System.Drawing.Imaging.ImageFormat.Jpeg)
                    newphoto.Dispose()
                    img.Dispose()
                    filesize = Math.Round(FileLen(kraj) / 1024, 0)
                    If resizredpercent < 99 Then
                        resizredpercent = resizredpercent + 1
                    End If
                Loop
                men1.Dispose()
                ' After resizing, the temporary JPEG is uploaded instead of the original, so the
                ' new name takes its .jpg extension.
                tofile = kraj
                delimage = 1
            End If

            Dim newfiletype As String
            Dim temstring As String
            Dim newFileName As String
            newfiletype = System.IO.Path.GetExtension(tofile)
            ' Date.Now becomes a string in the current culture's format, and colons, slashes and
            ' spaces are removed to make a file-name stamp.
            temstring = Date.Now
            temstring = temstring.Replace(":", "")
            temstring = temstring.Replace("/", "")
            temstring = temstring.Replace(" ", "")
            newFileName = branch & temstring.Replace(":", "") & newfiletype
            SendLogFile(tofile, newFileName)
            ' The editor references the image by the uploaded name only, so the upload must finish
            ' before the tag is inserted.
            EmailEditor.Content.InsertHtml("<img alt="""" src=""http://images.example/emailimages/" & newFileName + """ />", False)

            If delimage = 1 Then
                ' Only the temporary resized file is deleted; the user's original file is never
                ' touched.
                System.IO.File.Delete(tofile)
                delimage = 0
            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies a local file to the server incoming directory under TargetName. It then calls
    ''' WIN.UPLOAD.EMAIL.IMAGE with that directory and name, and the reply is kept in the respond
    ''' record.
    ''' </summary>
    Private Sub SendLogFile(ByVal FileName As String, ByVal TargetName As String)
        Dim bytes As Byte()
        Dim uploadedFileName As String = Path.Combine(FolderHelper.ServerIncomingDirectory, TargetName)
        Dim stream As New MemoryStream

        Dim zFile As FileStream = File.Open(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Dim zBytes(CInt(zFile.Length - 1)) As Byte

        zFile.Read(zBytes, 0, CInt(zFile.Length))
        zFile.Close()
        solrifen.WriteFile(uploadedFileName, zBytes)

        bytes = solrifen.ReadFile(uploadedFileName)

        stream.Write(bytes, 0, CInt(bytes.GetLongLength(0)))
        stream.Dispose()

        solrifen.CreateRecordOnly("savefile")
        solrifen.data("savefile", 1, 0, 0) = FolderHelper.ServerIncomingDirectory
        solrifen.data("savefile", 2, 0, 0) = TargetName

        solrifen.record("respond") = solrifen.CallProg("WIN.UPLOAD.EMAIL.IMAGE", solrifen.record("savefile"))

    End Sub

    Private Sub SecondEM_CheckedChanged(sender As Object, e As EventArgs) Handles SecondEM.CheckedChanged
        ' Switches the recipient between the customer's second and first address.
        If SecondEM.Checked Then
            txtTo.Text = CusEmail2
        Else
            txtTo.Text = CusEmail
        End If
    End Sub

    Private Sub SolrifenLabel3_Click(sender As Object, e As EventArgs) Handles SolrifenLabel3.Click

    End Sub
End Class
