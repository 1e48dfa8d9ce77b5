' Opens each PelvaDex screen through its Utilities main-menu row and checks what the screen sends
' to the server and what it leaves in stored records. Each test follows the same order. It logs
' in, seeds records with Stored where it needs them, and gives replies per program through
' _server.Answering. It then opens the screen inside a DmsPurchaseOrderTests.Drive callback that
' plays the user's part. The asserts read the Calls the server recorded, the records read back
' afterwards, and the messages the driver gathered. The callback's form argument and pass number n
' pick what the user does next, and it answers False and does nothing while a grid has not yet
' received its rows.
Imports System.Reflection
Imports System.Windows.Forms
Imports DorleVo
Imports PelvaDex
Imports Xunit

' Jobs of PelvaDex (039): each screen opened as its main-menu row under Utilities opens it (the
' row's entry class and method), against the DMS server stand-in, behind the licence check.
<Collection("DmsServer")>
Public Class PelvaDexTests
    ''' <summary>
    ''' Shared by every test class in the "DmsServer" collection. Each test takes its own replies
    ''' from it through Answering, and those replies end when the Using block ends.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit hands in the collection's one fixture instance, so tests in the collection share it
    ''' rather than each starting a server.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>The user as a login leaves it; the base forms' shared user made again.</summary>
    Private Shared Sub LogIn()
        ' The login itself is done by the other test class's helper, so every test here starts
        ' from the same user.
        NavigatorMainWindowTests.LogInStaff7()
        ' Sets the non-public static dmsuser property of frmDmsBase back to Nothing. The base
        ' forms then build their shared user again from this login instead of keeping one cached
        ' by an earlier test.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it.</summary>
    Private Shared Sub OpenFromMenu(caption As String)
        ' A fresh menu is built for a new User and disposed after the click runs.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' Menu groups are flattened into their items, and the first item with this exact
            ' caption is used. First throws if no row has the caption.
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            ' A disabled row means the licence or privilege check refused it, so the test fails
            ' here before any screen is opened.
            Assert.True(item.Enabled)
            ' The item's Tag holds the whole menu row as a named tuple. The class and method run
            ' below come from this row, not from the test.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            ' Every screen tested here must sit in the Utilities group and load from PelvaDex.dll.
            Assert.Equal(("Utilities", "PelvaDex.dll"), (row.Group, row.DllFile))
            ' Resolves the class name in the assembly holding Utilities, throwing if it is
            ' missing. It creates the class with its parameterless constructor and calls the row's
            ' method by name, as the menu click does.
            CallByName(Activator.CreateInstance(GetType(Utilities).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    ''' <summary>
    ''' Reads the record with this id from the named file into handle "r". Tests use it both to seed
    ''' a record, by changing data and calling WriteRecord, and to read a record back after the
    ''' screen has saved.
    ''' </summary>
    Private Shared Function Stored(file As String, id As String) As clsDmsData
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms
    End Function

    ''' <summary>
    ''' Throws if the form does not derive from TalvoTia.frmDmsBase, so only the PelvaDex forms
    ''' built on that base can be passed.
    ''' </summary>
    Private Shared Function Dms(f As Object) As clsDmsData
        Return CType(f, TalvoTia.frmDmsBase).dms
    End Function

    ''' <summary>A button or bar item of the form, pressed.</summary>
    Private Shared Sub Click(f As Object, name As String)
        ' PerformClick is called late bound, so any member exposing it works the same way, whether
        ' it is a button or a bar item. The click's handlers run before this returns.
        CallByName(DmsPurchaseOrderTests.Member(f, name), "PerformClick", CallType.Method)
    End Sub

    ''' <summary>
    ''' Looks up the named member and casts it to DmsReport. Indexing it as (row, column) reads a
    ''' cell, and DataRowCount shows whether its populate reply has arrived.
    ''' </summary>
    Private Shared Function Grid(f As Object, name As String) As DmsReport
        Return CType(DmsPurchaseOrderTests.Member(f, name), DmsReport)
    End Function

    ''' <summary>Replies by program; a grid's WIN.REPORT.POPULATE by the program it names first.</summary>
    Private Shared Function Answer(replies As IDictionary(Of String, String)) As Func(Of String, String, String)
        ' Returned as the reply function for Answering. The server passes it the program name and
        ' the data sent.
        Return Function(prog, data)
                   ' For a populate call the reply is chosen by the data's first þ-field. For
                   ' example, data "DUPLICATE.CUSTOMERS.REPORTþ…" is answered from the
                   ' "DUPLICATE.CUSTOMERS.REPORT" entry.
                   Dim key = If(prog = "WIN.REPORT.POPULATE", data.Split("þ"c)(0), prog)
                   ' A program with no entry gets Nothing back, not an empty string.
                   Return If(replies.ContainsKey(key), replies(key), Nothing)
               End Function
    End Function

    <Fact>
    Public Sub SavesAStaffRecordAndAuditsTheChange()
        ' Seeding needs the login first, because the record is written under that user.
        LogIn()
        ' Staff 7 is stored beforehand so the screen has a record to load.
        Dim staff = Stored("STAFF", "7")
        staff.data("r", 9) = "secret"
        staff.WriteRecord("r")
        Dim messages As New List(Of String)
        ' An empty reply table: every server call gets no reply, but each call is still recorded
        ' in Calls.
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' The first Load/Save press loads staff 7 into the form, and the
                                 ' second press writes the changed Staff field 1 back.
                                 CType(DmsPurchaseOrderTests.Member(f, "txtStaffNo"), DmsTextBox).Text = "7"
                                 Click(f, "btnLoadSave")
                                 Dms(f).data("Staff", 1) = "ANNA JONES"
                                 Click(f, "btnLoadSave")
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Staff Records")
            ' Single fails on zero or several audit calls, so the save must audit exactly once,
            ' with data "7þ7".
            Assert.Equal("7þ7", answers.Calls.Single(Function(c) c.Key = "WIN.WRITE.STAFF.RECORD.AUDIT").Value)
            ' The written item must be the STAFF file, key 7, and must carry the new name followed
            ' by a field separator.
            Assert.Contains(answers.Calls, Function(c) c.Key = "WIN.WRITE.ITEM" AndAlso c.Value.StartsWith("STAFFþ7þ") AndAlso c.Value.Contains("ANNA JONESþ"))
        End Using
        ' No message box may appear during the load, the change or the save.
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub LoadsTheBranchOfTheUserIntoBranchSetup()
        LogIn()
        Dim messages As New List(Of String)
        ' Both replies are given as plain program replies, with no routing by Answer, because
        ' Branch Setup calls these programs directly while loading.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.BRANCH.SETUP.GET", "MAIN STREET BRANCH"}, {"WIN.WORKS.GET.JOBTYPES", "Service"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' Nothing is changed. The form is closed on its first pass, so
                                 ' only its load calls are recorded.
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Branch Setup")
            ' Shows that the form asked the server for the user's branch while opening.
            Assert.Contains(answers.Calls, Function(c) c.Key = "WIN.BRANCH.SETUP.GET")
        End Using
    End Sub

    <Fact>
    Public Sub ExportsThePayrollOfTheChosenWeekAndBranch()
        LogIn()
        Dim shown As String = Nothing, messages As New List(Of String)
        ' Answer routes the grid's WIN.REPORT.POPULATE to the export program's entry.
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.ATTENDANCE.PAYROLL.EXPORT", DmsPurchaseOrderTests.Report("StaffýHours", "7ý37.5")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' On the first pass over the attendance window, the export button
                                 ' opens the payroll form as an MDI child of that window.
                                 If n = 0 Then Click(f, "btnExportPayroll")
                                 ' Single demands exactly one export child on every pass, so a
                                 ' second press would fail the test.
                                 Dim export = f.MdiChildren.OfType(Of frmAttendanceExportPayroll).Single()
                                 If n = 0 Then
                                     ' Report fields 1 to 3 are the criteria sent to the export
                                     ' program. They must reach the server in this order, joined
                                     ' by þ.
                                     Dms(export).data("Report", 1) = "21000"
                                     Dms(export).data("Report", 2) = "21006"
                                     Dms(export).data("Report", 3) = "1"
                                     Click(export, "btnReport")
                                 ElseIf Grid(export, "DmsReport").DataRowCount = 0 Then
                                     Return False
                                 Else
                                     ' Row 0, column 1 is the Hours column of the reply, so "37.5"
                                     ' is expected.
                                     shown = Grid(export, "DmsReport")(0, 1)
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            OpenFromMenu("Attendance")
            ' The whole populate data is checked: program name, then the three criteria in field
            ' order.
            Assert.Contains(answers.Calls, Function(c) c.Value = "WIN.ATTENDANCE.PAYROLL.EXPORTþ21000þ21006þ1")
        End Using
        Assert.Equal("37.5", shown)
    End Sub

    <Fact>
    Public Sub KeepsTheTickedBranchesAndGroupOfTheAttendanceReport()
        LogIn()
        Dim chosen As String = Nothing, ticked As New List(Of Integer), messages As New List(Of String)
        ' The reply lists branch ids 1 to 3 with their names, and one group covering branches 2
        ' and 3.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.STAFF.BRANCHLIST", "1ý2ý3þHarrogateýLeedsýYorkþ2,3þNorth Yorkshire"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' The branch list opens over the attendance report each time
                                 ' DmsBranchList1's Update button is pressed.
                                 If TypeOf f Is frmBranchList Then
                                     Dim branches = CType(DmsPurchaseOrderTests.Member(f, "DmsTable1"), DmsTable)
                                     ' chosen is still Nothing on the first opening, so that
                                     ' opening ticks. The reopening only reads back which rows are
                                     ' ticked.
                                     If chosen Is Nothing Then
                                         ' York, then the group North Yorkshire (Leeds and York), ticked as a user ticks them.
                                         CType(DmsPurchaseOrderTests.Member(branches, "myDataGrid"), ListView).Items(2).Checked = True
                                         CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(f, "tblGroups"), "myDataGrid"), ListView).Items(0).Checked = True
                                     Else
                                         ' Table rows are counted from 1. Every row that is still
                                         ' ticked when the list reopens is collected.
                                         ticked.AddRange(Enumerable.Range(1, branches.RowCount).Where(Function(r) branches.RowChecked(r)))
                                     End If
                                     Click(f, "btnClose")
                                     Return True
                                 End If
                                 ' Opens the branch list, whose ticks are applied when it closes.
                                 ' The chosen ids are then read from Report field 1.
                                 Click(DmsPurchaseOrderTests.Member(f, "DmsBranchList1"), "btnUpdate")
                                 chosen = Dms(f).data("Report", 1)
                                 ' Reopens the list with the saved choice, so that the ticks it
                                 ' restores can be checked.
                                 Click(DmsPurchaseOrderTests.Member(f, "DmsBranchList1"), "btnUpdate")
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Attendance Report")
        End Using
        ' The group adds Leeds, 2, after York, 3, and York is not listed a second time.
        Assert.Equal("1ý3ý2", chosen)
        ' All three rows come back ticked, so the reopened list keeps the saved choice.
        Assert.Equal({1, 2, 3}, ticked)
    End Sub

    <Fact>
    Public Sub BuildsAReportAndRunsIt()
        LogIn()
        Dim shown As String = Nothing, messages As New List(Of String)
        ' WIN.GET.NEXT.NUMBER gives the new report its id RG1. The list reply offers RG1 as a row
        ' for the double-click to run.
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.GET.NEXT.NUMBER", "RG1"}, {"WIN.REPGEN.REPORT.LIST", "NameýTitleþ10ý10þRG1ýMonthly sales"},
                {"WIN.REPGEN.REPORT.RUN", DmsPurchaseOrderTests.Report("CustomerýTotal", "SMITHý120")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' The form's type name joined with the pass number picks the
                                 ' step. For example, the generator's second pass gives
                                 ' "frmReportGenerator1".
                                 Select Case f.GetType().Name & n
                                     ' BarButtonItem1 opens the create form for a new report.
                                     Case "frmReportGenerator0" : Click(f, "BarButtonItem1")
                                     Case "frmReportGeneratorCreate0"
                                         Dms(f).data("Report", 1) = "Monthly sales"
                                         ' Report field 1 is the title and field 3 is the file.
                                         ' The record is saved when the create form closes.
                                         Dms(f).data("Report", 3) = "CUSTOMERS"
                                         Click(f, "btnClose")
                                     Case "frmReportGenerator1"
                                         ' The list view is found among all the children of the
                                         ' tbReportList tab.
                                         Dim list = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(DmsPurchaseOrderTests.Member(f, "tbReportList")).OfType(Of ListView).First()
                                         ' OnDoubleClick is protected, so it is invoked by
                                         ' reflection. That runs the same handler as a user's
                                         ' double-click on the list.
                                         GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
                                     Case "frmReportGeneratorRunReport0"
                                         ' Waits until the run reply has filled the grid.
                                         If Grid(f, "rptReport").DataRowCount = 0 Then Return False
                                         shown = Grid(f, "rptReport")(0, 0)
                                         Click(f, "btnClose")
                                     ' Any other form or pass is closed, so nothing is left open
                                     ' when the test ends.
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("Report Generator")
            ' The run call sends "tmp" plus the machine name, then 1, then 7.
            Assert.Contains(answers.Calls, Function(c) c.Value = "WIN.REPGEN.REPORT.RUNþtmp" & Environment.MachineName & "þ1þ7")
        End Using
        ' RG1 must have been written to REPORTS with the title typed into the create form.
        Assert.Equal("Monthly sales", Stored("REPORTS", "RG1").data("r", 1))
        Assert.Equal("SMITH", shown)
    End Sub

    <Fact>
    Public Sub QuickMergesTheSimilarsOfTheListedCustomer()
        LogIn()
        Dim messages As New List(Of String)
        ' The report's single row pairs customer C100 with C200.
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"DUPLICATE.CUSTOMERS.REPORT", DmsPurchaseOrderTests.Report("Customer IDýSimilar IDs", "C100ýC200")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 If n = 0 Then
                                     ' The first pass presses Quick Merge only once the duplicate
                                     ' list has a row.
                                     If Grid(f, "rptDupeList").DataRowCount = 0 Then Return False
                                     Click(f, "btnQuickMerg")
                                 ElseIf messages.Count < 3 Then
                                     Return False
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            OpenFromMenu("Customer De-Duplication")
            ' The merge is sent once, for the listed customer C100 followed by 7.
            Assert.Equal("C100þ7", answers.Calls.Single(Function(c) c.Key = "DUPLICATE.QUICK.MERGE.CUSTOMERS").Value)
        End Using
        ' messages(2) is the third message recorded.
        Assert.StartsWith("Similar customers have been merged", messages(2))
    End Sub

    <Fact>
    Public Sub SavesTheWorkstationSettingsAndItsScanLicence()
        LogIn()
        ' A PersistentSettings made before the test keeps the machine's settings, and Finally
        ' saves them back. The update server written by the screen is therefore not left on the
        ' machine, even when an assert fails.
        Dim before As New PersistentSettings, shown As String = Nothing, messages As New List(Of String)
        Try
            ' The licence reply has an empty first field followed by AK-1.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.ACCUSOFT.LICENCE", "þAK-1"}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                     ' Scan field 2 is read on the first pass and is expected to
                                     ' hold AK-1 from the reply.
                                     shown = Dms(f).data("scan", 2)
                                     ' Printers field 5 is saved as the update server setting, as
                                     ' the assert after the Using block shows.
                                     Dms(f).data("Printers", 5) = "UPDATEPC"
                                     Click(f, "btnSave")
                                     Return True
                                 End Function, messages)
                OpenFromMenu("Workstation Setup")
                Dim machine = Environment.MachineName.ToUpper()
                ' Two licence calls are expected in order: a read sent with the upper-cased
                ' machine name, then a write of the machine name and AK-1. Trailing þ separators
                ' are trimmed before comparing.
                Assert.Equal({machine, machine & "þAK-1"}, answers.Calls.Where(Function(c) c.Key = "WIN.ACCUSOFT.LICENCE").Select(Function(c) c.Value.TrimEnd("þ"c)))
            End Using
            ' A new PersistentSettings reads the saved settings again, so this checks what was
            ' stored, not the form's own copy.
            Assert.Equal("UPDATEPC", New PersistentSettings().Settings.UpdateServer)
        Finally
            ' Restores the settings kept before the test, whether or not it passed.
            before.saveSettings()
        End Try
        Assert.Equal("AK-1", shown)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub ListsTheWebServiceKeysFromTheServer()
        LogIn()
        Dim rows As New List(Of String), messages As New List(Of String)
        ' The reply lists three key names, then one key whose "1,3" picks the first and third
        ' names.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.WEBSVC.INIT", "VrmýStockýPartsþ1þDealer siteþ4142ý01/02/2026ý999999ý1,3"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 For Each item As ListViewItem In CType(DmsPurchaseOrderTests.Member(f, "lvwKeys"), ListView).Items
                                     ' Each list row becomes its subitem texts joined with "|",
                                     ' one string per row.
                                     rows.Add(String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
                                 Next
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Web Service API Keys")
            ' The init call must be made once, with data "1".
            Assert.Equal("1", answers.Calls.Single(Function(c) c.Key = "WIN.WEBSVC.INIT").Value)
        End Using
        ' One row only, with the picked names shown as "Vrm, Parts".
        Assert.Equal({"Dealer site|01/02/2026|na|Vrm, Parts|AB"}, rows)
    End Sub

    <Fact>
    Public Sub VendorToolsStayBehindTheSupportStaffCheck()
        LogIn()
        Dim opened As New List(Of String), messages As New List(Of String)
        ' No replies are given here, so the screens get nothing back from the server.
        Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' Each form that opens is recorded as its type name and caption,
                                 ' then closed.
                                 opened.Add(f.GetType().Name & ":" & f.Text)
                                 f.Close()
                                 Return True
                             End Function, messages)
            ' Both rows are opened one after the other inside the same driver.
            OpenFromMenu("DMS Setup")
            OpenFromMenu("DMS Commands")
        End Using
        ' Neither menu row may reach a form whose type name starts with frmDms.
        Assert.DoesNotContain(opened, Function(o) o.StartsWith("frmDms"))
        ' Each of the two openings must end in exactly one shown form or one message, no more and
        ' no fewer.
        Assert.Equal(2, opened.Count + messages.Count)
    End Sub

    <Fact>
    Public Sub ListsBilledCustomersAndImplementationProjects()
        LogIn()
        Dim shown As New List(Of String), messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.DMS.CUSTOMER.LIST", DmsPurchaseOrderTests.Report("IdýCustomer", "D1ýNorth Motors")},
                {"DMS.PROJECTS.LIST", DmsPurchaseOrderTests.Report("IdýProject", "P1ýGo live")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' The billing window shows customers in rptCustomers. The
                                 ' projects form that BarButtonItem1 opens shows them in
                                 ' DmsReport1.
                                 Dim report = Grid(f, If(TypeOf f Is frmDmsBillingSystem, "rptCustomers", "DmsReport1"))
                                 ' A form's first pass waits until its grid is filled.
                                 If n = 0 AndAlso report.DataRowCount = 0 Then Return False
                                 ' Column 1 is the name column of each reply.
                                 If n = 0 Then shown.Add(report(0, 1))
                                 ' The billing form opens the projects form on its first pass. Any
                                 ' other form or pass is closed.
                                 If n = 0 AndAlso TypeOf f Is frmDmsBillingSystem Then Click(f, "BarButtonItem1") Else f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Billing")
            ' The populate calls must arrive in this order: customers with 0, then projects with
            ' 1.
            Assert.Equal({"WIN.DMS.CUSTOMER.LISTþ0", "DMS.PROJECTS.LISTþ1"}, answers.Calls.Where(Function(c) c.Key = "WIN.REPORT.POPULATE").Select(Function(c) c.Value))
        End Using
        Assert.Equal({"North Motors", "Go live"}, shown)
    End Sub

    <Fact>
    Public Sub KeepsTheEnquiryRulesWhenDeleteIsPressedBeforeARuleIsClicked()
        LogIn()
        ' A stored enquiry rule, which the delete press must leave in place.
        Dim rules = Stored("PARAMETERS", "WEB.SALES.ADVERT.INDEX")
        rules.data("r", 1) = "sales@dealer.example"
        rules.WriteRecord("r")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.GET.JOBTYPES", "Service"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' Switches to the Sales tab and then its collector page, where
                                 ' the enquiry settings are.
                                 CType(DmsPurchaseOrderTests.Member(f, "tabMAC"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tabSales"), DevExpress.XtraTab.XtraTabPage)
                                 CType(DmsPurchaseOrderTests.Member(f, "tabSalesSettings"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tbPageCollector"), DevExpress.XtraTab.XtraTabPage)
                                 ' Delete is pressed with no rule clicked first.
                                 Click(f, "btnDeleteEnquirySetting")
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Branch Setup")
        End Using
        ' Field 1 of the stored rule is unchanged after the form has closed.
        Assert.Equal("sales@dealer.example", Stored("PARAMETERS", "WEB.SALES.ADVERT.INDEX").data("r", 1))
    End Sub

    <Fact>
    Public Sub ShowsTheTeamOfAnEnquiryRuleOpenedForEditing()
        LogIn()
        ' Teams 5 and 9 are stored with names Sales and Service, and the rule's field 6 names team
        ' 9.
        Dim teams = Stored("PARAMETERS", "STAFF.TEAMS"), rules = Stored("PARAMETERS", "WEB.SALES.ADVERT.INDEX")
        teams.data("r", 1) = "5ý9"
        teams.data("r", 2) = "SalesýService"
        teams.WriteRecord("r")
        rules.data("r", 1) = "sales@dealer.example"
        rules.data("r", 6) = "9"
        rules.WriteRecord("r")
        Dim shown As String = Nothing, messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {{"WIN.WORKS.GET.JOBTYPES", "Service"},
                {"WIN.BRANCH.INTERNET.ENQUIRY.MANAGEMENT", DmsPurchaseOrderTests.Report("IdýAccount", "1ýsales@dealer.example")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 If TypeOf f Is frmBranchOnlineEnquiryManagement Then
                                     shown = CType(DmsPurchaseOrderTests.Member(f, "lblTeamName"), Control).Text
                                     f.Close()
                                 ElseIf n = 0 Then
                                     CType(DmsPurchaseOrderTests.Member(f, "tabMAC"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tabSales"), DevExpress.XtraTab.XtraTabPage)
                                     CType(DmsPurchaseOrderTests.Member(f, "tabSalesSettings"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tbPageCollector"), DevExpress.XtraTab.XtraTabPage)
                                 ElseIf Grid(f, "rptEnquiryManagement").DataRowCount = 0 Then
                                     Return False
                                 ElseIf shown Is Nothing Then
                                     ' Double-clicking row 0 opens the rule for editing. shown is
                                     ' then set, so the following pass closes the form.
                                     DmsPurchaseOrderTests.DoubleClickRow(Grid(f, "rptEnquiryManagement"), 0)
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            OpenFromMenu("Branch Setup")
        End Using
        ' Team 9 is second in the ids, so its name is the second one, Service, shown in brackets.
        Assert.Equal("(Service)", shown)
    End Sub

    <Fact>
    Public Sub AddsNoUpsellingEntryWhenTheOperationDialogIsCancelled()
        ' The global user's licence is saved before it is changed and is put back in Finally, so
        ' later tests see the old value.
        Dim saved = Extensions.Global.DmsUser.Licence, cancelled As String = Nothing, messages As New List(Of String)
        Extensions.Global.DmsUser.Licence = "MYAUTOCOMPANION.UPSELLING"
        Try
            ' The licence is set before logging in, so the login's user carries it.
            LogIn()
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.GET.JOBTYPES", "Service"}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                     ' Any form other than Branch Setup is the dialog opened from
                                     ' the workshop tab. Its type is recorded, and it is closed
                                     ' without an operation being chosen.
                                     If TypeOf f IsNot frmBranchSetup Then
                                         cancelled = f.GetType().Name
                                         f.Close()
                                     ElseIf n = 0 Then
                                         CType(DmsPurchaseOrderTests.Member(f, "tabMAC"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tabWorkshop"), DevExpress.XtraTab.XtraTabPage)
                                         ' DmsButton1 on the Workshop tab opens the operation
                                         ' dialog.
                                         Click(f, "DmsButton1")
                                     Else
                                         f.Close()
                                     End If
                                     Return True
                                 End Function, messages)
                OpenFromMenu("Branch Setup")
                ' Closing the dialog must not create an upselling entry.
                Assert.DoesNotContain(answers.Calls, Function(c) c.Key = "WIN.WORKS.CREATE.UPSELLING")
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
        End Try
        ' Shows that the form which was closed unanswered was frmAddOperation.
        Assert.Equal("frmAddOperation", cancelled)
    End Sub

    <Fact>
    Public Sub AddsTwoTransactionLinesToABilledCustomer()
        LogIn()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.DMS.CUSTOMER.LIST", DmsPurchaseOrderTests.Report("IdýCustomer", "D1ýNorth Motors")}, {"WIN.DMS.CUSTOMER.READ", "D1"},
                {"WIN.DMS.BILLING.TRANSACTION.SETUP.LOAD", "Listþ1þCodeýDescýLicýPýQ1ýP1ýQ2ýP2ýQ3ýP3ýX" & "þ10ý10ý10ý10ý10ý10ý10ý10ý10ý10ý10þT1ýSupportý0ý10ý1ý9ý5ý8ý10ý7ý"}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 Select Case f.GetType().Name & n
                                     Case "frmDmsBillingSystem0"
                                         If Grid(f, "rptCustomers").DataRowCount = 0 Then Return False
                                         DmsPurchaseOrderTests.DoubleClickRow(Grid(f, "rptCustomers"), 0)
                                     ' The same setup form's first two passes each press
                                     ' DmsButton2, opening a fresh add-on form. The third pass
                                     ' closes setup, which writes the customer.
                                     Case "frmJalriToSetup0", "frmJalriToSetup1" : Click(f, "DmsButton2")
                                     Case "frmJalriToSetup2" : Click(f, "btnClose")
                                     Case "frmJalriToTransactionAddOn0"
                                         If Grid(f, "DmsReport1").DataRowCount = 0 Then Return False
                                         ' RowSelected2 is private, so it is invoked by reflection
                                         ' with row 0, the single T1 line. Saving then adds that
                                         ' line.
                                         f.GetType().GetMethod("DmsReport1_RowSelected2", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {0})
                                         Click(f, "btnSave")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Billing")
            ' Both lines are kept: the second goes after the first in field 28, not over it.
            Assert.Equal("T1ýT1", answers.Calls.Single(Function(c) c.Key = "WIN.DMS.CUSTOMER.WRITE").Value.Split("þ"c)(27))
        End Using
    End Sub

    <Fact>
    Public Sub DeletesOnlyTheChosenAddOnOfABilledCustomer()
        LogIn()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.DMS.CUSTOMER.LIST", DmsPurchaseOrderTests.Report("IdýCustomer", "D1ýNorth Motors")}, {"WIN.DMS.CUSTOMER.READ", "D1þþþþþAýBýCþ100ý200ý300þ0ý0ý0"}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 Select Case f.GetType().Name & n
                                     Case "frmDmsBillingSystem0"
                                         If Grid(f, "rptCustomers").DataRowCount = 0 Then Return False
                                         DmsPurchaseOrderTests.DoubleClickRow(Grid(f, "rptCustomers"), 0)
                                     Case "frmJalriToSetup0"
                                         ' tblAddOns_RowClick is private and is invoked with row
                                         ' 2, B.
                                         f.GetType().GetMethod("tblAddOns_RowClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {2})
                                         ' The first delete removes B.
                                         Click(f, "btnDeleteAddOn")
                                     Case "frmJalriToSetup1"
                                         ' Delete pressed again without choosing another row.
                                         Click(f, "btnDeleteAddOn")
                                         Click(f, "btnClose")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Billing")
            ' Only B is gone. Field 6 of the written customer keeps A and C.
            Assert.Equal("AýC", answers.Calls.Single(Function(c) c.Key = "WIN.DMS.CUSTOMER.WRITE").Value.Split("þ"c)(5))
        End Using
    End Sub

    <Fact>
    Public Sub KeepsTheChargesOfAnOpenedTrainingLog()
        LogIn()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.DMS.CUSTOMER.LIST", DmsPurchaseOrderTests.Report("IdýCustomer", "D1ýNorth Motors")},
                {"WIN.DMS.TRAINING.LOG.PROGRESS", DmsPurchaseOrderTests.Report("LogýCustomer", "L5ýD1")}, {"WIN.DMS.TRAINING.LOG.READ", "L5þD1þþþþþþþþþCourseþ5000þ1"}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 Select Case f.GetType().Name & n
                                     Case "frmDmsBillingSystem0"
                                         If Grid(f, "rptCustomers").DataRowCount = 0 Then Return False
                                         ' Opens the list of active training logs from the billing
                                         ' window.
                                         Click(f, "btnActiveTrainingLogs")
                                     Case "frmDmsTrainingProgress0"
                                         If Grid(f, "DmsReport1").DataRowCount = 0 Then Return False
                                         ' Double-clicking log L5 opens it for editing.
                                         DmsPurchaseOrderTests.DoubleClickRow(Grid(f, "DmsReport1"), 0)
                                     Case "frmDmsTrainingLog0"
                                         ' The user leaves the customer box of the log unchanged, then saves.
                                         GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(DmsPurchaseOrderTests.Member(f, "DmsItemList1"), {EventArgs.Empty})
                                         Click(f, "btnSave")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Billing")
            ' Saving an opened log must write it and not create a new one.
            Assert.DoesNotContain(answers.Calls, Function(c) c.Key = "WIN.DMS.CREATE.TRAINING.LOG")
            ' Field 11 of the write carries "Course", the value read in field 11 of the log.
            Assert.Equal("Course", answers.Calls.Single(Function(c) c.Key = "WIN.DMS.WRITE.TRAINING.LOG").Value.Split("þ"c)(10))
        End Using
    End Sub

    <Fact>
    Public Sub RunsAReportWhoseOnlyBlankCriterionIsNumeric()
        LogIn()
        ' RG2 is stored with title, file SPENDERS and field 5 set to 1.
        Dim report = Stored("REPORTS", "RG2")
        report.data("r", 1) = "Big spenders"
        report.data("r", 3) = "SPENDERS"
        report.data("r", 5) = "1"
        report.WriteRecord("r")
        ' The TEXT record for the SPENDERS file names the program that lists the report's fields.
        Dim fields = Stored("TEXT", "REPORT.FILE.SPENDERS")
        fields.data("r", 1) = "WIN.REPGEN.SPENDERS.FIELDS"
        fields.WriteRecord("r")
        Dim shown As String = Nothing, messages As New List(Of String)
        ' The fields reply gives one field, Total, with the type letter N.
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.REPGEN.REPORT.LIST", "NameýTitleþ10ý10þRG2ýBig spenders"}, {"WIN.REPGEN.SPENDERS.FIELDS", "TotalþN"},
                {"WIN.REPGEN.REPORT.RUN", DmsPurchaseOrderTests.Report("CustomerýTotal", "SMITHý120")}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 Select Case f.GetType().Name & n
                                     Case "frmReportGenerator0"
                                         ' Double-clicking the list runs RG2 at once, with no
                                         ' create step.
                                         Dim list = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(DmsPurchaseOrderTests.Member(f, "tbReportList")).OfType(Of ListView).First()
                                         GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
                                     Case "frmReportGeneratorRunReport0"
                                         If Grid(f, "rptReport").DataRowCount = 0 Then Return False
                                         shown = Grid(f, "rptReport")(0, 0)
                                         Click(f, "btnClose")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("Report Generator")
        End Using
        ' The run completes and shows its first cell, so the blank numeric criterion does not stop
        ' it.
        Assert.Equal("SMITH", shown)
    End Sub

    <Fact>
    Public Sub KeepsPrivilege1910OfAStaffMemberOnSave()
        LogIn()
        ' Staff 8 is seeded with field 54 holding 10002 and 1910.
        Dim staff = Stored("STAFF", "8")
        staff.data("r", 1) = "BEN SMITH"
        staff.data("r", 9) = "secret"
        staff.data("r", 54) = "10002ý1910"
        staff.WriteRecord("r")
        Dim messages As New List(Of String)
        ' No replies are given. The form loads and saves straight from the stored record.
        Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 CType(DmsPurchaseOrderTests.Member(f, "txtStaffNo"), DmsTextBox).Text = "8"
                                 ' The first press loads staff 8. The second saves it unchanged.
                                 Click(f, "btnLoadSave")
                                 Click(f, "btnLoadSave")
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Staff Records")
        End Using
        ' Both values in field 54, 1910 included, survive the save.
        Assert.Equal("10002ý1910", Stored("STAFF", "8").data("r", 54))
    End Sub

    <Fact>
    Public Sub ResetShowsEachContactMethodOnce()
        LogIn()
        Dim rows = 0, messages As New List(Of String)
        ' The reply lists two contact methods, Email and SMS.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.UTILS.ACMCFG.INIT", "1þMAINý1ý2ý0ý1ý1ý1þ2þEmailýEMý1ý1ý1þSMSýSMý1ý2ý1"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 ' Reset is pressed before the rows are counted, so the count is
                                 ' of what Reset leaves.
                                 Click(f, "btnReset")
                                 rows = CType(DmsPurchaseOrderTests.Member(f, "tblContactMethods"), DmsTable).RowCount
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("ACM Configuration")
        End Using
        ' Two rows mean each method appears once after Reset.
        Assert.Equal(2, rows)
    End Sub

    <Fact>
    Public Sub KeepsTheOrderOverrideOfALibraryRecordWhenASecondaryTypeIsPicked()
        LogIn()
        Dim saved As String() = Nothing, messages As New List(Of String)
        Using answers = _server.Answering(Answer(New Dictionary(Of String, String) From {
                {"WIN.DMS.LIBRARY.REPORT", DmsPurchaseOrderTests.Report("IdýTitle", "L1ýGuide")}, {"WIN.GET.LOOKUP", "DocumentýVideo"},
                {"WIN.DMS.LIBRARY.LOAD", "L1þGuide" & New String("þ"c, 9) & "5"}})),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                 Select Case f.GetType().Name & n
                                     ' BarButtonItem1 opens the implementation window from
                                     ' billing.
                                     Case "frmDmsBillingSystem0" : Click(f, "BarButtonItem1")
                                     ' The implementation window's first pass opens the library.
                                     ' Its second pass looks for the library form among its
                                     ' children.
                                     Case "frmDmsImplementationSystem0" : Click(f, "btnLibrary")
                                     Case "frmDmsImplementationSystem1"
                                         Dim library = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of frmDmsImplementationLibrary).FirstOrDefault()
                                         ' Waits until the library form exists and its grid has
                                         ' rows.
                                         If library Is Nothing OrElse Grid(library, "rptLibrary").DataRowCount = 0 Then Return False
                                         ' RowSelected2 is private. Invoking it with row 0 opens
                                         ' record L1 for editing.
                                         library.GetType().GetMethod("rptLibrary_RowSelected2", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(library, {0})
                                     Case "frmDmsImplemenatationLibraryEdit0"
                                         Dim type = CType(DmsPurchaseOrderTests.Member(f, "DmsLookup1"), DmsLookup)
                                         ' Waits until field 11 holds the loaded 5 and the lookup
                                         ' has its list.
                                         If Dms(f).data("Data", 11) <> "5" OrElse Not type.IsLoaded Then Return False
                                         ' ItemIndex 1 is the second lookup entry, Video.
                                         CType(DmsPurchaseOrderTests.Member(type, "txtLookup"), DevExpress.XtraEditors.LookUpEdit).ItemIndex = 1
                                         ' The record the form saves: the order override stays beside the picked type.
                                         saved = {Dms(f).data("Data", 11), Dms(f).data("Data", 13)}
                                         f.Close()
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Billing")
        End Using
        ' Field 11 keeps its 5, and field 13 holds 2 for the second entry picked.
        Assert.Equal({"5", "2"}, saved)
    End Sub
End Class
