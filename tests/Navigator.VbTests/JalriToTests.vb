' Runs the JalriTo screens end to end. Each test opens a screen the way its main-menu row or a
' public class method opens it, and scripts the dialogs that appear through a driver whose steps
' act on the open form. It then checks the þ-separated request that reached a server program, or
' the record left in storage. The shared fixture records each called program with its data and
' returns the answers a test registers for the span of its Using block. Called and CallOf read
' those records, counting a WIN.REPORT.POPULATE call whose data starts with a program name and þ
' as a call of that program. The driver must exist before the screen opens, because a modal screen
' blocks the test thread until the driver's steps close it.
Imports System.Windows.Forms
Imports DorleVo
Imports JalriTo
Imports Xunit

' JalriTo (032): each screen opened as its main-menu row opens it (the row's class and
' method), or through Customer as the code opens it, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class JalriToTests
    ''' <summary>
    ''' Fixture shared by every test class in the collection. Its Answering calls scope the program
    ''' answers and the call log to one test.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for each test, so LogInStaff7 runs before every test. Assertions
    ''' below that expect "7" in a request field rely on that logged-in staff number.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it (a form row is shown modally here).</summary>
    Private Shared Sub OpenFromMenu(caption As String)
        ' The menu is built for a new User and disposed when the row has run. Disposal waits until
        ' a modal form row returns, because ShowDialog blocks until the driver closes the form.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' Searches the items of every group. First throws when no item has the caption, so a
            ' renamed row fails the test here rather than later.
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            ' The item's Tag carries the whole menu row as a named tuple. The cast fails if the
            ' row's shape changes.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("JalriTo.dll", row.DllFile)
            ' Passing True makes GetType throw when the class is not in the assembly that holds
            ' Customer, instead of returning Nothing and failing later at CreateInstance.
            Dim target = Activator.CreateInstance(GetType(Customer).Assembly.GetType(row.ClassName, True))
            ' A row with an empty method names a form class, which is shown as the click shows it.
            ' Any other row names a method to call on a new instance.
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
            Else
                ' A late-bound call, so any public parameterless method the row names can be run.
                ' A missing method throws.
                CallByName(target, row.Method, CallType.Method)
            End If
        End Using
    End Sub

    ''' <summary>Drives the dialogs (see DmsPurchaseOrderTests.Drive, which posts each step to the form's loop); a step returning False is taken again.</summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), Optional messages As List(Of String) = Nothing) As ModalDialogs
        ' Passes an empty list when the caller wants no messages, so the driver always has a list
        ' to collect into.
        Return DmsPurchaseOrderTests.Drive(stepOf, If(messages, New List(Of String)))
    End Function

    ''' <summary>A driver that waits for the program to be called, then closes every dialog.</summary>
    Private Shared Function CloseAfter(answers As DmsServerFixture.ProgramAnswers, prog As String, Optional act As Action(Of Form) = Nothing) As ModalDialogs
        ' Captured by the step lambda, one per CloseAfter call, so the extra action runs on the
        ' first step only.
        Dim acted As Boolean
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               If Not acted AndAlso act IsNot Nothing Then
                                                   acted = True
                                                   ' BeginInvoke queues the action on the form's own
                                                   ' thread after this step returns. Dialogs the action
                                                   ' opens then run on the form's loop instead of
                                                   ' blocking the driver step.
                                                   f.BeginInvoke(Sub() act(f))
                                                   Return True
                                               End If
                                               ' Returning False makes the driver take the step
                                               ' again, so this polls until the program shows in
                                               ' the call log.
                                               If Not Called(answers, prog) Then Return False
                                               ' Closing is also queued on the form's thread; every
                                               ' later form the driver sees is closed the same way
                                               ' once the program has been called.
                                               f.BeginInvoke(Sub() f.Close())
                                               Return True
                                           End Function, New List(Of String))
    End Function

    Private Shared Function Called(answers As DmsServerFixture.ProgramAnswers, prog As String) As Boolean
        ' A match is either a direct call of the program or a report-populate call whose data
        ' begins with the program name and a þ. The trailing þ stops one program name from
        ' matching a longer one that shares its start.
        Return answers.Calls.Any(Function(c) c.Key = prog OrElse (c.Key = "WIN.REPORT.POPULATE" AndAlso c.Value.StartsWith(prog & "þ")))
    End Function

    Private Shared Function CallOf(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        ' The first matching call is taken in log order, so a test that calls a program twice
        ' reads the earlier request.
        Dim found = answers.Calls.First(Function(c) c.Key = prog OrElse (c.Key = "WIN.REPORT.POPULATE" AndAlso c.Value.StartsWith(prog & "þ")))
        ' For a report-populate call the program name and its þ are cut off. For example, the data
        ' "POPULATE.CUSTOMER.TABLEþSMITHþ…" has a 23-character prefix, so Substring(24) leaves
        ' "SMITHþ…".
        Return If(found.Key = prog, found.Value, found.Value.Substring(prog.Length + 1))
    End Function

    Private Shared Function Child(Of T As Control)(f As Control, name As String) As T
        Return DmsPurchaseOrderTests.Child(Of T)(f, name)
    End Function

    Private Shared Sub Press(f As Control, name As String)
        ' PerformClick is called late-bound, so the same helper works for any control type that
        ' has the method. A control without it throws.
        CallByName(Child(Of Control)(f, name), "PerformClick", CallType.Method)
    End Sub

    ''' <summary>A click on the report's first row, as the grid raises it.</summary>
    Private Shared Sub ClickRow(f As Control, name As String)
        ' The DataGridView sits somewhere inside the DmsReport's children, so all descendants are
        ' walked and the first grid is taken.
        Dim grid = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(Child(Of DmsReport)(f, name)).OfType(Of DataGridView).First()
        ' OnCellMouseClick is protected, so reflection raises it with column 0, row 0 and a left
        ' single click. The report's handlers see the same event a user's click raises.
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
    End Sub

    Private Shared Function Stored(file As String, id As String) As String
        ' A fresh data object per call. ReadRecord loads the stored record, and the whole
        ' þ-separated string is returned for the caller to split.
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms.record("r").StringVal
    End Function

    ''' <summary>The customer search's driver step: search, then choose the first customer listed.</summary>
    Private Shared Function ChooseCustomer(f As Form, n As Integer) As Boolean
        ' Step 0 starts the search. Later steps wait for the search to fill the list.
        If n = 0 Then
            Press(f, "btnSearch")
        Else
            Dim list = Child(Of DmsReport)(f, "grdSearchList")
            ' The list is filled asynchronously, so an empty list retakes the step until the
            ' server's report rows arrive.
            If list.DataRowCount = 0 Then Return False
            DmsPurchaseOrderTests.DoubleClickRow(list, 0)
        End If
        ' The double-click on the first row is what chooses the customer and closes the search, as
        ' a user's choice does.
        Return True
    End Function

    <Fact>
    Public Sub SearchesCustomersBySurname()
        ' An empty answer map leaves every program with the fixture's default answer. Here only
        ' the request sent matters.
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAfter(answers, "POPULATE.CUSTOMER.TABLE", Sub(f)
                                                                         ' Field 1 of the form's Xref record is the surname
                                                                         ' box. Writing it through dms sets it the way the
                                                                         ' form reads it when Search runs.
                                                                         CType(f, TalvoTia.frmDmsBase).dms.data("Xref", 1) = "SMITH"
                                                                         Press(f, "btnSearch")
                                                                     End Sub)
            OpenFromMenu("Customers")
            ' CallOf removes the report prefix, so the populate request's first field is the
            ' surname typed on the form.
            Assert.StartsWith("SMITHþ", CallOf(answers, "POPULATE.CUSTOMER.TABLE"))
        End Using
    End Sub

    <Fact>
    Public Sub AddsAVehicleToTheCustomer()
        Dim shown As New List(Of String)
        ' The vehicle program answers "1þAB12CDE". The customer report-populate answers one row,
        ' an Id column and a Name column, so the search has a customer to pick.
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.CUSTOMER.ADD.REPLACE.VEHICLE", "1þAB12CDE", If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing))),
              driver = Drive(Function(f, n)
                                 ' Records each form type with the step number, so the final
                                 ' assertion can check that the vehicle form appeared at some
                                 ' step.
                                 shown.Add(f.GetType().Name & n)
                                 ' Any form other than the search, including the vehicle form that
                                 ' the add opens, is closed at once.
                                 If f.GetType().Name <> "frmCustomerSearch" Then
                                     f.Close()
                                 ElseIf n = 0 Then
                                     Press(f, "btnSearch")
                                 ElseIf n = 1 Then
                                     If Child(Of DmsReport)(f, "grdSearchList").DataRowCount = 0 Then Return False
                                     ' A single click selects the first customer without choosing
                                     ' it, so the search stays open for the Add New Vehicle
                                     ' button.
                                     ClickRow(f, "grdSearchList")
                                     Press(f, "BtnAddNewVehicle")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Customers")
            ' The add request carries the selected customer, then "2", then the logged-in staff
            ' number 7.
            Assert.Equal("C100þ2þ7", CallOf(answers, "WIN.CUSTOMER.ADD.REPLACE.VEHICLE"))
        End Using
        Assert.Contains(shown, Function(s) s.StartsWith("frmCustomerVehicle"))
    End Sub

    ' Closing the customer chosen from the Customers row tells eGM of it and the branch.
    <Fact>
    Public Sub ClosingTheCustomerSendsItToEgm()
        ' The only answer given is the customer report row, so the search can list and choose
        ' C100.
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing)),
              driver = Drive(Function(f, n)
                                 ' The search chooses the customer only until the new-customer
                                 ' program has been called. After that the search, like every
                                 ' other form, is closed.
                                 If f.GetType().Name = "frmCustomerSearch" AndAlso Not Called(answers, "WIN.GARSATRO.NEW.CUSTOMER") Then Return ChooseCustomer(f, n)
                                 f.Close()
                                 Return True
                             End Function)
            OpenFromMenu("Customers")
            ' The request carries the chosen customer and a second field of "1".
            Assert.Equal("C100þ1", CallOf(answers, "WIN.GARSATRO.NEW.CUSTOMER"))
        End Using
    End Sub

    ' The customer's Vehicle page shows the customer's stored vehicle, and closing keeps it.
    <Fact>
    Public Sub TheVehiclePageShowsTheStoredVehicleAndKeepsIt()
        ' Stores a vehicle record for C100 before the screen opens, so the Vehicle page reads it
        ' from storage. The record's third þ-field holds the registration.
        TestItems.Put("CUSTOMERS.VEHICLES", "C100", "MITSUBISHIýOUTLANDERþYK19ABC")
        Dim shown As String = Nothing
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing)),
              driver = Drive(Function(f, n)
                                 ' Once the page has been read, shown is set and the search is
                                 ' closed instead of searched again.
                                 If f.GetType().Name = "frmCustomerSearch" AndAlso shown Is Nothing Then Return ChooseCustomer(f, n)
                                 If f.GetType().Name = "frmCustomerMain" AndAlso n = 0 Then
                                     ' btnVehicle is a ribbon bar item rather than a control, so
                                     ' it is found as a form member and clicked through the
                                     ' BarItem API.
                                     CType(DmsPurchaseOrderTests.Member(f, "btnVehicle"), DevExpress.XtraBars.BarItem).PerformClick()
                                     Return True
                                 End If
                                 If f.GetType().Name = "frmCustomerMain" Then
                                     Dim page = CType(DmsPurchaseOrderTests.Member(f, "frm3"), TalvoTia.frmDmsBase)
                                     ' The page loads when activated, so the step is retaken until
                                     ' it is. Reading txtReg earlier would give an empty box.
                                     If Not page.isActivated Then Return False
                                     shown = Child(Of DmsTextBox)(page, "txtReg").Text
                                 End If
                                 f.Close()
                                 Return True
                             End Function)
            OpenFromMenu("Customers")
        End Using
        Assert.Equal("YK19ABC", shown)
        ' The stored record must still begin with the full record put above. Closing the customer
        ' must not have rewritten it without the vehicle.
        Assert.StartsWith("MITSUBISHIýOUTLANDERþYK19ABC", Stored("CUSTOMERS.VEHICLES", "C100"))
    End Sub

    <Fact>
    Public Sub OpensAnEnquiryFromTheBranchLog()
        ' The enquiry read answers with a record whose first field is C100 and fifth is 7. The
        ' log's report answers one row, enquiry 42.
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.READ.ENQUIRY.RECORD", "C100þþþþ7", If(data.StartsWith("WIN.CUSTOMER.ENQUIRY.LOGþ"), DmsPurchaseOrderTests.Report("EnquiryýCustomer", "42ýSMITH"), Nothing))),
              driver = Drive(Function(f, n)
                                 ' Every form except the enquiry log is closed as it appears. This
                                 ' includes the enquiry screen, which is not modal and is closed
                                 ' in Finally.
                                 If TypeOf f IsNot frmEnquiryLog Then
                                     f.Close()
                                 ElseIf n = 0 Then
                                     Dim log = Child(Of DmsReport)(f, "rptEnquiryLog")
                                     If log.DataRowCount = 0 Then Return False
                                     DmsPurchaseOrderTests.DoubleClickRow(log, 0)
                                 ElseIf Called(answers, "WIN.WRITE.ENQUIRY.RECORD") Then
                                     f.Close()
                                 Else
                                     ' The log's later steps wait here for the write.
                                     Return False
                                 End If
                                 Return True
                             End Function)
            Try
                OpenFromMenu("Branch Enquiry Log")
                Assert.Equal("42", CallOf(answers, "WIN.READ.ENQUIRY.RECORD"))
                ' Field 117 of the write holds the name of the user who opened the enquiry.
                Dim held = CallOf(answers, "WIN.WRITE.ENQUIRY.RECORD").Split("þ"c) ' the enquiry, marked as open by its user
                Assert.Equal({"42", "C100", "ANNA SMITH"}, {held(0), held(1), held(116)})
            Finally
                ' The enquiry screen stays open outside the driver, so any left open are closed.
                ' Later tests then find no stray iEnquiry form.
                For Each f In Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).ToList()
                    f.Close()
                Next
            End Try
        End Using
    End Sub

    ' The New Enquiry row's enquiry goes out with the customer chosen in the search.
    <Fact>
    Public Sub TheNewEnquiryRowKeepsTheChosenCustomer()
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing)),
              driver = Drive(Function(f, n)
                                 ' Every step on the search goes to ChooseCustomer. Any other
                                 ' dialog is closed.
                                 If f.GetType().Name = "frmCustomerSearch" Then Return ChooseCustomer(f, n)
                                 f.Close()
                                 Return True
                             End Function)
            Try
                OpenFromMenu("New Enquiry")
                ' The history call is made from the enquiry screen's Load. Waiting for it means
                ' the form exists and its customer fields are set before the button is clicked.
                ModalDialogs.WaitFor(Function() Called(answers, "WIN.CUSTOMER.ENQUIRY.HISTORY")) ' the enquiry screen's Load has run
                ' Single also asserts that exactly one enquiry screen is open.
                Dim enquiry = Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).Single()
                CType(DmsPurchaseOrderTests.Member(enquiry, "btnSendEmail"), DevExpress.XtraBars.BarItem).PerformClick() ' writes the enquiry first
                ' Field 2 of the enquiry write holds the customer chosen in the search.
                Assert.Equal("C100", CallOf(answers, "WIN.WRITE.ENQUIRY.RECORD").Split("þ"c)(1))
            Finally
                For Each f In Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).ToList()
                    f.Close()
                Next
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ReadsTheAppraisalHeader()
        ' CloseAfter waits for the header read, then closes the appraisal screen.
        Using answers = _server.Answering(New Dictionary(Of String, String)), driver = CloseAfter(answers, "WIN.APPRAISALS.HEADER")
            OpenFromMenu("New Appraisal")
            Assert.True(Called(answers, "WIN.APPRAISALS.HEADER"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordsAContactWithTheCustomer()
        ' The contact program answers "1", so the save is taken as done.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}}),
              driver = Drive(Function(f, n)
                                 ' The contact page is a child inside the form, found by type name
                                 ' among all descendants.
                                 Dim page = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of TalvoTia.frmDmsBase).FirstOrDefault(Function(p) p.GetType().Name = "frmCustomerContact")
                                 ' At step 0 the driver waits for the page to exist. On later
                                 ' steps it waits for the contact call before closing, so the save
                                 ' is made only once, at step 0.
                                 If page Is Nothing OrElse n > 0 Then
                                     If n = 0 OrElse Not Called(answers, "WIN.CUSTOMER.CONTACT") Then Return False
                                     f.Close()
                                 Else
                                     ' Fields 1 and 3 of the Contact record are written through
                                     ' dms, the same fields the page sends when saved.
                                     page.dms.data("Contact", 1) = "Rang"
                                     page.dms.data("Contact", 3) = "21000"
                                     Press(page, "btnSave")
                                 End If
                                 Return True
                             End Function)
            ' The contact screen is opened by the Customer method rather than from the menu.
            Call New Customer().CreateContact("C100")
            Dim contact = CallOf(answers, "WIN.CUSTOMER.CONTACT").Split("þ"c)
            ' The 1-based dms fields 1 and 3 come out at split indexes 0 and 2. The staff number 7
            ' appears at indexes 4 and 9.
            Assert.Equal({"Rang", "21000", "7", "7"}, {contact(0), contact(2), contact(4), contact(9)})
        End Using
    End Sub

    <Fact>
    Public Sub RecordsACompletedReminderCall()
        ' The value is ý-separated: V1 at value 1, SERVICE at 2, C100 at 11 after nine more
        ' separators, and the phone number at 21 after ten more.
        Dim item = "V1ýSERVICE" & New String("ý"c, 9) & "C100" & New String("ý"c, 10) & "01234 567890" ' a service reminder to call C100 on V1
        ' Base params start with list type T. The items answer puts the reminder in field 5, and
        ' the update answers "1".
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.MIMETO.GET.BASE.PARAMS", "Tþ1þ0þTelephone", If(prog = "WIN.GET.MIMETO.ITEMS", "þþþ1þ" & item, If(prog = "WIN.MIMETO.UPDATE", "1", Nothing)))),
              driver = Drive(Function(f, n)
                                 ' The call form is filled in and closed at its first step. Its
                                 ' close is where the completed call is sent.
                                 If TypeOf f Is frmDmsTelephoneCalls Then
                                     Child(Of DmsCheckBox)(f, "cmdChkComplete").Checked = True
                                     Child(Of DmsTextBox)(f, "dmsTxtCallNotes").Text = "Booked in"
                                     f.Close()
                                 ElseIf n = 0 Then
                                     Dim list = Child(Of DmsTable)(f, "dmsTblData")
                                     ' The table is filled asynchronously, so the step is retaken
                                     ' until it has rows.
                                     If list.RowCount = 0 Then Return False
                                     ' Rows are 1-based, so this ticks the only reminder before
                                     ' Process opens the call form.
                                     list.RowChecked(1) = True
                                     Press(f, "dmsBtnProcess")
                                 ElseIf Called(answers, "WIN.MIMETO.UPDATE") Then
                                     f.Close()
                                 Else
                                     Return False
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Management")
            ' Field 2 of the items request is the list type taken from the base params' first
            ' field.
            Assert.Equal("T", CallOf(answers, "WIN.GET.MIMETO.ITEMS").Split("þ"c)(1)) ' the telephone list asked for
            Dim update = CallOf(answers, "WIN.MIMETO.UPDATE").Split("ý"c)
            ' The update is ý-separated. The phone number is sent with its space removed, and the
            ' list type, notes, vehicle and a status of 5 follow at the indexes checked.
            Assert.Equal({"C100", "01234567890", "T", "Booked in", "V1", "5"}, {update(0), update(1), update(3), update(5), update(10), update(11)}) ' 5: call complete
        End Using
    End Sub

    <Fact>
    Public Sub SavesTheAftersalesContactSettingsOfABranch()
        Dim messages As New List(Of String)
        ' The branch list answers one branch, 21.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.NEWACM.BRANCHES.ALL", "21þMAIN"}}),
              driver = Drive(Function(f, n)
                                 ' Each step looks up the branch list again because the form is
                                 ' the same throughout.
                                 Dim branches = Child(Of ListView)(f, "lvwBranches")
                                 Select Case n
                                     Case 0
                                         If branches.Items.Count = 0 Then Return False
                                         branches.Items(0).Selected = True
                                         ' OnDoubleClick is protected, so reflection raises
                                         ' DoubleClick on the selected branch to open its
                                         ' settings.
                                         GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(branches, {EventArgs.Empty})
                                     Case 1
                                         Child(Of CheckBox)(f, "chkReadReceipt").Checked = True
                                         Press(f, "btnSave")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("Aftersales Contact Configuration")
            Assert.True(Called(answers, "WIN.NEWACM.GET.SMS.PARAMS"))
            Dim saved = CallOf(answers, "WIN.NEWACM.WRITE.PARAMS").Split("þ"c)
            ' The write carries "1" at indexes 0 and 9 and the branch number 21 at index 13.
            Assert.Equal({"1", "1", "21"}, {saved(0), saved(9), saved(13)})
        End Using
        ' The messages list gathers any message boxes the driver met. An empty list means the save
        ' raised none.
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub ListsTheMarketingCampaigns()
        ' The screen is closed once the campaign lists have been read.
        Using answers = _server.Answering(New Dictionary(Of String, String)), driver = CloseAfter(answers, "WIN.MAILSHOT.LISTS")
            OpenFromMenu("Marketing Campaigns")
            Assert.True(Called(answers, "WIN.MAILSHOT.LISTS"))
        End Using
    End Sub

    <Fact>
    Public Sub ReportsTheAftersalesContactResults()
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAfter(answers, "WIN.MIMETO.REPORTS.SUMMARY", Sub(f) Press(f, "DmsButton1"))
            OpenFromMenu("Aftersales Contact Reports")
            Assert.True(Called(answers, "WIN.MIMETO.REPORTS.SUMMARY"))
        End Using
    End Sub

    <Fact>
    Public Sub ReportsFollowUpsAndProcessedItemsFromTheContactScreen()
        ' Only the base params are answered, list type T, for the management screen to load.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.MIMETO.GET.BASE.PARAMS", "Tþ1þ0þTelephone"}}),
              driver = Drive(Function(f, n)
                                 ' Works out which report program the current form's report button
                                 ' calls, used further down to wait for it.
                                 Dim prog = If(f.Name = "frmFollowUpOverview", "WIN.CUSTOMER.FOLLOW.UP.REPORT", "WIN.MIMETO.PROCESS.REPORT")
                                 If f.Name = "frmAftersalesContactMangagement" Then
                                     ' The report buttons are on the second tab, so it is selected
                                     ' before each press.
                                     Child(Of DevExpress.XtraTab.XtraTabControl)(f, "tabCtlMain").SelectedTabPage = Child(Of DevExpress.XtraTab.XtraTabPage)(f, "TabPage2") ' Reports
                                     ' Step 0 opens the follow-up overview and step 1 the process
                                     ' report. Each press runs its form modally until the driver
                                     ' closes it, and step 2 closes the screen.
                                     If n < 2 Then Press(f, {"DmsButton6", "DmsButton7"}(n)) Else f.Close() ' Follow Up Overview, then Process Report
                                 ElseIf n = 0 Then
                                     ' All Branches is ticked only on the process report, so its
                                     ' request should carry ALL.
                                     If f.Name = "frmMimetoProcessReport" Then Child(Of CheckBox)(f, "chkAllBranches").Checked = True
                                     Press(f, If(f.Name = "frmFollowUpOverview", "btnReport", "dmsBtnReport"))
                                 ElseIf Called(answers, prog) Then
                                     f.Close()
                                 Else
                                     Return False
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Management")
            Assert.True(Called(answers, "WIN.CUSTOMER.FOLLOW.UP.REPORT"))
            ' Field 2 of the process report request is the branch choice, ALL when every branch is
            ' ticked.
            Assert.Equal("ALL", CallOf(answers, "WIN.MIMETO.PROCESS.REPORT").Split("þ"c)(1))
        End Using
    End Sub

    <Fact>
    Public Sub QueuesACustomerDataCleanse()
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 Select Case n
                                     ' Step 0 opens the cleansing view from the ribbon.
                                     Case 0 : CType(DmsPurchaseOrderTests.Member(f, "btnDataCleansing"), DevExpress.XtraBars.BarItem).PerformClick()
                                     Case 1
                                         ' The view's New button appears once the view has loaded,
                                         ' so the step is retaken until it exists.
                                         If Not TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).Any(Function(c) c.Name = "btnNewCleanse") Then Return False
                                         Press(f, "btnNewCleanse")
                                     Case Else
                                         If Not Called(answers, "WIN.CUSTOMER.DATA.CLEANSE.CREATE") Then Return False
                                         f.Close()
                                 End Select
                                 Return True
                             End Function)
            OpenFromMenu("New Customer List")
            ' The cleanse request starts with the logged-in staff number.
            Assert.StartsWith("7", CallOf(answers, "WIN.CUSTOMER.DATA.CLEANSE.CREATE"))
        End Using
    End Sub

    <Fact>
    Public Sub PopsTheCallersCustomer()
        ' Only a visible incoming-call form counts, so a closed or hidden one left from earlier is
        ' ignored.
        Dim popUp As Func(Of FrmIncomingCall) = Function() Application.OpenForms.OfType(Of FrmIncomingCall).FirstOrDefault(Function(f) f.Visible)
        ' The customer lookup answers one row whose ý-values, from the third field on, give the
        ' customer id and the parts of the name.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"POPULATE.CUSTOMER.TABLE", "þþC100ýMRýJOHNýSMITH"}})
            Dim customer As New Customer
            ' IncomingCall shows the popup without blocking, so the test waits for it to become
            ' visible.
            customer.IncomingCall("01234567890")
            ModalDialogs.WaitFor(Function() popUp() IsNot Nothing)
            Dim f = popUp()
            Try
                Assert.Contains("01234567890", CallOf(answers, "POPULATE.CUSTOMER.TABLE"))
                ' The popup's title is built from the name values of the matched customer.
                Assert.StartsWith("Incoming Call - MR JOHN SMITH", f.Text)
            Finally
                ' The form is closed on its own thread. The wait then keeps the popup from leaking
                ' into later tests.
                f?.BeginInvoke(Sub() f.Close())
                ModalDialogs.WaitFor(Function() popUp() Is Nothing)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SavesTheGdprOptions()
        ' The current culture is saved so it can be restored after the test changes it.
        Dim dms As New clsDmsData, culture = Threading.Thread.CurrentThread.CurrentCulture
        ' A settings record with field 1 set to "1" is inserted before the screen opens, so the
        ' screen loads existing settings.
        dms.createrecord("g", "PARAMETERS", "GDPR.SETTINGS", clsDmsData.ReadAction.Insert)
        dms.data("g", 1) = "1"
        dms.WriteRecord("g")
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB") ' the date stamp is written as the dealer's users write dates
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = CloseAfter(answers, "WIN.FOLLOWUP.LIST", Sub(f) Child(Of CheckBox)(f, "iNclCus").Checked = True)
                OpenFromMenu("CRM Setup")
                ' Changing the option makes the screen call the GDPR calculation.
                Assert.True(Called(answers, "WIN.GDPR.CALCULATE"))
            End Using
        Finally
            ' Restored in Finally so later tests run in their own culture even when this one
            ' fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim saved = Stored("PARAMETERS", "GDPR.SETTINGS").Split("þ"c)
        ' The saved record holds "1" and "0" in fields 8 and 9. Field 12 begins with staff number
        ' 7 and a ý, before the date stamp written in the culture set above.
        Assert.Equal({"1", "0"}, {saved(7), saved(8)})
        Assert.StartsWith("7ý", saved(11))
    End Sub

    <Fact>
    Public Sub TellsWhenTheCompletedTaskStaysOnTheList()
        Dim messages As New List(Of String)
        ' The contact is accepted with "1", but the removal answers "0", so the task stays and a
        ' message is expected.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}, {"WIN.REMOVE.CUSTOMER.CONTACT", "0"}}),
              driver = Drive(Function(f, n)
                                 Dim page = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of TalvoTia.frmDmsBase).FirstOrDefault(Function(p) p.GetType().Name = "frmCustomerContact")
                                 If page Is Nothing OrElse n > 0 Then
                                     If n = 0 OrElse Not Called(answers, "WIN.CUSTOMER.CONTACT") Then Return False
                                     f.Close()
                                 Else
                                     page.dms.data("Contact", 1) = "Rang"
                                     page.dms.data("Contact", 3) = "21000"
                                     Press(page, "btnSave")
                                 End If
                                 Return True
                             End Function, messages)
            ' The task number and staff given to CreateContact make the contact also remove that
            ' task.
            Call New Customer().CreateContact("C100", 12, "7") ' the contact that completes task 12, as the sales 360 reminders make it
            ' The removal request carries the customer, task 12 and staff 7 as its first three
            ' fields.
            Assert.StartsWith("C100þ12þ7", CallOf(answers, "WIN.REMOVE.CUSTOMER.CONTACT"))
        End Using
        Assert.Contains(messages, Function(m) m.StartsWith("Unable to remove contact")) ' the server answered 0: the task was not removed
    End Sub

    <Fact>
    Public Sub FindsTheLetterTemplateInAFolderStoredWithoutABackslash()
        Dim dms As New clsDmsData
        ' DOCMAIL.PARAMS field 5 is the letters folder, stored here with no trailing backslash.
        dms.createrecord("p", "PARAMETERS", "DOCMAIL.PARAMS", clsDmsData.ReadAction.Insert)
        dms.data("p", 5) = "D:\dms\docmail" ' the letters folder, as a user may type it
        dms.WriteRecord("p")
        ' A letters category record pairs the SERVICE type with its file name in fields 1 and 2.
        dms.createrecord("c", "STANDARD.LETTERS", "DOCMAIL.LETTERS.CATEGORIES.1", clsDmsData.ReadAction.Insert)
        dms.data("c", 1) = "SERVICE"
        dms.data("c", 2) = "Service.doc"
        dms.WriteRecord("c")
        ' The template file must exist for StandardTemplateExists to return its path.
        dms.WriteFile("D:\dms\docmail\Service.doc", New Byte() {1, 2, 3})
        ' The returned path is the folder, one backslash and the file name, so a folder saved
        ' without a trailing separator still finds the file.
        Assert.Equal("D:\dms\docmail\Service.doc", New DocMailMimetoSettings(1).StandardTemplateExists("SERVICE", 1)) ' as FrmContactMethods asks before sending service letters
    End Sub

    ' A call from the customer screen goes out from the extension set up for this user, which
    ' need not be the first row of the phone setup.
    <Fact>
    Public Sub CallsTheCustomerFromTheUsersExtension()
        ' A free port keeps this listener from clashing with any other one the run opens.
        Dim port = DmsServerFixture.FreePort()
        ' The phone setup's þ-fields each hold one ý-value per row. The URL template field carries
        ' placeholders for the extension, the from number and the to number.
        TestItems.Put("PARAMETERS", "CTI.SETUP", "101ý102þOTHERPCýOTHERPCþ99ý7þ201ý202þKEYþhttp://127.0.0.1:" & port & "/call?ext={{extension}}&from={{fromNumber}}&to={{toNumber}}þGET")
        Using listener As New System.Net.HttpListener
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            listener.Start()
            ' The first request is answered and its query string kept, so the assertion can check
            ' what the call asked for.
            Dim asked = listener.GetContextAsync().ContinueWith(Function(t)
                                                                     t.Result.Response.Close()
                                                                     Return t.Result.Request.Url.Query
                                                                 End Function)
            ' MakePhoneCall sends the request to the listener; it does not ring any real phone.
            Call New JalriTo.NavigatorPhone().MakePhoneCall("01234 567890")
            ' Waits up to ten seconds, so a call that is never made fails the test rather than
            ' hanging it.
            Assert.True(asked.Wait(10000))
            ' The second row is used because its third field holds staff 7, giving extension 102
            ' and from number 202. The number is sent without its space and with its leading 0
            ' replaced by 44.
            Assert.Equal("?ext=102&from=202&to=441234567890", asked.Result)
        End Using
    End Sub

    ' A reminder's plain-text email gives the customer's web portal link as the address itself,
    ' not as HTML markup.
    <Fact>
    Public Sub ThePlainTextReminderEmailGivesThePortalLinkAsText()
        ' The template's eighth field is its body, with a placeholder for the portal field. The
        ' portal-link program answers the customer and the link.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                  {"WIN.JANGOMAIL.GET.TEMPLATE", "ServiceþþþþþþþView your vehicle at &&WebPortal&&"},
                  {"WIN.CUSTOMER.WEB.PORTAL.LINK", "C100þhttps://portal.example/C100"}})
            ' The list is built from base params for list type T, with a user attached so the
            ' template can be fetched.
            Dim list As New ActionList("Tþ1þ0þTelephone") With {.DmsUser = New DmsObjects.User()}
            Dim item As New MimetoDataItem("V1ýSERVICE" & New String("ý"c, 9) & "C100", "1")
            ' InsertFieldsPlainText must replace the placeholder with the link itself.
            Assert.Contains("View your vehicle at https://portal.example/C100", list.GetJangoMailHtmlTemplate(1).InsertFieldsPlainText(item))
        End Using
    End Sub

    ' A close the server refuses leaves the enquiry open: the dialog shows the reason and does not
    ' answer OK, so the enquiry screen does not take the enquiry as closed.
    <Fact>
    Public Sub AnEnquiryCloseTheServerRefusesIsNotTakenAsDone()
        Dim messages As New List(Of String), result As DialogResult
        ' The close answers "0" and a reason, which the dialog is expected to show as a message.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.ENQUIRY.CLOSE", "0þEnquiry has an open order"}}),
              driver = Drive(Function(f, n)
                                 If n = 0 Then
                                     ' Step 0 presses Close. Every later step closes the form, so
                                     ' the dialog ends without an OK result.
                                     Press(f, "btnClose")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            Using f As New frmCloseEnquiry("42", "C100")
                ' The result is kept for the assertion after the dialogs have been driven.
                result = f.ShowDialog()
            End Using
            Assert.True(Called(answers, "WIN.CUSTOMER.ENQUIRY.CLOSE"))
        End Using
        ' The reason given by the server must reach the user as a message.
        Assert.Contains(messages, Function(m) m.Contains("Enquiry has an open order"))
        ' A refused close must not come back as OK, which the enquiry screen would take as done.
        Assert.NotEqual(DialogResult.OK, result)
    End Sub

    ' The sales group chosen while editing a listed campaign link goes to that link; the next
    ' link keeps its own group.
    <Fact>
    Public Sub TheGroupChosenForAnEditedLinkGoesToThatLink()
        ' Field 4 holds the links, ý-separated, each ü-split into address, a number and a label.
        ' Field 5 holds one group per link, G1 and G2.
        Dim data As New PrideRel.DynamicArray With {.StringVal = "þþþhttp://a.exampleü5üCall AýHTTP://b.exampleü3üCall BþG1ýG2"}
        Dim groups As String() = Nothing
        ' The group chooser's report answers one group row whose Id is G9.
        Using answers = _server.Answering(Function(prog, d) If(d.StartsWith("WIN.SALES.CHOOSE.GROUPþ"), DmsPurchaseOrderTests.Report("IdýCodeýName", "G9ýT9ýTEAM NINE"), Nothing)),
              driver = Drive(Function(f, n)
                                 Dim list = Child(Of DmsReport)(f, "rptGroups")
                                 If list.DataRowCount = 0 Then Return False
                                 ' Double-clicking the only group chooses it. Save then closes the
                                 ' link form.
                                 DmsPurchaseOrderTests.DoubleClickRow(list, 0)
                                 Press(f, "DmsButton2") ' Save
                                 Return True
                             End Function)
            Using f As New frmCreateLink("http://a.example", "Call A", data) ' as a right click on the link in the email editor opens it
                f.ShowDialog()
                ' CloseF of "C" shows that the form was closed through Save.
                Assert.Equal("C", f.CloseF)
                ' Extract reads field 5, values 1 and 2, as the groups of the first and second
                ' links.
                groups = {f.Data.Extract(5, 1, 1), f.Data.Extract(5, 2, 1)}
            End Using
        End Using
        ' The edited first link now has G9, and the second keeps G2.
        Assert.Equal({"G9", "G2"}, groups)
    End Sub

    ' Leaving the model box of the customer's wanted vehicle without changing the model keeps
    ' the rest of the requirement.
    <Fact>
    Public Sub TheWantedVehicleKeepsItsDetailsWhenTheModelIsLeftUnchanged()
        ' Stores a wanted-vehicle record with four ý-values for C100 before the customer opens.
        TestItems.Put("VEHICLES.WANTED", "C100", "FORDýFOCUSýZETECýBLUE")
        Dim left As Boolean
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing)),
              driver = Drive(Function(f, n)
                                 ' After the model box has been left, the search is closed instead
                                 ' of choosing the customer again.
                                 If f.GetType().Name = "frmCustomerSearch" AndAlso Not left Then Return ChooseCustomer(f, n)
                                 If f.GetType().Name = "frmCustomerMain" AndAlso n = 0 Then
                                     ' The wanted-vehicle page is opened from the ribbon at the
                                     ' customer screen's first step.
                                     CType(DmsPurchaseOrderTests.Member(f, "btnVehicleRequired"), DevExpress.XtraBars.BarItem).PerformClick()
                                     Return True
                                 End If
                                 If f.GetType().Name = "frmCustomerMain" Then
                                     Dim page = CType(DmsPurchaseOrderTests.Member(f, "frm6"), TalvoTia.frmDmsBase)
                                     ' Waits until the page has loaded the stored record, so
                                     ' Validated runs against its values.
                                     If Not page.isActivated Then Return False
                                     ' OnValidated is protected. Raising it on the Model box acts
                                     ' as leaving the box with its model unchanged.
                                     GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Child(Of Control)(page, "Model"), {EventArgs.Empty})
                                     left = True
                                 End If
                                 f.Close()
                                 Return True
                             End Function)
            OpenFromMenu("Customers")
        End Using
        Assert.True(left)
        ' The stored record must still begin with all four values.
        Assert.StartsWith("FORDýFOCUSýZETECýBLUE", Stored("VEHICLES.WANTED", "C100"))
    End Sub

    ' A vehicle added to the customer found in the search and saved goes on with that customer,
    ' not with the new registration.
    <Fact>
    Public Sub SavingTheAddedVehicleGoesOnWithTheCustomer()
        Dim chosen As String = Nothing
        ' The vehicle program answers "1þAB12CDE", and the customer report answers a row for C100.
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.CUSTOMER.ADD.REPLACE.VEHICLE", "1þAB12CDE", If(data.StartsWith("POPULATE.CUSTOMER.TABLEþ"), DmsPurchaseOrderTests.Report("IdýName", "C100ýSMITH"), Nothing))),
              driver = Drive(Function(f, n)
                                 ' The vehicle select form opened by the save exposes the customer
                                 ' it was given. The form is read, then closed.
                                 If TypeOf f Is frmCustomerMultiVehicleSelect Then
                                     chosen = CType(f, frmCustomerMultiVehicleSelect).CustomerID
                                     f.Close()
                                 ElseIf f.GetType().Name = "frmCustomerVehicle" Then
                                     ' The vehicle form saves at every step it is shown. After the
                                     ' first save, the select form takes over.
                                     Press(f, "BtnSaveStandalone")
                                 ElseIf f.GetType().Name <> "frmCustomerSearch" Then
                                     f.Close()
                                 ElseIf n = 0 Then
                                     Press(f, "btnSearch")
                                 ElseIf n = 1 Then
                                     If Child(Of DmsReport)(f, "grdSearchList").DataRowCount = 0 Then Return False
                                     ' The single click keeps C100 selected for the vehicle add.
                                     ClickRow(f, "grdSearchList")
                                     Press(f, "BtnAddNewVehicle")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Customers")
        End Using
        ' The select form must have been given the searched customer.
        Assert.Equal("C100", chosen)
    End Sub
    ' A short note recorded on the enquiry's contact screen goes to the server as one line.
    <Fact>
    Public Sub TheEnquiryContactSendsAShortNoteAsOneLine()
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}}),
              driver = Drive(Function(f, n)
                                 ' Only the first step fills in and sends the note. Any later
                                 ' step, or any other form, is closed.
                                 If n = 0 AndAlso TypeOf f Is frmEnquiryCustomerContact Then
                                     ' Field 1 of the Contact record is the note text the screen
                                     ' sends.
                                     CType(f, TalvoTia.frmDmsBase).dms.data("Contact", 1) = "Rang back"
                                     Press(f, "DmsButton1")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            ' The contact form is built with customer C100 and enquiry 42, then shown modally.
            Using contact As New frmEnquiryCustomerContact("C100", False, "42", "")
                contact.ShowDialog()
            End Using
            ' The note is sent whole as the first field of the contact request.
            Assert.Equal("Rang back", CallOf(answers, "WIN.CUSTOMER.CONTACT").Split("þ"c)(0))
        End Using
    End Sub
    ' The enquiry's finance page shows the fixed interest rate (field 118, value 12) in its own box,
    ' apart from the total interest payable (value 11).
    <Fact>
    Public Sub TheEnquiryShowsItsFixedInterestRateApartFromTheTotalInterest()
        ' Four þ put 7 in field 5, and 113 more place "1000" at the start of field 118. Ten ý then
        ' give "450" as value 11 and "5" as value 12.
        Dim record = "C100þþþþ7" & New String("þ"c, 113) & "1000" & New String("ý"c, 10) & "450ý5"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.READ.ENQUIRY.RECORD", record}}),
              driver = Drive(Function(f, n)
                                 ' Any dialog the enquiry screen raises is closed.
                                 f.Close()
                                 Return True
                             End Function)
            Try
                ' RetrieveEnquiry opens the screen without blocking, so the history call is
                ' awaited as the sign that Load has run.
                Call New Enquiry().RetrieveEnquiry("42")
                ModalDialogs.WaitFor(Function() Called(answers, "WIN.CUSTOMER.ENQUIRY.HISTORY")) ' the enquiry screen's Load has run
                Dim enquiry = Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).Single()
                ' The total interest box shows value 11, and the fixed rate box value 12.
                Assert.Equal({"450", "5"}, {Child(Of DmsTextBox)(enquiry, "DmsTextBox40").Text, Child(Of DmsTextBox)(enquiry, "DmsTextBox41").Text})
            Finally
                For Each f In Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).ToList()
                    f.Close()
                Next
            End Try
        End Using
    End Sub

    ' The aftersales contact settings open for a branch that has no job flag stored yet.
    <Fact>
    Public Sub TheContactSettingsOpenForABranchWithNoJobFlagStored()
        ' Stores a single job type with no job flag for this branch, and switches the new
        ' aftersales settings on.
        TestItems.Put("PARAMETERS", "MIMETO.JOBS", "SERVICE")
        TestItems.Put("PARAMETERS", "NEW.MIMETO", "1")
        Dim collecting As String = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If n = 0 Then
                                     ' Step 0 opens the settings from the ribbon. Step 1 reads
                                     ' them from the MDI child that opened.
                                     CType(DmsPurchaseOrderTests.Member(f, "SettingsBUT"), DevExpress.XtraBars.BarItem).PerformClick()
                                 Else
                                     Dim settings = f.MdiChildren.OfType(Of frmMIMETOSettings)().FirstOrDefault()
                                     ' If no settings form opened, an empty text makes the
                                     ' assertion fail instead of throwing in the driver.
                                     collecting = If(settings Is Nothing, "", Child(Of Control)(settings, "CollectingData").Text)
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Setup")
        End Using
        ' The settings form loaded this text for a branch without a stored flag.
        Assert.Equal("Overnight collecting data: ON", collecting)
    End Sub

    ' Handing an enquiry held by one sales group to another group reports the group it leaves.
    <Fact>
    Public Sub HandingAnEnquiryToAnotherGroupReportsThePreviousGroup()
        ' A 115-field enquiry record with the customer in field 1 and group G1 in field 114.
        Dim enquiry(114) As String
        enquiry(0) = "C100"
        enquiry(113) = "G1" ' held by group G1, no staff member
        ' The answers serve that record, one row for the enquiry log, and one group G2 for the
        ' group chooser.
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.READ.ENQUIRY.RECORD", String.Join("þ", enquiry),
                                                                  If(data.StartsWith("WIN.CUSTOMER.ENQUIRY.LOGþ"), DmsPurchaseOrderTests.Report("EnquiryýCustomer", "42ýSMITH"),
                                                                  If(data.StartsWith("WIN.SALES.CHOOSE.GROUPþ"), DmsPurchaseOrderTests.Report("GroupýName", "G2ýUSED CARS"), Nothing)))),
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmChooseSalesGroup Then
                                     If n = 0 Then
                                         ' The chooser fills asynchronously. Step 0 waits for the
                                         ' row and chooses it.
                                         If Child(Of DmsReport)(f, "rptGroups").DataRowCount = 0 Then Return False
                                         DmsPurchaseOrderTests.DoubleClickRow(Child(Of DmsReport)(f, "rptGroups"), 0)
                                     Else
                                         ' The assign button becomes visible once a group has been
                                         ' chosen, so the step is retaken until then.
                                         If Not Child(Of Control)(f, "btnAssigneGroup").Visible Then Return False
                                         Press(f, "btnAssigneGroup")
                                     End If
                                 ElseIf TypeOf f IsNot frmEnquiryLog Then
                                     f.Close()
                                 ElseIf n = 0 Then
                                     Dim log = Child(Of DmsReport)(f, "rptEnquiryLog")
                                     If log.DataRowCount = 0 Then Return False
                                     DmsPurchaseOrderTests.DoubleClickRow(log, 0)
                                 ElseIf n = 1 Then
                                     ' Step 1 waits for the enquiry's write, done while its Load
                                     ' runs, before the screen is used.
                                     If Not Called(answers, "WIN.WRITE.ENQUIRY.RECORD") Then Return False ' the enquiry screen's Load has run
                                     Dim screen = Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).Single()
                                     ' The press is queued on the screen's thread, so the chooser
                                     ' it opens runs there rather than blocking this driver step.
                                     screen.BeginInvoke(Sub() Press(screen, "btnChangeSalesman"))
                                 ElseIf Called(answers, "WIN.SALES.ENQUIRY.CHANGE.STAFF") Then
                                     f.Close()
                                 Else
                                     Return False
                                 End If
                                 Return True
                             End Function)
            Try
                OpenFromMenu("Branch Enquiry Log")
                Dim change = CallOf(answers, "WIN.SALES.ENQUIRY.CHANGE.STAFF").Split("þ"c)
                ' The change request's first four fields are the enquiry, "4", the group it leaves
                ' and the group it goes to.
                Assert.Equal({"42", "4", "G1", "G2"}, change.Take(4).ToArray())
            Finally
                For Each f In Application.OpenForms.OfType(Of iEnquiry).Cast(Of Form).ToList()
                    f.Close()
                Next
            End Try
        End Using
    End Sub

    ' A new campaign closed without Save opens no campaign view; a saved one opens it.
    <Fact>
    Public Sub OnlyASavedNewCampaignOpens()
        Dim shown As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' Every step on every form is recorded, so the final list gives
                                 ' the order in which the forms were seen.
                                 Dim name = f.GetType().Name
                                 shown.Add(name)
                                 ' The campaigns screen's first two steps each open a new campaign
                                 ' build. Its third step closes it.
                                 If name = "frmNewMarketingCampaign" AndAlso n < 2 Then
                                     CType(DmsPurchaseOrderTests.Member(f, "btnNew"), DevExpress.XtraBars.BarItem).PerformClick()
                                 ElseIf name = "frmNewMarketingBuildCampaign" AndAlso shown.Where(Function(s) s = name).Count() = 2 Then
                                     Press(f, "btnSave")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Marketing Campaigns")
        End Using
        ' The expected order is: campaigns, an unsaved build with no view after it, campaigns
        ' again, then a saved build followed by the campaign view, and campaigns closing last.
        Assert.Equal({"frmNewMarketingCampaign", "frmNewMarketingBuildCampaign", "frmNewMarketingCampaign", "frmNewMarketingBuildCampaign", "frmNewMarketingViewCampaign", "frmNewMarketingCampaign"}, shown)
    End Sub

    ' An entry of the contact blacklist edited from the aftersales screen is saved as edited.
    <Fact>
    Public Sub AnEditedBlacklistEntryIsSaved()
        ' The blacklist answers one entry for C100 whose fourth ý-value, "Yes", excludes its
        ' email.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                  {"WIN.MIMETO.GET.BASE.PARAMS", "Tþ1þ0þTelephone"},
                  {"WIN.MIMETO.BLACKLIST", "C100ýann@example.comý07777123456ýYesýYesýNoý01/01/2020"}}),
              driver = Drive(Function(f, n)
                                 If f.Name = "frmAftersalesContactMangagement" AndAlso n = 0 Then
                                     ' The blacklist button is on the methods tab, so the tab is
                                     ' selected before the press.
                                     Child(Of DevExpress.XtraTab.XtraTabControl)(f, "tabCtlMain").SelectedTabPage = Child(Of DevExpress.XtraTab.XtraTabPage)(f, "tpgMethods")
                                     Press(f, "btnBlackList")
                                 ElseIf TypeOf f Is frmMimetoBlacklists AndAlso n = 0 Then
                                     Dim table = Child(Of DmsTable)(f, "DmsTable1")
                                     ' Waits until the blacklist table has rows before opening
                                     ' one.
                                     If table.RowCount = 0 Then Return False
                                     ' The table shows its rows in an inner ListView, which is
                                     ' found among its descendants.
                                     Dim rows = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(table).OfType(Of ListView).First()
                                     GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rows, {EventArgs.Empty}) ' the first row
                                 ElseIf TypeOf f Is frmMimetoBlackListEdit Then
                                     ' Unticking Email and saving should change only the entry's
                                     ' email exclusion.
                                     Child(Of CheckBox)(f, "CheckBoxEmail").Checked = False
                                     Press(f, "DmsButton2")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Management")
            ' The last blacklist call is the save. Earlier calls of the same program read the
            ' list.
            Dim saved = answers.Calls.Last(Function(c) c.Key = "WIN.MIMETO.BLACKLIST").Value.Split("þ"c)
            Assert.Equal("SET", saved(1))
            ' The entry's customer is kept, and its fourth value has changed from "Yes" to "No".
            Assert.Equal({"C100", "No"}, {saved(2).Split("ý"c)(0), saved(2).Split("ý"c)(3)}) ' its email no longer excluded
        End Using
    End Sub

    ' A new letter chosen for a row of the contact configuration's letter table is offered under
    ' that row's aftersales type, and saved for that row.
    <Fact>
    Public Sub ALetterChosenForALetterRowIsSavedUnderItsType()
        ' Prepares the local folders the letter picker reads before the configuration opens.
        LocalFolders.Prepare() ' the workstation folders, as the program's start leaves them
        ' The parameters answer gives one letter row, with file OLD.doc and type SERVICE in fields
        ' 3 and 4.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.MIMETO.PARAMETERS.GET", "1þ1þOLD.docþSERVICEþþDeptþ0123"}}),
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmMimetoConfig AndAlso n = 0 Then
                                     Dim table = Child(Of DmsTable)(f, "dmsTblLetters")
                                     If table.RowCount = 0 Then Return False
                                     Dim rows = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(table).OfType(Of ListView).First()
                                     ' The first row is selected and Click raised through
                                     ' reflection, since OnClick is protected, so the letter
                                     ' button acts on that row.
                                     rows.Items(0).Selected = True
                                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rows, {EventArgs.Empty}) ' the first letter row
                                     ' The letter list that opens is closed by the driver's else
                                     ' branch, so nothing is picked.
                                     Press(f, "DmsButton5") ' choose a new letter; the letter list is closed with nothing picked
                                 ElseIf TypeOf f Is frmMimetoConfig Then
                                     ' Close saves the parameters, and the later Close call ends
                                     ' the dialog.
                                     Press(f, "btnClose")
                                     f.Close()
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            Using config As New frmMimetoConfig ' as the aftersales screen's Configuration button opens it
                config.ShowDialog()
            End Using
            ' Field 3 of the saved parameters starts with the row's type, SERVICE.
            Assert.StartsWith("SERVICE", CallOf(answers, "WIN.MIMETO.PARAMETERS.SET").Split("þ"c)(2))
        End Using
    End Sub

    ' The phone setup's Add opens a number no extension has, also after a middle one was deleted.
    <Fact>
    Public Sub AddsAPhoneExtensionWithANewNumber()
        ' The extension list answers rows 1 and 3. Extension 2 is missing, so neither the row
        ' count nor a gap gives the next number.
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("WIN.CTI.EXTENSIONSþ"), "Listþ1þExtensionýNameþ10ý10þ1ýDESKþ3ýSHOWROOM", Nothing)), ' extension 2 was deleted
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmPhoneSetup AndAlso n = 0 Then
                                     ' The report fills asynchronously. The step is retaken until
                                     ' both rows are listed.
                                     If Child(Of DmsReport)(f, "DmsReport1").DataRowCount < 2 Then Return False
                                     ' The Add button is on the extensions tab, which is selected
                                     ' before the press.
                                     Child(Of DevExpress.XtraTab.XtraTabControl)(f, "tabControl").SelectedTabPage = Child(Of DevExpress.XtraTab.XtraTabPage)(f, "tabExtensions")
                                     Press(f, "btnAddExtension")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            Call New JalriTo.NavigatorPhone().Setup()
            ' The new extension number is 4, past the highest listed, 3. The row count plus one,
            ' also 3, would clash with an existing extension.
            Assert.Equal("4", CallOf(answers, "WIN.CTI.EXTENSION.GET"))
        End Using
    End Sub

    ' Cancelling a new follow-up on CRM Setup leaves the stored follow-ups as they were.
    <Fact>
    Public Sub CancellingANewFollowUpKeepsTheStoredOnes()
        ' The follow-up record key ends with the logged-in user's branch number.
        Dim id = "FOLLOWUP.MESSAGE." & Extensions.Global.DmsUser.BranchNo
        ' Stores one follow-up record, five ý-values, before CRM Setup opens.
        TestItems.Put("PARAMETERS", id, "SERVICEýReminderý7ýYour service is dueýMAIN")
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAfter(answers, "WIN.FOLLOWUP.LIST", Sub(f)
                                                                   ' The action runs once on the first step. It opens
                                                                   ' the Follow Ups tab, adds a follow-up and cancels
                                                                   ' it at once.
                                                                   Child(Of DevExpress.XtraTab.XtraTabControl)(f, "GDPR").SelectedTabPage = Child(Of DevExpress.XtraTab.XtraTabPage)(f, "XtraTabPage1") ' Follow Ups
                                                                   Press(f, "add_New")
                                                                   Press(f, "DmsButton1") ' the follow-up's cancel
                                                               End Sub)
            OpenFromMenu("CRM Setup")
        End Using
        ' The stored record must be unchanged after the cancel and the screen's close.
        Assert.Equal("SERVICEýReminderý7ýYour service is dueýMAIN", Stored("PARAMETERS", id))
    End Sub

    ' An aftersales SMS template saved twice keeps its message.
    <Fact>
    Public Sub AnSmsTemplateSavedTwiceKeepsItsMessage()
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If n = 0 Then
                                     ' Step 0 opens the SMS template editor from the ribbon. Later
                                     ' steps wait until it appears as an MDI child.
                                     CType(DmsPurchaseOrderTests.Member(f, "SMSTemplate"), DevExpress.XtraBars.BarItem).PerformClick()
                                 Else
                                     Dim editor = f.MdiChildren.OfType(Of frmSMSTemplateEditor).FirstOrDefault()
                                     If editor Is Nothing Then Return False
                                     Child(Of TextBox)(editor, "TbDescription").Text = "Your MOT is due"
                                     ' Two presses of OK test that the second save does not lose
                                     ' the message the first one saved.
                                     Press(editor, "BtnOk")
                                     Press(editor, "BtnOk")
                                     f.Close()
                                 End If
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Setup")
        End Using
        ' The branch's MOT SMS record keeps the message in its second field.
        Assert.Equal("Your MOT is due", Stored("PARAMETERS", "MIMETO.MOT.SMS." & Extensions.Global.DmsUser.BranchNo).Split("þ"c)(1))
    End Sub

    <Fact>
    Public Sub SavingAnEmailTemplateTwiceKeepsItsText()
        Dim dms As New clsDmsData
        ' A fields record is inserted so the template editor has a merge field to offer.
        dms.createrecord("f", "DMS.TEXT", "MIMETO.FIELDS", clsDmsData.ReadAction.Insert)
        dms.data("f", 1) = "Name"
        dms.WriteRecord("f")
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' Any form other than the setup screen is closed straight away.
                                 If TypeOf f IsNot frmNewACMmain Then f.Close() : Return True
                                 Dim editor = f.MdiChildren.OfType(Of frmTemplateEditor).FirstOrDefault()
                                 Select Case n
                                     ' Step 0 opens the email template editor. Step 1 waits for
                                     ' it, sets its HTML and saves twice, and step 2 closes the
                                     ' screen.
                                     Case 0 : CType(DmsPurchaseOrderTests.Member(f, "EmailS"), DevExpress.XtraBars.BarItem).PerformClick()
                                     Case 1
                                         If editor Is Nothing Then Return False
                                         ' The editor's HTML document is reached late-bound
                                         ' through its Content object, and SetDocumentHtml
                                         ' replaces the body.
                                         CallByName(CallByName(DmsPurchaseOrderTests.Member(editor, "HtmlEditor"), "Content", CallType.Get), "SetDocumentHtml", CallType.Method, "<p>MOT due</p>")
                                         Press(editor, "SaveButton")
                                         Press(editor, "SaveButton")
                                     Case Else : f.Close()
                                 End Select
                                 Return True
                             End Function)
            OpenFromMenu("Aftersales Contact Setup")
        End Using
        ' The branch's MOT email record has an empty first field and the HTML in its second.
        Assert.Equal("þ<p>MOT due</p>", Stored("PARAMETERS", "MIMETO.MOT.EMAIL." & Extensions.Global.DmsUser.BranchNo))
    End Sub

    ' A contact saved with no review date, answered Yes to go on, is sent to the back office.
    <Fact>
    Public Sub AContactWithNoReviewDateIsSentOnceConfirmed()
        ' The contact is answered "1" so the send completes.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CUSTOMER.CONTACT", "1"}}),
              driver = Drive(Function(f, n)
                                 ' Setting DialogResult on a modal form closes it with that
                                 ' result. This answers Yes to the no-review-date question.
                                 If f.Text = "Customer Contact" Then f.DialogResult = DialogResult.Yes : Return True
                                 Dim page = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of TalvoTia.frmDmsBase).FirstOrDefault(Function(p) p.GetType().Name = "frmCustomerContact")
                                 ' Step 0 saves with only the note set, so no review date is
                                 ' given. Later steps wait for the contact call, then close.
                                 If page Is Nothing OrElse n > 0 Then
                                     If n = 0 OrElse Not Called(answers, "WIN.CUSTOMER.CONTACT") Then Return False
                                     f.Close()
                                 Else
                                     page.dms.data("Contact", 1) = "Rang"
                                     Press(page, "btnSave")
                                 End If
                                 Return True
                             End Function)
            Call New Customer().CreateContact("C100")
            ' The contact reaches the server after the confirmation, with its note as the first
            ' field.
            Assert.Equal("Rang", CallOf(answers, "WIN.CUSTOMER.CONTACT").Split("þ"c)(0))
        End Using
    End Sub

    ' The enquiry's multi part exchange view lists the main part exchange and each additional one,
    ' in pounds, and totals them.
    <Fact>
    Public Sub TheMultiPartExchangeViewListsEachPartExchangeAndTheirTotals()
        ' A 64-field enquiry record. Index 56 is recon, 57 SIV, 58 price, 60 settlement and 62 the
        ' registration, each field number being the index plus one.
        Dim enquiry(63) As String
        enquiry(62) = "AB12CDE" ' the main part exchange: registration (63), recon (57), SIV (58), price (59), settlement (61)
        enquiry(56) = "10000"
        enquiry(57) = "300000"
        enquiry(58) = "350000"
        enquiry(60) = "50000"
        ' The additional part exchange's ü-values hold its model and its date source in values 2
        ' and 3. Recon, SIV and price are values 8 to 10, and the registration is value 14.
        Dim additional = String.Join("ü", {"CAR", "FORD.FOCUS", "18000", "", "", "", "", "5000", "200000", "250000", "", "", "", "XY34ZZZ"})
        Dim rows As New List(Of String), totals As String()
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              f As New frmEnquiryViewMultiPX(New JalriToAdditionalPxCollection(additional), String.Join("þ", enquiry)) ' as the enquiry's View button opens it
            ' Shown non-modally, so the table and totals can be read directly while the form is
            ' open.
            f.Show()
            Dim table = Child(Of DmsTable)(f, "dmsTblPX")
            For row = 1 To table.RowCount
                ' Each row joins its seven columns with spaces, so empty columns show as runs of
                ' spaces.
                rows.Add(String.Join(" ", Enumerable.Range(1, 7).Select(Function(c) table.Data(row, c))))
            Next
            totals = {"lblTotSIV", "lblTotCustPrice", "lblTotRecon", "lblTotSettlement"}.Select(Function(l) Child(Of Control)(f, l).Text).ToArray()
        End Using
        ' Amounts are held in hundredths and shown in pounds. For example, 300000 becomes 3000.00
        ' and 10000 becomes 100.00.
        Assert.Equal({"AB12CDE   3000.00 3500.00 100.00 500.00", "XY34ZZZ FORD.FOCUS 12/04/17 2000.00 2500.00 50.00 0.00"}, rows)
        ' The totals add both rows: SIV 3000+2000=5000, price 3500+2500=6000, recon 100+50=150,
        ' settlement 500+0=500.
        Assert.Equal({"5000.00", "6000.00", "150.00", "500.00"}, totals)
    End Sub

    ' An exported extract's rows go to its file before the server is told the extract was sent.
    <Fact>
    Public Sub ExportsAnExtractBeforeMarkingItSent()
        ' seen records what the hidden report held each time the save dialog appeared. manager
        ' keeps the screen for that check.
        Dim seen As New List(Of String), manager As Form = Nothing
        Extensions.Global.DmsUser.StaffNo = "1" ' the helpdesk user the screen asks for
        Try
            ' The build request answers one extract, CUSTOMER.1. Returning that extract answers
            ' one report row with a Name column.
            Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.EXPERIAN.BUILD.REQUEST", "1þ0þCUSTOMER.1ý01/01/24ýý02/01/24ýýý1",
                                                                      If(data.StartsWith("WIN.EXPERIAN.RETURN.REQUESTþCUSTOMER.1"), DmsPurchaseOrderTests.Report("Name", "SMITH"), Nothing))),
                  driver = Drive(Function(f, n)
                                     If TypeOf f Is frmNewManageExperian Then
                                         manager = f
                                         If n = 0 Then
                                             ' Waits for the extract list to fill before choosing
                                             ' the export tab, ticking all extracts and exporting.
                                             If Child(Of ListView)(f, "lvwExtracts").Items.Count = 0 Then Return False
                                             Child(Of DevExpress.XtraTab.XtraTabControl)(f, "TabControl1").SelectedTabPage = Child(Of DevExpress.XtraTab.XtraTabPage)(f, "tabExport")
                                             Child(Of DmsCheckBox)(f, "chkSelectAll").Checked = True
                                             Press(f, "btnExport")
                                         ElseIf Not Called(answers, "WIN.EXPERIAN.SET.REQUEST") Then
                                             Return False
                                         Else
                                             f.Close()
                                         End If
                                     Else ' the save dialog of the extract's file
                                         ' When the save dialog appears, the row held in the
                                         ' hidden report and whether the extract has already been
                                         ' marked sent are recorded.
                                         seen.Add(CType(DmsPurchaseOrderTests.Member(manager, "reportHidden"), DmsReport).Item(0, 0) & ", sent: " & Called(answers, "WIN.EXPERIAN.SET.REQUEST"))
                                         f.Close()
                                     End If
                                     Return True
                                 End Function)
                Using f As New frmNewManageExperian ' as the campaigns screen's Experian button opens it
                    f.ShowDialog()
                End Using
                Assert.Equal("CUSTOMER.1", CallOf(answers, "WIN.EXPERIAN.SET.REQUEST"))
            End Using
        Finally
            ' Restores staff 7 in Finally, since the constructor's log-in is not run again within
            ' this test.
            Extensions.Global.DmsUser.StaffNo = "7"
        End Try
        ' The single entry shows that the row was ready and the extract was not yet marked sent
        ' when the file was saved.
        Assert.Equal({"SMITH, sent: False"}, seen)
    End Sub

    ' A deleted customer's view closed with Cancel, or with OK and Undelete left unticked, leaves
    ' the customer free for another user to edit.
    <Fact>
    Public Sub ADeletedCustomerClosedUntouchedIsReleased()
        TestItems.Put("CUSTOMERS", "C100", "MRýJOHNýSMITH")
        ' The lock request names the file, the customer, a "1" and another workstation. It reads
        ' the customer as another user opening it for editing would.
        Dim other As New List(Of String), lockedByOther = New PrideRel.DynamicArray With {.StringVal = "CUSTOMERSþC100þ1þOTHER-PC"}
        ' Runs the same check once for each closing button, since both must release the customer.
        For Each button In {"Cancel", "OK"}
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = Drive(Function(f, n)
                                     ' Every step presses the button whose name is the current
                                     ' loop value.
                                     Press(f, button)
                                     Return True
                                 End Function)
                Using f As New frmViewDeletedCustomer("C100") ' as a deleted row of the new customer list opens it
                    f.ShowDialog()
                End Using
            End Using
            ' Read as another user after the view has closed. The stored record comes back only if
            ' the view released its hold.
            other.Add(New clsDmsData().CallProg("WIN.READ.ITEM", lockedByOther).StringVal) ' another user opens the customer for editing
            ' The other user's hold is released, so the next pass starts with the customer free.
            Call New clsDmsData().CallProg("WIN.RELEASE.RECORD", New PrideRel.DynamicArray With {.StringVal = "CUSTOMERSþC100þOTHER-PC"})
        Next
        ' Both passes read the stored record, so neither the Cancel close nor the OK close kept
        ' the customer held.
        Assert.Equal({"MRýJOHNýSMITH", "MRýJOHNýSMITH"}, other)
    End Sub

    ' With the NewEnquiry licence an enquiry is made on the new enquiry screen.
    <Fact>
    Public Sub MakesTheNewEnquiryScreenWhenLicensed()
        NavigatorMainWindowTests.LogInStaff7()
        ' The user's licence is saved so it can be restored in Finally.
        Dim licence = Extensions.Global.DmsUser.Licence
        Extensions.Global.DmsUser.Licence = "NewEnquiry"
        Try
            ' ReturnEnquiry with False builds the enquiry screen; it is disposed by Using without
            ' being shown.
            Using screen = CType(New Enquiry().ReturnEnquiry(False), Form)
                Assert.IsType(Of frmEnquiryNew)(screen)
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = licence
        End Try
    End Sub

    ' An appointment's Delete answered No leaves the appointment open, its edits kept.
    <Fact>
    Public Sub AnAppointmentStaysOpenWhenItsDeleteIsDeclined()
        Dim asked As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              dialogs = ModalDialogs.Handle(Sub(d)
                                                asked.Add(Child(Of Control)(d, "lblText").Text)
                                                Child(Of DmsButton)(d, If(Child(Of DmsButton)(d, "DmsButton2").Visible, "DmsButton2", "DmsButton1")).PerformClick() ' No, or OK
                                            End Sub)
            ' A booked appointment is built with its text fields and a time, then shown
            ' non-modally.
            Using f As New frmCustomerAppointment("Mr Smith", "T1", "Call back", "", "", "01/06/2030", "10:00", "11:00", "1", "E1", "7") ' as the contact screen opens a booked one
                f.Show()
                ' Delete raises its confirmation as a modal dialog, which the handler answers
                ' before PerformClick returns.
                CType(DmsPurchaseOrderTests.Member(f, "btnDelete"), DevExpress.XtraBars.BarItem).PerformClick()
                Assert.Contains("Do you want to delete the appointment?", asked)
                ' After No the appointment form must still be visible, with its edits kept.
                Assert.True(f.Visible)
            End Using
            ' Declining must leave the delete program uncalled.
            Assert.False(Called(answers, "WIN.SALES.DELETE.APPOINTMENT"))
        End Using
    End Sub
End Class
