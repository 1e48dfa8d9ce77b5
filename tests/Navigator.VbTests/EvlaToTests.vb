Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports EvlaTo
Imports Navigator.Core.Common.Helpers
Imports Xunit

' EvlaTo's jobs, against the DMS server stand-in, behind the licence check.
<Collection("DmsServer")>
Public Class EvlaToTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ' A DMS document (WIN.GETDOC) laid on its form, the form read from the server, e-mailed
    ' in the background: the PDF goes to the server and WIN.SEND.HTML.EMAIL sends it.
    <Fact>
    Public Sub EmailsADmsDocumentOnItsServerForm()
        LocalFolders.PutServerForm("INVOICE1", "<Report><Variables><ViewOnly Value=""0""/><Customer/></Variables><Pages><Page1/></Pages></Report>")
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.GETDOC", "INVOICE1þCustomerýTotalþMr SmithýUKP 12.00"}, {"WIN.SEND.HTML.EMAIL", "1"}})
            Using form As New DmsForm
                form.EmailMultiForm(New List(Of EmailDocumentParameters) From {New EmailDocumentParameters With {.Type = "INVOICE1", .Id = "1234", .BranchNumber = "1"}},
                                    "cust@example.com", "Your invoice", "Please find it attached", "", True).Wait()
            End Using
            Dim request = answers.Calls.First(Function(c) c.Key = "WIN.GETDOC").Value.Split("þ"c)
            Assert.Equal({"INVOICE1", "1234", "1", "1"}, {request(0), request(2), request(3), request(4)})
            Dim send = answers.Calls.Single(Function(c) c.Key = "WIN.SEND.HTML.EMAIL").Value.Split("þ"c)
            Assert.Equal({"cust@example.com", "Your invoice", "Please find it attached"}, {send(0), send(4), send(9)})
            Dim attachment = New clsDmsData().ReadFile(send(5))
            Assert.Equal("%PDF", Encoding.ASCII.GetString(attachment, 0, 4))
        End Using
    End Sub

    ' A plain e-mail to a customer through the branch's SMTP server (host from the branch's
    ' SMTP.SERVER parameters, port from the settings), from the staff member, noted in the
    ' customer's contact history.
    <Fact>
    Public Sub EmailsACustomerThroughTheBranchSmtpServer()
        Using smtp As New SmtpListener
            TestSettings.Of("EvlaTo")("SmtpPort") = smtp.Port
            TestItems.Put("PARAMETERS", "SMTP.SERVER.1", "127.0.0.1")
            TestItems.Put("STAFF", "31", "Sam StaffþþþýýSam@dealer.example")
            Extensions.Global.DmsUser.StaffNo = "31"
            Dim check As New clsDmsData
            check.createrecord("s", "STAFF", "31", clsDmsData.ReadAction.ReadRecord)
            Assert.Equal("Sam@dealer.example", check.data("s", 4, 3))
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}}), dialogs = ModalDialogs.Handle(Sub(d) d.Close())
                Dim form As New frmEmail With {.CustomerId = "C100"}
                form.AddTo("Mr Smith", "smith@example.com")
                form.AddSubject("Service due")
                form.AddBody("Dear Mr SmithýYour car is due.")
                Assert.True(form.SendEmail(), String.Join(" ", dialogs.Seen))
                Assert.True(smtp.Received.Wait(10000))
                Dim message = smtp.Received.Result
                Assert.Contains("Subject: Service due", message)
                Assert.Contains("smith@example.com", message)
                Assert.Contains("Sam@dealer.example", message)
                Assert.Contains("Your car is due.", message)
                Dim contact = answers.Calls.Single(Function(c) c.Key = "WIN.CUSTOMER.CONTACT").Value.Split("þ"c)
                Assert.Equal("C100", contact(10))
                Assert.Contains("Subject: Service due", contact(0))
            End Using
        End Using
        Extensions.Global.DmsUser.StaffNo = "7"
    End Sub

    ' Send Email (the customer screen's Business page): the contact noted in the customer's
    ' history names the logged-in staff member (fields 5 and 10).
    <Fact>
    Public Sub NotesTheStaffMemberOnTheCustomerContact()
        Using smtp As New SmtpListener
            TestSettings.Of("EvlaTo")("SmtpPort") = smtp.Port
            TestItems.Put("PARAMETERS", "SMTP.SERVER.1", "127.0.0.1")
            TestItems.Put("STAFF", "23", "Sam StaffþþþýýSam@dealer.example")
            ' The login reads the staff record into the workstation's cache.
            Call New clsDmsData().createrecord("s", "STAFF", "23", clsDmsData.ReadAction.ReadRecord)
            Extensions.Global.DmsUser.StaffNo = "23"
            Try
                Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}}), dialogs = ModalDialogs.Handle(Sub(d) d.Close())
                    Dim form As New frmEmail With {.CustomerId = "C100"}
                    form.AddTo("Mr Smith", "smith@example.com")
                    form.AddSubject("Service due")
                    form.AddBody("Your car is due.")
                    Assert.True(form.SendEmail(), String.Join(" ", dialogs.Seen))
                    Dim contact = answers.Calls.Single(Function(c) c.Key = "WIN.CUSTOMER.CONTACT").Value.Split("þ"c)
                    Assert.Equal({"23", "23"}, {contact(4), contact(9)})
                End Using
            Finally
                Extensions.Global.DmsUser.StaffNo = "7"
            End Try
        End Using
    End Sub

    ' The form designer lists the layouts of the user's branch, opens one from the server
    ' in the designer and writes it back for that branch only.
    <Fact>
    Public Sub DesignsAFormLayoutOfTheUsersBranch()
        Dim layout = "<Report><Variables><Footer Value=""Old""/></Variables><Pages><Page1/></Pages></Report>"
        LocalFolders.PutServerForm("INVOICE1", layout)
        LocalFolders.PutServerForm("INVOICE2", layout)
        Extensions.Global.DmsUser.BranchNo = "2"
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", "FORMSþ1þFormýDescriptionýServerþ10ý10ý10þINVOICEýInvoiceý1"}})
                Using form As New frmFormDesigner, dialogs = ModalDialogs.Handle(Sub(d)
                                                                                   CType(d.Controls(0), DataGridView).Rows(0).Cells(1).Value = "New"
                                                                                   d.Close()
                                                                               End Sub)
                    form.Show()
                    ModalDialogs.WaitFor(Function() answers.Calls.Any(Function(c) c.Key = "WIN.REPORT.POPULATE"))
                    Application.DoEvents()
                    Assert.Equal("WIN.FORMSLISTþ2", answers.Calls.First(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
                    GetType(frmFormDesigner).GetMethod("OpenDesigner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {0})
                    Assert.Single(dialogs.Seen)
                End Using
            End Using
            Dim dms As New clsDmsData
            Assert.Contains("Value=""New""", Encoding.UTF8.GetString(dms.ReadFile(FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory, "INVOICE2.mrt"))))
            Assert.Contains("Value=""Old""", Encoding.UTF8.GetString(dms.ReadFile(FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory, "INVOICE1.mrt"))))
        Finally
            Extensions.Global.DmsUser.BranchNo = "1"
        End Try
    End Sub

    ' The Form Designer row (Utilities) opens the designer on the user's branch's forms.
    <Fact>
    Public Sub TheFormDesignerRowOpensTheDesigner()
        NavigatorMainWindowTests.LogInStaff7()
        Dim listed = ""
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", "FORMSþ1þFormýDescriptionýServerþ10ý10ý10þINVOICEýInvoiceý1"}}),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build(),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       Dim list = DmsPurchaseOrderTests.Child(Of DmsReport)(f, "DmsReport2")
                                                       If list.DataRowCount = 0 Then Return False
                                                       listed = f.Text & ": " & list(0, 0)
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            TalvoTiaMenuTests.Click(menu, "Form Designer")
            Assert.Equal("WIN.FORMSLISTþ1", answers.Calls.First(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
        End Using
        Assert.Equal("EvlaTo Designer: INVOICE", listed)
    End Sub

    ' A letter from the server's letters folder merged with each customer of the list and
    ' printed (the Word stand-in prints to <letter>.prn).
    <Fact>
    Public Sub PrintsALetterForEachCustomer()
        Call New clsDmsData().WriteFile("d:\dms\letters\service.doc", Encoding.UTF8.GetBytes("Dear {DOCVARIABLE Field0}, your {DOCVARIABLE Field9} is due."))
        Dim printed = FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory, "service.doc.prn")
        File.Delete(printed)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"GET.LETTERS.PATH", "d:\dms\letters"}})
            Dim letters As New WordMerge
            letters.PrintLetters(New PrideRel.DynamicArray With {.StringVal = "Mr SmithýýýýýýýýýAB12 CDEýýýýýservice.doc"})
        End Using
        Assert.Equal("Dear Mr Smith , your AB12 CDE  is due." & vbFormFeed, File.ReadAllText(printed))
    End Sub

    ' A DocMail postal mailing: created, submitted and followed until DocMail reports it
    ' submitted, at the DocMail address the settings name (here the test's own listener).
    <Fact>
    Public Sub SubmitsADocMailMailing()
        Dim mailingGuid = Guid.NewGuid()
        Using docMail As New SoapListener(Function(operation) If(operation = "CreateMailing", $"MailingGUID: {mailingGuid}" & vbLf & "OrderRef: 42",
                                                                If(operation = "GetStatus", "Status: Mailing submitted", "Success: True")))
            TestSettings.Of("EvlaTo")("EvlaTo_test_com_cfhdocmail_www_DMWS") = docMail.Url
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.DOCMAIL.PARAMS", "dealerþsecretþerr@dealer.exampleþok@dealer.exampleþþPDFþþ1þ100"}})
                Dim mailing As New Mailing()
                Dim done As New Threading.ManualResetEventSlim
                AddHandler mailing.ProcessMailAsync_Completed, Sub() done.Set()
                Assert.True(mailing.CreateNew(New MailingOptions, "Service reminders", "March"))
                mailing.ProcessMailAsync(SubmitForProcessing:=True)
                Assert.True(done.Wait(15000))
            End Using
            Assert.Equal({"CreateMailing", "ProcessMailing", "GetStatus"}, docMail.Requests.Select(Function(r) r.Key).ToArray())
            Assert.Contains("<Username>dealer</Username>", docMail.Requests(0).Value)
            Assert.Contains($"<MailingGUID>{mailingGuid}</MailingGUID>", docMail.Requests(1).Value)
        End Using
    End Sub

    ' The rules a mailing's options must meet before DocMail is asked.
    <Fact>
    Public Sub RefusesMailingOptionsThatBreakTheRules()
        Dim mailing As New Mailing("dealer", "secret", "", "")
        Assert.False(mailing.CreateNew(New MailingOptions With {.DeliveryType = DocMailParameters.DeliveryTypes.Courier}, "x", "y"))
        Assert.False(mailing.CreateNew(New MailingOptions With {.DeliverToMe = True}, "x", "y"))
        Assert.False(mailing.CreateNew(New MailingOptions With {.AddressNamePrefix = New String("a"c, 31)}, "x", "y"))
    End Sub

    ' A template DocMail answers with an error is not taken as added.
    <Fact>
    Public Sub RefusesATemplateDocMailAnswersWithAnError()
        Dim letter = Path.Combine(FolderHelper.TempDocsDirectory, "reminder.pdf")
        File.WriteAllText(letter, "%PDF-1.4")
        Using docMail As New SoapListener(Function(operation) If(operation = "CreateMailing", $"MailingGUID: {Guid.NewGuid()}",
                                                                "Error code: 12" & vbLf & "Error code string: Template" & vbLf & "Error message: Unreadable file"))
            TestSettings.Of("EvlaTo")("EvlaTo_test_com_cfhdocmail_www_DMWS") = docMail.Url
            Dim mailing As New Mailing("dealer", "secret", "", "")
            Assert.True(mailing.CreateNew(New MailingOptions, "Service reminders", "March"))
            Assert.False(mailing.AddTemplate(New Template(letter, False), 1))
            Assert.Equal({"CreateMailing", "AddTemplateFile"}, docMail.Requests.Select(Function(r) r.Key).ToArray())
        End Using
    End Sub

    ' Edit Letter: the letter is opened as the server holds it, not as the blank template, and
    ' written back so.
    <Fact>
    Public Sub EditsTheLetterAsTheServerHoldsIt()
        Dim blank = Path.Combine(Application.StartupPath, "Dms Mailmerge.dot")
        File.WriteAllText(blank, "blank template")
        Try
            Call New clsDmsData().WriteFile("d:\dms\letters\welcome.doc", Encoding.UTF8.GetBytes("Dear customer"))
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"GET.LETTERS.PATH", "d:\dms\letters"}})
                Assert.Equal("welcome.doc", New WordMerge().EditLetter("welcome.doc"))
            End Using
            Assert.Equal("Dear customer", Encoding.UTF8.GetString(New clsDmsData().ReadFile("d:\dms\letters\welcome.doc")))
        Finally
            File.Delete(blank)
        End Try
    End Sub

    ' Send Email (HTML): when the server reports the send failed, the user is told, the e-mail
    ' stays open and nothing is noted in the customer's history.
    <Fact>
    Public Sub KeepsAnHtmlEmailTheServerCouldNotSend()
        Dim told As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.SEND.HTML.EMAIL", "0"}, {"WIN.CUSTOMER.CONTACT", "1"}}),
              dialogs = ModalDialogs.Handle(Sub(d)
                                                told.Add(DmsPurchaseOrderTests.Child(Of Control)(d, "lblText").Text)
                                                d.Close()
                                            End Sub)
            Using form As New frmHTMLEmail With {.CusName = "Mr Smith", .CusEmail = "smith@example.com", .custIDem = "C100", .typeofemail = "2"}
                form.Show()
                DmsPurchaseOrderTests.Child(Of DmsTextBox)(form, "txtSubject").Text = "Service due"
                GetType(frmHTMLEmail).GetMethod("btnSend_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
                Assert.False(form.IsDisposed)
                Assert.Equal({"The email could not be sent."}, told)
            End Using
            Assert.DoesNotContain(answers.Calls, Function(c) c.Key = "WIN.CUSTOMER.CONTACT")
        End Using
    End Sub

    ' The Click-to-Mail top-up opens its page.
    <Fact>
    Public Sub OpensTheClickToMailTopUp()
        Using dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            Call New Mailing("dealer", "secret", "", "").TopUpAccount()
            Assert.Equal({"Navigator Click-to-Mail TopUp"}, dialogs.Seen)
        End Using
    End Sub

    ' A branch's JangoMail groups are found by their activity's description.
    <Fact>
    Public Sub FindsTheJangoMailGroupOfAnActivity()
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.JANGOMAIL.MASTER.PARAMS.GET", "1þ77þpasswordþþServiceýMOTþSVýMOþ11ý12þdealer"}})
            Dim jangoMail As New JangoMail("1")
            Assert.True(jangoMail.valid)
            Assert.Equal("12", jangoMail.GroupId("MOT"))
        End Using
    End Sub

    ' A saved e-mail lists its blind-copy recipients under Bcc, apart from those it is sent to.
    <Fact>
    Public Sub SavesBlindCopyRecipientsUnderBcc()
        Dim path = IO.Path.Combine(FolderHelper.TempDocsDirectory, "saved.eml")
        Using email As New DmsEmail
            email.AddTo("Mr Smith", "smith@example.com")
            email.AddBCC("Ann Office", "ann@dealer.example")
            email.SaveToFile(path)
        End Using
        Assert.Equal({"To: ""Mr Smith"" <smith@example.com>", "Bcc: ""Ann Office"" <ann@dealer.example>"}, File.ReadAllLines(path).Take(2))
    End Sub

    ' A saved e-mail (a mail merge's template) read back keeps the recipients its header names: a
    ' bare address, and a quoted name that holds a comma.
    <Fact>
    Public Sub ReadsTheRecipientsOfASavedEmail()
        Dim path = IO.Path.Combine(FolderHelper.TempDocsDirectory, "reminder.eml")
        File.WriteAllText(path, "To: office@dealer.example, ""Sales, Main"" <sales@dealer.example>" & vbCrLf & "Subject: Service due" & vbCrLf & vbCrLf & "Your car is due.")
        Using email = New EmailManager().LoadEml(path)
            Assert.Equal({"|office@dealer.example", "Sales, Main|sales@dealer.example"}, email.To.Select(Function(a) a.DisplayName.Trim() & "|" & a.Address))
        End Using
    End Sub
End Class

''' <summary>The workstation folders of the program (as its start leaves them) and server forms.</summary>
Friend Module LocalFolders
    Sub Prepare()
        For Each folder In {FolderHelper.TempFormsDirectory, FolderHelper.TempDocsDirectory, FolderHelper.TempImageDirectory}
            Directory.CreateDirectory(folder)
        Next
        If Not File.Exists(Path.Combine(FolderHelper.AppDataDirectory, "serverrootpath.txt")) Then FolderHelper.SetServerRootFolder("d:\dms")
    End Sub

    ''' <summary>A form layout (.mrt) on the server, with no local copy yet.</summary>
    Sub PutServerForm(name As String, layout As String)
        File.Delete(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory, name & ".mrt"))
        Call New clsDmsData().WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory, name & ".mrt"), Encoding.UTF8.GetBytes(layout))
    End Sub
End Module

''' <summary>Items in the stand-in, written as the program writes them.</summary>
Friend Module TestItems
    Sub Put(file As String, id As String, item As String)
        ' The workstation's copy of a cached file's item (STAFF) would hide the new one.
        IO.File.Delete(Path.Combine(FolderHelper.AppDataDirectory, "cache", file & "-" & id & ".record"))
        Dim dms As New clsDmsData
        dms.createrecord("item", file, id, clsDmsData.ReadAction.ReadRecord)
        dms.record("item") = New PrideRel.DynamicArray With {.StringVal = item}
        dms.WriteRecord("item")
        IO.File.Delete(Path.Combine(FolderHelper.AppDataDirectory, "cache", file & "-" & id & ".record"))
    End Sub
End Module

''' <summary>A part's settings (its My.Settings), to point an outside service at the test.</summary>
Friend Module TestSettings
    Function [Of](assembly As String) As System.Configuration.ApplicationSettingsBase
        Return CType(Type.GetType($"{assembly}.My.MySettings, {assembly}").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
    End Function
End Module

''' <summary>
''' Handles each modal window the program opens on this thread (a timer on this thread acts on it
''' inside its message loop) and lists their titles; Dispose stops it.
''' </summary>
Friend Class ModalDialogs
    Implements IDisposable
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 100}

    Public Shared Function Handle(act As Action(Of Form)) As ModalDialogs
        Return New ModalDialogs(act)
    End Function

    Private Sub New(act As Action(Of Form))
        AddHandler _timer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                        Seen.Add(f.Text)
                                        act(f)
                                    Next
                                End Sub
        _timer.Start()
    End Sub

    ''' <summary>Runs the message loop until the condition holds (at most 10 seconds).</summary>
    Public Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until = Now.AddSeconds(10)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class

''' <summary>A one-message SMTP server on 127.0.0.1; Received is the message's data.</summary>
Friend Class SmtpListener
    Implements IDisposable
    Public ReadOnly Port As Integer
    Public ReadOnly Received As Task(Of String)
    Private ReadOnly _listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New()
        _listener.Start()
        Port = CType(_listener.LocalEndpoint, IPEndPoint).Port
        Received = Task.Run(Function() Receive())
    End Sub

    Private Function Receive() As String
        Dim data As New StringBuilder
        Using client = _listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            writer.WriteLine("220 localhost")
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Select Case line.Split(" "c)(0).ToUpperInvariant()
                    Case "DATA"
                        writer.WriteLine("354 go on")
                        line = reader.ReadLine()
                        While line IsNot Nothing AndAlso line <> "."
                            data.AppendLine(line)
                            line = reader.ReadLine()
                        End While
                        writer.WriteLine("250 queued")
                    Case "QUIT"
                        writer.WriteLine("221 bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("250 ok")
                End Select
            Loop
        End Using
        Return data.ToString()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Stop()
    End Sub
End Class

''' <summary>
''' A SOAP web service on 127.0.0.1: each operation (the SOAPAction's last segment) answers the
''' text reply gives it as its Result; Requests lists each operation with its envelope.
''' </summary>
Friend Class SoapListener
    Implements IDisposable
    Public ReadOnly Url As String = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/DMWS.asmx"
    Public ReadOnly Requests As New List(Of KeyValuePair(Of String, String))
    Private ReadOnly _listener As New HttpListener

    Public Sub New(reply As Func(Of String, String))
        _listener.Prefixes.Add(Url.Substring(0, Url.LastIndexOf("/"c) + 1))
        _listener.Start()
        Task.Run(Sub()
                     While _listener.IsListening
                         Dim ctx As HttpListenerContext
                         Try
                             ctx = _listener.GetContext()
                         Catch
                             Return
                         End Try
                         Dim envelope = New StreamReader(ctx.Request.InputStream).ReadToEnd()
                         Dim operation = ctx.Request.Headers("SOAPAction").Trim(""""c).Split("/"c).Last()
                         SyncLock Requests
                             Requests.Add(New KeyValuePair(Of String, String)(operation, envelope))
                         End SyncLock
                         Dim answer = Encoding.UTF8.GetBytes($"<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body><{operation}Response xmlns=""https://www.cfhdocmail.com/LiveAutoAPI/""><{operation}Result>{Global.System.Security.SecurityElement.Escape(reply(operation))}</{operation}Result></{operation}Response></soap:Body></soap:Envelope>")
                         ctx.Response.ContentType = "text/xml; charset=utf-8"
                         ctx.Response.OutputStream.Write(answer, 0, answer.Length)
                         ctx.Response.Close()
                     End While
                 End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Close()
    End Sub
End Class
