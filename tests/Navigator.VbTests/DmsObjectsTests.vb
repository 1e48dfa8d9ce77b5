' Drives DmsObjects' login, branch change, module loading and document e-mailing against the DMS
' server fixture, which answers named server programs from a dictionary and records each call as a
' program name with a þ-separated request. Staff records and parameters are seeded through
' TestItems before a job runs, and private controls and handlers are reached by reflection so each
' job runs as a click would. Modal dialogs are closed or answered by handlers given to
' ModalDialogs.Handle, and the asserts read back what the server was sent or what the job wrote to
' its records.
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common.Helpers
Imports Xunit

' DmsObjects' jobs, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsObjectsTests
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for every test, so LocalFolders.Prepare runs before each one.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>Staff 21 (password "secret", branches 1 and 2) with these fields changed.</summary>
    Private Shared Sub PutStaff(ParamArray fields As String())
        ' Builds staff 21 from the same fixed record on every call, so changes made by an earlier
        ' call never carry over.
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("s")
        dms.record("s").StringVal = "AnnþþþþþþþþsecretþþþþþþþþþþþSALES"
        ' Multivalue field 12 lists the staff member's branches, value 1 holding branch 1 and
        ' value 2 holding branch 2.
        dms.data("s", 12, 1, 1) = "1"
        dms.data("s", 12, 1, 2) = "2"
        ' The arguments come in pairs of an address and a text: "14.2" with "20100" writes field
        ' 14 value 2, while a bare "9" gives value 0, the whole field. An odd count of arguments
        ' fails at fields(i + 1).
        For i = 0 To fields.Length - 1 Step 2
            Dim at = fields(i).Split("."c).Select(AddressOf Integer.Parse).ToArray()
            dms.data("s", at(0), If(at.Length > 1, at(1), 0)) = fields(i + 1)
        Next
        TestItems.Put("STAFF", "21", dms.record("s").StringVal)
        ' Two branches, each a name and a company number, which the login's branch list is built
        ' from.
        TestItems.Put("PARAMETERS", "BRANCHES.ALL", "þMainý01þNorthý02")
    End Sub

    ''' <summary>
    ''' Controls declared WithEvents are properties in Visual Basic, so a form's private control is
    ''' found with GetProperty rather than GetField.
    ''' </summary>
    Private Shared Function Control(Of T)(form As Form, name As String) As T
        Return CType(form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), T)
    End Function

    ''' <summary>The login dialog for staff 21, with this password, Login pressed.</summary>
    Private Shared Function PressLogin(password As String, Optional branchIndex As Integer = 0) As frmLogin
        ' btnLogin_Click is invoked directly with a null sender, so the login runs without the
        ' dialog being shown; the branch index picks from the list built out of the branches
        ' PutStaff stores.
        Dim login As New frmLogin With {.StaffNo = "21"}
        Control(Of ComboBox)(login, "txtBranchNo").SelectedIndex = branchIndex
        Control(Of DevExpress.XtraEditors.TextEdit)(login, "txtPassword").Text = password
        GetType(frmLogin).GetMethod("btnLogin_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {Nothing, EventArgs.Empty})
        Return login
    End Function

    ''' <summary>
    ''' Reads staff 21 afresh from the server to see what the login wrote into the record; value 0
    ''' reads the whole field.
    ''' </summary>
    Private Shared Function Staff(field As Integer, Optional value As Integer = 0) As String
        Dim dms As New clsDmsData
        dms.createrecord("s", "STAFF", "21", clsDmsData.ReadAction.ReadRecord)
        Return dms.data("s", field, value)
    End Function


    ' Behind the licence check: the staff member logs in at a branch of their own (staff
    ' record and branch list from the server), then picks another branch; the choice is kept in the
    ' session and in the workstation's USER* parameters.
    <Fact>
    Public Sub LogsInPicksABranchAndKeepsTheSession()
        PutStaff()
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"REACT.GET.TOKEN", "token-21"}, {"WIN.GET.FORM.HELPLINK.URLS", "{""Helplinks"":[]}"},
            {"WIN.REPORT.POPULATE", "BRANCHESþ1þBranchýNameýCompanyþ10ý10ý10þ1ýMainý01þ2ýNorthý02"}}),
              dialogs = ModalDialogs.Handle(Sub(d)
                                                ' Any other dialog is closed at once; the branch
                                                ' dialog is left open until its report has data,
                                                ' since before that there is no row to select.
                                                If TypeOf d IsNot frmSelectBranch Then d.Close() : Return
                                                If CType(d.GetType().GetProperty("DmsReport2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), DmsReport).DataSource Is Nothing Then Return
                                                d.GetType().GetMethod("DmsReport1_RowSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {1})
                                            End Sub)
            ' Index 1 logs in at the second of staff 21's branches, so the asserts expect branch 2
            ' and company 02; lblError is read too so an error text shows in a failed assert.
            Dim login = PressLogin("secret", 1)
            Assert.Equal({"21", "2", "02", "token-21", ""}, {login.DmsStaffNo, login.BranchNo, login.CompanyNo, login.Token, Control(Of Control)(login, "lblError").Text})
            Assert.False(login.Cancelled)
            ' A granted login stamps field 11 of the staff record with clsDmsData.Date().
            Assert.Equal(CStr(clsDmsData.Date()), Staff(11))

            ' What a granted login leaves besides the user: the session's settings.
            Extensions.Global.Settings = New Extensions.InnerSettings
            ' ChangeBranch reads the session's settings from User's shared field, which only a
            ' granted login fills, so it is set here by hand.
            GetType(User).GetField("sessionSettings", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Extensions.Global.Settings)
            Call New User().ChangeBranch()
            ' Distinct folds repeated sightings of the same dialog into one, so this checks that
            ' no dialog other than Select Branch appeared.
            Assert.Equal({"Select Branch"}, dialogs.Seen.Distinct())
        End Using
        ' The branch change writes the shared Global user, so the finally puts branch 1 and
        ' company 01 back for the other tests of the collection.
        Try
            Assert.Equal({"2", "02"}, {Extensions.Global.DmsUser.BranchNo, Extensions.Global.DmsUser.CompanyNo})
            Dim dms As New clsDmsData
            ' The workstation's parameter record is keyed by USER* followed by the machine name.
            dms.createrecord("u", "PARAMETERS", "USER*" & Environment.MachineName, clsDmsData.ReadAction.ReadRecord)
            Assert.Equal({"7", "02", "2"}, {dms.data("u", 2), dms.data("u", 3), dms.data("u", 4)})
        Finally
            Extensions.Global.DmsUser.BranchNo = "1"
            Extensions.Global.DmsUser.CompanyNo = "01"
        End Try
    End Sub

    ' The login dialog's checks on the staff record: no password set, left staff, wrong password,
    ' locked out, and the lock after the most failed attempts the password rules allow.
    <Fact>
    Public Sub LoginDialogRefusesWhatTheStaffRecordForbids()
        Using dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            ' An empty field 9 means no password is set; the login is cancelled and a dialog
            ' explains, and that dialog's text goes into the assert message if it fails.
            PutStaff("9", "")
            Dim noPassword = PressLogin("")
            Assert.True(noPassword.Cancelled, Control(Of Control)(noPassword, "lblError").Text & String.Join(",", dialogs.Seen))
            Assert.NotEmpty(dialogs.Seen)

            PutStaff("14.2", "20100")
            Assert.Equal("User has left!", Control(Of Control)(PressLogin("secret"), "lblError").Text)

            PutStaff()
            Dim wrong = PressLogin("guess")
            ' A wrong password shows the error but leaves DmsStaffNo empty, so no staff is taken
            ' as logged in.
            Assert.Equal({"Invalid Login Attempt", ""}, {Control(Of Control)(wrong, "lblError").Text, wrong.DmsStaffNo})

            ' Field 61 value 3 set to "1" locks the staff out even with the right password.
            PutStaff("61.3", "1")
            Dim locked = PressLogin("secret")
            Assert.True(locked.Cancelled)
            Assert.Equal("User Is Locked Out", Control(Of Control)(locked, "lblError").Text)

            PutStaff()
            ' The fifth field of PASSWORD.RULES sets the failed-attempt limit, here 2.
            TestItems.Put("PARAMETERS", "PASSWORD.RULES", "þþþþ2")
            Try
                PressLogin("guess")
                ' After one wrong password the count in field 61 value 4 is 1 and the lock in
                ' value 3 is still 0; the second wrong password reaches the limit of 2 and sets
                ' the lock.
                Assert.Equal({"0", "1"}, {Staff(61, 3), Staff(61, 4)})
                PressLogin("guess")
                Assert.Equal("1", Staff(61, 3))
            Finally
                ' Emptied again so later logins meet no attempt limit.
                TestItems.Put("PARAMETERS", "PASSWORD.RULES", "")
            End Try
        End Using
    End Sub

    ' Another module's class opened by name from its X.dll in the program's folder, the
    ' file and class named in any case; an unknown module gives Nothing.
    <Fact>
    Public Sub OpensAnotherModulesClassByName()
        ' File and class are named in a case other than their own; each Using disposes the form it
        ' made.
        Using form = CType(Functions.LoadMeByName("evlato.DLL", "evlato.frmselectbranch"), Form)
            Assert.IsType(Of EvlaTo.frmSelectBranch)(form)
        End Using
        ' The third argument is handed to the constructor of the class opened.
        Using form = CType(Functions.LoadMeByName("DMSOBJECTS.dll", "DmsObjects.ChangePassword", {"21"}), Form)
            Assert.IsType(Of ChangePassword)(form)
        End Using
        Assert.Null(Functions.LoadMeByName("NoSuchModule.dll", "NoSuchModule.Form1"))
    End Sub

    ' In the program: a server document (WIN.GETDOC) e-mailed in the background as a PDF of
    ' its form.
    <Fact>
    Public Sub EmailsAServerDocument()
        ' The server form JOBCARD1 declares a Reg variable; the WIN.GETDOC reply gives the form
        ' name, then a variable name and its value.
        LocalFolders.PutServerForm("JOBCARD1", "<Report><Variables><Reg/></Variables><Pages><Page1/></Pages></Report>")
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.GETDOC", "JOBCARD1þRegþAB12 CDE"}, {"WIN.SEND.HTML.EMAIL", "1"}})
            Call New Functions With {.Printer = Functions.PrintType.JobCardPrinter}.EmailDocument("JOBCARD", "77", "1", "cust@example.com", "Your job card", "Attached", True)
            ' Fields 0, 2 and 4 of the document request carry the document type, number and third
            ' argument passed to EmailDocument.
            Dim request = answers.Calls.Single(Function(c) c.Key = "WIN.GETDOC").Value.Split("þ"c)
            Assert.Equal({"JOBCARD", "77", "1"}, {request(0), request(2), request(4)})
            Dim send = answers.Calls.Single(Function(c) c.Key = "WIN.SEND.HTML.EMAIL").Value.Split("þ"c)
            Assert.Equal({"cust@example.com", "Your job card"}, {send(0), send(4)})
            ' Field 5 of the e-mail request is a server file path; its first four bytes read back
            ' show the attachment is a PDF.
            Assert.Equal("%PDF", Encoding.ASCII.GetString(New clsDmsData().ReadFile(send(5)), 0, 4))
        End Using
    End Sub
    ' Through DmsFormPrinter.exe (started as Functions starts it, here with the e-mail
    ' arguments): the program prints the server document and then e-mails it; its DMS server
    ' address comes from its settings file.
    <Fact>
    Public Sub DmsFormPrinterPrintsAndEmailsAServerDocument()
        LocalFolders.PutServerForm("JOBCARD1", "<Report><Variables><Reg/></Variables><Pages><Page1/></Pages></Report>")
        ' The ini file is written only when missing, so one already present is kept.
        If Not File.Exists(FolderHelper.IniFileLocation) Then File.WriteAllText(FolderHelper.IniFileLocation, "127.0.0.1" & vbLf & "1")
        ' A fresh folder lets the copied program have its own .config file beside it.
        Dim folder = Path.Combine(Path.GetTempPath(), "dmsformprinter-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.GETDOC", "JOBCARD1þRegþAB12 CDE"}, {"WIN.SEND.HTML.EMAIL", "1"}})
                Dim program = Path.Combine(folder, "DmsFormPrinter.exe")
                File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DmsFormPrinter.exe"), program)
                ' The section types name the System assembly's ApplicationSettingsGroup and
                ' ClientSettingsSection, which the configuration system needs to read
                ' applicationSettings.
                Dim section = "System.Configuration.{0}, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"
                File.WriteAllText(program & ".config", $"<configuration><configSections><sectionGroup name=""applicationSettings"" type=""{String.Format(section, "ApplicationSettingsGroup")}""><section name=""DorleVo.My.MySettings"" type=""{String.Format(section, "ClientSettingsSection")}"" /></sectionGroup></configSections>" &
                                  $"<applicationSettings><DorleVo.My.MySettings><setting name=""DmsServerAddress"" serializeAs=""String""><value>{DmsServerFixture.ServerAddress}</value></setting></DorleVo.My.MySettings></applicationSettings></configuration>")
                Dim start As New ProcessStartInfo("mono", $"""{program}"" JOBCARD 77 1 0 5 1 2 cust@example.com ""Your job card"" Attached 1") With {.UseShellExecute = False}
                ' MONO_PATH lets the copy find the assemblies of the test folder, and MONO_IOMAP
                ' set to all lets Mono resolve paths regardless of case.
                start.EnvironmentVariables("MONO_PATH") = AppDomain.CurrentDomain.BaseDirectory
                start.EnvironmentVariables("MONO_IOMAP") = "all"
                Using printer = Process.Start(start)
                    ' After 60 seconds the program is killed so the test cannot hang; the asserts
                    ' then show what it had sent.
                    If Not printer.WaitForExit(60000) Then printer.Kill()
                End Using
                ' The document is fetched twice, as the program both prints and e-mails it.
                Assert.Equal({"WIN.GETDOC", "WIN.GETDOC"}, answers.Calls.Where(Function(c) c.Key = "WIN.GETDOC").Select(Function(c) c.Key))
                Dim send = answers.Calls.Single(Function(c) c.Key = "WIN.SEND.HTML.EMAIL").Value.Split("þ"c)
                Assert.Equal({"cust@example.com", "Your job card", "Attached"}, {send(0), send(4), send(9)})
            End Using
        Finally
            ' The folder is removed even when an assert fails.
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
