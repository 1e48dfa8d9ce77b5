Imports System.Reflection
Imports System.Windows.Forms
Imports DmsSales
Imports DorleVo
Imports Xunit

' Jobs of DmsSales (028): each screen opened as its main-menu row (Vehicles) opens it.
<Collection("DmsServer")>
Public Class DmsSalesTests
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the local folders are prepared again before
    ''' every test.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>Runs the main-menu row of this caption as a click runs it (class, then its method or Show), with the user logged in; the user restored after.</summary>
    Private Shared Function OpenFromMenu(caption As String) As Object
        ' The menu is built for a fresh User and disposed once the row has run; the returned
        ' screen outlives it.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' The row's Tag is a seven-field tuple. First throws if no row has this caption, so a
            ' renamed menu caption fails the test here rather than later.
            Dim row = CType(menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            ' Guards that the row really belongs to DmsSales before its class is looked up in that
            ' assembly.
            Assert.Equal("DmsSales.dll", row.DllFile)
            ' throwOnError True makes a wrong class name fail with a clear error instead of
            ' passing Nothing to Activator.
            Dim target = Activator.CreateInstance(GetType(DmsSalesToolkit).Assembly.GetType(row.ClassName, True))
            ' An empty Method means the row only shows its form non-modally. Otherwise the named
            ' method is called late-bound, and a modal dialog it opens must be closed by a Drive
            ' callback before this returns.
            If row.Method = "" Then CType(target, Form).Show() Else CallByName(target, row.Method, CallType.Method)
            Return target
        End Using
    End Function

    Private Shared Sub ResetUser()
        ' Clears the non-public static dmsuser cached on frmDmsBase, so the next screen picks up
        ' the user now logged in. Tests call it after logging in and again in Finally.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub ShowsTheSalesKpisOfTheBranch()
        ' Saved before logging in so the Finally block can restore whatever licence the fixture
        ' set.
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            ' Two KPIs of the branch: each gets its panel, whose program is called.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.SALES.KPI.SCREEN", "frmSalesKpiNoEnquiriesýfrmSalesKpiEnquiryFunnel"}})
                ' The form is shown non-modally, so the test must close it itself in Finally.
                Dim f = CType(OpenFromMenu("Sales KPIs"), Form)
                Try
                    ' The KPI panels call their programs without blocking the form, so the test
                    ' waits until both ENQUIRY programs have been called.
                    ModalDialogs.WaitFor(Function() answers.Calls.Where(Function(c) c.Key.StartsWith("WIN.SALES.KPI.ENQUIRY")).Count() = 2)
                    ' The reply lists two panel forms separated by ý, and the screen program is
                    ' sent "1", the branch.
                    Assert.Equal("1", answers.Calls.First(Function(c) c.Key = "WIN.SALES.KPI.SCREEN").Value)
                    ' Sorted by type name, so the order in which the panels are added does not
                    ' matter; the expected array is in alphabetical order.
                    Assert.Equal({GetType(frmSalesKpiEnquiryFunnel), GetType(frmSalesKpiNoEnquiries)}, f.Controls.OfType(Of frmSalesKpiBaseInterface).Select(Function(k) k.GetType()).OrderBy(Function(t) t.Name))
                    ' Each panel calls its own program exactly once; two calls to the same program
                    ' would fail this equality.
                    Assert.Equal({"WIN.SALES.KPI.ENQUIRY.FUNNEL", "WIN.SALES.KPI.ENQUIRYCOUNT"}, answers.Calls.Select(Function(c) c.Key).Where(Function(k) k.StartsWith("WIN.SALES.KPI.ENQUIRY")).OrderBy(Function(k) k))
                Finally
                    ' Closing here also runs when an assertion fails, so a failed test leaves no
                    ' open form behind.
                    f.Close()
                End Try
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub ListsTheShowroomLogOfTheUser()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            ' Drive fills this with the texts of messages shown while it runs.
            Dim messages As New List(Of String)
            Using answers = _server.Answering(New Dictionary(Of String, String))
                ' On the first pass the dialog's DmsButton1 is clicked. Later passes close the
                ' dialog once WIN.REPORT.POPULATE has been called, and return False until then.
                Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                               If n = 0 Then
                                                                   DmsPurchaseOrderTests.Child(Of DmsButton)(f, "DmsButton1").PerformClick()
                                                               ElseIf answers.Calls.Any(Function(c) c.Key = "WIN.REPORT.POPULATE") Then
                                                                   f.Close()
                                                               Else
                                                                   Return False
                                                               End If
                                                               Return True
                                                           End Function, messages)
                    OpenFromMenu("Showroom Log")
                End Using
                ' The report request is þ-separated: the program name, then staff number 7 from
                ' the logged-in user.
                Assert.StartsWith("WIN.STAFF.ACTIVITYþ7", answers.Calls.Single(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub SavesANewSmsTemplateToTheServer()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Dim f = CType(OpenFromMenu("Sales SMS Templates"), frmSalesSmsTemplateEditor)
            Try
                ' "TamplateName" is the control's name as the form spells it; a corrected spelling
                ' would not be found.
                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TamplateName").Text = "Welcome"
                DmsPurchaseOrderTests.Child(Of DmsButton)(f, "BtnSaveTemplate").PerformClick()
                ' Calls whose data starts with "9" are skipped so that the save itself is checked;
                ' its data starts with 10 and then the name.
                Assert.StartsWith("10þWelcome", answers.Calls.Last(Function(c) c.Key = "WIN.EMAIL.TEMPLATE.MANAGE" AndAlso Not c.Value.StartsWith("9")).Value)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AsksForANameBeforeSavingANewEmailTemplate()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Dim f = CType(OpenFromMenu("Sales E-mail Templates"), frmSalesEmailTemplateEditor)
            Try
                ' The callback never acts, so any message box is only recorded in messages.
                Using driver = DmsPurchaseOrderTests.Drive(Function(g, n) False, messages)
                    ' New clears the editor, so the Save that follows has no name.
                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "NewButton").PerformClick()
                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "SaveButton").PerformClick()
                End Using
                ' Exactly one prompt, with the text spelled as the form shows it.
                Assert.Equal({"Please enter a name for this tamplate"}, messages)
                ' No manage call starting with "8" reached the server, so nothing was saved
                ' without a name.
                Assert.DoesNotContain(answers.Calls, Function(c) c.Key = "WIN.EMAIL.TEMPLATE.MANAGE" AndAlso c.Value.StartsWith("8"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AsksTheServerForTheDocSettingsOfTheBranch()
        Dim messages As New List(Of String)
        ' The reply has fields "0" and "No key"; the screen turns the second field into the error
        ' text asserted below.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.APIKEY.SETTINGS.GEN", "0þNo key"}})
            Dim f = CType(OpenFromMenu("Vehicle Admin Toolkit"), Form)
            Try
                Using driver = DmsPurchaseOrderTests.Drive(Function(g, n) False, messages)
                    ' A bar item is not a child control, so it is fetched by member name.
                    CType(DmsPurchaseOrderTests.Member(f, "bbtnDOCSettings"), DevExpress.XtraBars.BarItem).PerformClick()
                End Using
                ' Single also checks that the program was called only once per click.
                Assert.Equal("1", answers.Calls.Single(Function(c) c.Key = "WIN.APIKEY.SETTINGS.GEN").Value)
                ' The message is the fixed prefix followed by the reply's second field: "0þNo key"
                ' gives "...: No key".
                Assert.Equal({"Error generating API settings for DOC: No key"}, messages)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheDaysAppointmentsOnTheSalesDesk()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            Dim subjects As New List(Of String)
            ' One calendar record: an id, two numbers, the subject, then a contact name.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.SALES.ENQUIRY.CALENDAR", "E1þ36000þ39600þFord FocusþMr Jones"}})
                Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                               ' Appointments fill in after the form opens, so the
                                                               ' callback returns False until at least one is
                                                               ' there.
                                                               Dim items = CType(DmsPurchaseOrderTests.Member(f, "todayCalendarStorage"), DevExpress.XtraScheduler.SchedulerStorage).Appointments.Items
                                                               If items.Count = 0 Then Return False
                                                               subjects.AddRange(items.Select(Function(a) a.Subject))
                                                               f.Close()
                                                               Return True
                                                           End Function, New List(Of String))
                    OpenFromMenu("Sales 360")
                End Using
                ' The first field of the calendar request is the staff number, 7.
                Assert.Equal("7", answers.Calls.First(Function(c) c.Key = "WIN.SALES.ENQUIRY.CALENDAR").Value.Split("þ"c)(0))
            End Using
            ' Only the subject field of the reply becomes the appointment subject.
            Assert.Equal({"Ford Focus"}, subjects)
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub AsksForTheTestDriveBookingsOfThePeriod()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Dim f = CType(OpenFromMenu("Test Drive Log"), frmSalesTestDriveLog)
            Try
                ' Fields 1 and 2 of the "Report" record are the period bounds; setting them in the
                ' form's data object stands in for typing.
                CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Report", 1, 0, 0) = "21500"
                CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Report", 2, 0, 0) = "21530"
                DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnReport").PerformClick()
                ' The report call is made without blocking the click, so the test waits for it.
                ModalDialogs.WaitFor(Function() answers.Calls.Any(Function(c) c.Key = "WIN.REPORT.POPULATE"))
                ' Both bounds are sent in order after the program name, followed by 0.
                Assert.Equal("WIN.SALES.TEST.DRIVE.LOGþ21500þ21530þ0", answers.Calls.Single(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ASecondTriggerCarriesNoneOfTheFirstOnesValues()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            ' The triggers are stored in one PARAMETERS record named for the branch.
            Dim eventId = "MAIN.EVENT." & Extensions.Global.DmsUser.BranchNo
            ' Trigger types for the setup screen; values within a field are separated by ý.
            TestItems.Put("DMS.TEXT", "ENQUIRY.TRIGGER.TYPE", "ENQUIRYþEMAILýSMSþSALES MANAGERýCUSTOMERþ1ý0")
            TestItems.Put("PARAMETERS", eventId, "1")
            ' Triggers on the sales managers' toolkit: an e-mail to the sales manager (template picked
            ' by Browse), then an SMS to the customer.
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           ' Any other form is the toolkit. On its first pass
                                                           ' BarButtonItem5 opens the trigger setup; on a later
                                                           ' pass the toolkit is closed, which ends
                                                           ' OpenFromMenu.
                                                           If TypeOf f IsNot frmSalesTriggerSetup Then
                                                               If n = 0 Then CType(DmsPurchaseOrderTests.Member(f, "BarButtonItem5"), DevExpress.XtraBars.BarItem).PerformClick() Else f.Close()
                                                               Return True
                                                           End If
                                                           Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                                           ' btnNew starts a new trigger in the "New.Trigger"
                                                           ' record before its fields are set.
                                                           DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnNew").PerformClick()
                                                           dms.data("New.Trigger", 1) = "1"
                                                           ' The first trigger gets an address and a template.
                                                           ' The second sets fields 2 and 3 only, so any value
                                                           ' left over from the first would show in fields 4
                                                           ' and 5.
                                                           If n = 0 Then
                                                               dms.data("New.Trigger", 2) = "1"
                                                               dms.data("New.Trigger", 3) = "1"
                                                               dms.data("New.Trigger", 4) = "sales.manager@dealer.co.uk"
                                                               dms.data("New.Trigger", 5) = "T12"
                                                           Else
                                                               dms.data("New.Trigger", 2) = "2"
                                                               dms.data("New.Trigger", 3) = "2"
                                                           End If
                                                           DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnUpdate").PerformClick()
                                                           ' The setup closes only after the second trigger, so
                                                           ' both are saved in one visit.
                                                           If n = 1 Then f.Close()
                                                           Return True
                                                       End Function, New List(Of String))
                OpenFromMenu("Sales Managers Toolkit")
            End Using
            Dim stored As New clsDmsData
            stored.createrecord("Event", "PARAMETERS", eventId, clsDmsData.ReadAction.ReadRecord)
            ' Fields 2 to 7 of the first value; the stored layout puts the template in field 5 and
            ' the address in field 7.
            Assert.Equal({"ENQUIRY", "1", "1", "T12", "1", "sales.manager@dealer.co.uk"}, Enumerable.Range(2, 6).Select(Function(field) stored.data("Event", field, 1)))
            ' The second trigger's template and address are empty, so nothing from the first
            ' trigger was carried over.
            Assert.Equal({"ENQUIRY", "1", "2", "", "2", ""}, Enumerable.Range(2, 6).Select(Function(field) stored.data("Event", field, 2)))
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub ASmsTemplateWithoutALinkIsSavedWithoutTheLinkOfTheOnePickedBefore()
        ' Template A has link fields; B has the same layout with those fields empty.
        TestItems.Put("EMAIL.TEMPLATES", "SMS.T46A", "OfferþþþHTTP://DEALER.EXAMPLE/OFFERþLINK1þþSee /LINK/")
        TestItems.Put("EMAIL.TEMPLATES", "SMS.T46B", "ThanksþþþþþþThank you for your visit")
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.REPORT.POPULATE" AndAlso data.StartsWith("WIN.EMAIL.TEMPLATE.MANAGE"), DmsPurchaseOrderTests.Report("IdýName", "SMS.T46AýOfferþSMS.T46BýThanks"), Nothing))
            Dim f = CType(OpenFromMenu("Sales SMS Templates"), frmSalesSmsTemplateEditor)
            Try
                Dim list = CType(DmsPurchaseOrderTests.Member(f, "TamplatesList"), DmsReport)
                ' The list loads without blocking the form, so rows are picked only once both have
                ' arrived.
                ModalDialogs.WaitFor(Function() list.DataSource IsNot Nothing AndAlso list.DataSource.Count = 2)
                ' Rows are picked through the private handler: first A, then B.
                f.GetType().GetMethod("TamplatesList_RowSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {0})
                f.GetType().GetMethod("TamplatesList_RowSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {1})
                DmsPurchaseOrderTests.Child(Of DmsButton)(f, "BtnSaveTemplate").PerformClick()
                Dim sent = answers.Calls.Last(Function(c) c.Key = "WIN.EMAIL.TEMPLATE.MANAGE").Value.Split("þ"c)
                ' Fields 0, 1, 4 and 5 sent: the id after "7ý", the name, and both link fields,
                ' which must be empty for B.
                Assert.Equal({"7ýSMS.T46B", "Thanks", "", ""}, {sent(0), sent(1), sent(4), sent(5)})
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DeletingATriggerAndPressingDeleteAgainDeletesNoOtherTrigger()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            Dim eventId = "MAIN.EVENT." & Extensions.Global.DmsUser.BranchNo
            TestItems.Put("DMS.TEXT", "ENQUIRY.TRIGGER.TYPE", "ENQUIRYþEMAILýSMSþSALES MANAGERýCUSTOMERþ1ý0")
            ' Three triggers, with templates T1, T2 and T3 in field 5.
            TestItems.Put("PARAMETERS", eventId, "1þENQUIRYýENQUIRYýENQUIRYþ1ý1ý1þ1ý2ý2þT1ýT2ýT3þ1ý2ý2þa@dealer.co.ukýýþ1ý1ý1")
            ' The first trigger is picked and deleted; Delete is then pressed again with no row
            ' picked.
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           If TypeOf f IsNot frmSalesTriggerSetup Then
                                                               If n = 0 Then CType(DmsPurchaseOrderTests.Member(f, "BarButtonItem5"), DevExpress.XtraBars.BarItem).PerformClick() Else f.Close()
                                                               Return True
                                                           End If
                                                           ' Picks the first row through the private handler,
                                                           ' as a click would.
                                                           f.GetType().GetMethod("TriggerReport_RowClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {0})
                                                           DmsPurchaseOrderTests.Child(Of DmsButton)(f, "BtnDelete").PerformClick()
                                                           ' The second Delete has no row picked, since the
                                                           ' first Delete removed it.
                                                           DmsPurchaseOrderTests.Child(Of DmsButton)(f, "BtnDelete").PerformClick()
                                                           f.Close()
                                                           Return True
                                                       End Function, New List(Of String))
                OpenFromMenu("Sales Managers Toolkit")
            End Using
            Dim stored As New clsDmsData
            stored.createrecord("Event", "PARAMETERS", eventId, clsDmsData.ReadAction.ReadRecord)
            ' T1 is gone and T2 and T3 move up to values 1 and 2.
            Assert.Equal({"T2", "T3"}, {stored.data("Event", 5, 1), stored.data("Event", 5, 2)})
            ' Only two values are left, so the second Delete removed nothing.
            Assert.Equal(2, stored.Dcount("Event", 5, 0))
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub TheNewSalesDeskBoardHasAColumnForEachStageOfTheDefaultPipeline()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ' With this licence, Sales 360 opens the new board form that the callback waits for.
            Extensions.Global.DmsUser.Licence = "NewEnquiry"
            ResetUser()
            ' Pipeline 1 has three stages, separated by ý.
            TestItems.Put("PROFILE.TABLES", "DMS.SALES360.PIPELINE.1", "ContactedýTest DriveýNegotiation")
            ' No pipeline is picked on opening, so the board takes pipeline 1.
            Dim captions As New List(Of String)
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           If TypeOf f IsNot frmSales360New Then Return False
                                                           ' The board's columns are read only after the
                                                           ' outstanding-enquiries program has been called.
                                                           If Not answers.Calls.Any(Function(c) c.Key = "WIN.SALES.ENQUIRY.OUTSTANDING.NEW") Then Return False
                                                           captions.AddRange(CType(DmsPurchaseOrderTests.Member(f, "TileView1"), DevExpress.XtraGrid.Views.Tile.TileView).OptionsKanban.Groups.Select(Function(g) g.Caption))
                                                           f.Close()
                                                           Return True
                                                       End Function, New List(Of String))
                OpenFromMenu("Sales 360")
            End Using
            ' A fixed "New Enquiry" column comes first, then pipeline 1's stages in stored order.
            Assert.Equal({"New Enquiry", "Contacted", "Test Drive", "Negotiation"}, captions)
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub
End Class
