' Opens PrilaTec workshop screens from their main-menu rows, or builds the form directly, and
' drives the dialogs that follow. Each test answers server programs through the DmsServerFixture's
' Answering scope, which also records every call, and it sets a driver from
' DmsPurchaseOrderTests.Drive before the modal screen opens. The driver callback gets each dialog
' and a step number, acts on it, and stores what it reads in locals that are asserted after the
' Using block. Shared state is changed by some tests: privileges and licence on
' Extensions.Global.DmsUser, frmDmsBase's cached user, and records seeded with TestItems.Put,
' which are read back through clsDmsData.
Imports System.Reflection
Imports System.Windows.Forms
Imports PrilaTec
Imports Xunit

' Jobs of PrilaTec (017): each workshop screen opened as its main-menu row opens it (the row's class
' and method), against the DMS server stand-in.
<Collection("DmsServer")>
Public Class PrilaTecTests
    ''' <summary>
    ''' Injected by xUnit for the "DmsServer" collection, so tests of this class run one at a time
    ''' with one shared server fixture.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts logged in as staff 7, which
    ''' the technician tests use as their own number.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it (a form row is shown modally here).</summary>
    Private Shared Function OpenFromMenu(caption As String) As Object
        ' The menu is built for a new User and disposed when the row has run, including after a
        ' modal form closes.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' First throws when no item in any group has this caption, so a renamed row fails the
            ' test here.
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            ' The item's Tag holds the menu row as a seven-field tuple; the cast fails if a row
            ' carries any other shape.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal(("Workshop", "PrilaTec.dll"), (row.Group, row.DllFile))
            ' The class is looked up by name in the assembly of Reception, with throwOnError set,
            ' so a misspelled class throws rather than returning Nothing.
            Dim target = Activator.CreateInstance(GetType(Reception).Assembly.GetType(row.ClassName, True))
            ' A row with no method is a form class: it is shown modally and this call blocks until
            ' the driver closes it.
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
                Return Nothing
            End If
            ' Otherwise the row's method is called late-bound on the new instance and its result
            ' is returned.
            Return CallByName(target, row.Method, CallType.Method)
        End Using
    End Function

    ''' <summary>
    ''' Drives the dialogs (see DmsPurchaseOrderTests.Drive), each step posted to the form's loop: once ready
    ''' holds on the first dialog, act runs once on it, then every dialog is closed.
    ''' </summary>
    Private Shared Function Until(ready As Func(Of Form, Boolean), Optional act As Action(Of Form) = Nothing) As ModalDialogs
        ' Captured by the closure and set on the first dialog for which ready holds, so act runs
        ' once and every later call closes.
        Dim acted As Boolean
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               If Not acted Then
                                                   ' A False return holds this step, so the same dialog
                                                   ' is offered again until ready holds.
                                                   If Not ready(f) Then Return False
                                                   acted = True
                                                   ' The act is posted to the form's message loop, so
                                                   ' it runs after the callback returns; the dialog is
                                                   ' not closed on this call. With no act, the first
                                                   ' ready dialog falls through and is closed at once.
                                                   If act IsNot Nothing Then f.BeginInvoke(Sub() act(f)) : Return True
                                               End If
                                               ' Each dialog after the acted one is closed by a
                                               ' posted Close.
                                               f.BeginInvoke(Sub() f.Close())
                                               Return True
                                           End Function, New List(Of String))
    End Function

    ''' <summary>
    ''' The ready check always holds, so act runs on the first dialog offered and every dialog is
    ''' then closed.
    ''' </summary>
    Private Shared Function CloseAll(Optional act As Action(Of Form) = Nothing) As ModalDialogs
        Return Until(Function(f) True, act)
    End Function

    ''' <summary>Answers the report of this server program (WIN.REPORT.POPULATE with data "prog þ ...") with one row.</summary>
    Private Shared Function ReportOf(prog As String, headers As String, row As String) As Func(Of String, String, String)
        ' Any other program or data gives Nothing, so a reply can be chained with If fallbacks, as
        ' ShowJobCard's answer does. For example, ("WIN.REPORT.POPULATE",
        ' "WIN.WORKS.RECEPTION.SCREENþ3") gets the one-row report, while ("WIN.WORKS.SCREEN.DATA",
        ' ...) gets Nothing.
        Return Function(p, data) If(p = "WIN.REPORT.POPULATE" AndAlso data.StartsWith(prog & "þ"), DmsPurchaseOrderTests.Report(headers, row), Nothing)
    End Function

    ''' <summary>
    ''' Returns the data of the first recorded call of a program, made either directly or through
    ''' WIN.REPORT.POPULATE, or Nothing when it was never called.
    ''' </summary>
    Private Shared Function CallOf(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        ' When no call matches, FirstOrDefault gives the default pair, whose Key and Value are
        ' Nothing.
        Dim found = answers.Calls.FirstOrDefault(Function(c) c.Key = prog OrElse (c.Key = "WIN.REPORT.POPULATE" AndAlso c.Value.StartsWith(prog & "þ")))
        ' Direct calls return their data unchanged. Populate calls lose the program name and its þ
        ' mark: "WIN.WORKS.RECEPTION.SCREENþ3þX" gives "3þX". With no call, Value?. gives Nothing,
        ' which the drivers use to mean "not called yet".
        Return If(found.Key = prog, found.Value, found.Value?.Substring(prog.Length + 1))
    End Function

    ''' <summary>
    ''' Finds the named member of a form through DmsPurchaseOrderTests.Member and casts it, so a
    ''' member of another type throws.
    ''' </summary>
    Private Shared Function Report(f As Object, name As String) As DorleVo.DmsReport
        Return CType(DmsPurchaseOrderTests.Member(f, name), DorleVo.DmsReport)
    End Function

    ''' <summary>
    ''' The logged-in user's branch number as text, used to build job keys such as "1234." &amp;
    ''' Branch and to check the first field sent to the server.
    ''' </summary>
    Private Shared ReadOnly Property Branch As String
        Get
            Return CStr(Extensions.Global.DmsUser.BranchNo)
        End Get
    End Property

    <Fact>
    Public Sub ReceptionListsTheBranchJobs()
        Dim shown As String = Nothing
        ' The reply row has columns Key, Job No and Name, so Item(0, 1) is "1234". The driver
        ' holds until the reception report has a row, then captures it and closes every dialog.
        Using answers = _server.Answering(ReportOf("WIN.WORKS.RECEPTION.SCREEN", "KeyýJob NoýName", "1ý1234ýSMITH")),
              driver = Until(Function(f) Report(f, "rptReception").DataRowCount > 0, Sub(f) shown = Report(f, "rptReception").Item(0, 1))
            OpenFromMenu("Workshop Reception")
            ' The reception screen program is sent the branch as its first field.
            Assert.StartsWith(Branch & "þ", CallOf(answers, "WIN.WORKS.RECEPTION.SCREEN"))
        End Using
        Assert.Equal("1234", shown)
    End Sub

    ' The touch screen, closed by the user, opens again from its button.
    <Fact>
    Public Sub AClosedTouchScreenOpensAgainFromItsButton()
        Dim reopened = False
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       ' The touch screen is an MDI child of the clock
                                                       ' form, so it is looked for among that form's
                                                       ' children.
                                                       Dim screens = f.MdiChildren.OfType(Of FrmTechClockScreen)().ToList()
                                                       If n = 0 Then
                                                           ' Step 0 waits for the touch screen to open, closes
                                                           ' it as the user would, then clicks the button that
                                                           ' opens it again.
                                                           If screens.Count = 0 Then Return False
                                                           screens.ForEach(Sub(s) s.Close())
                                                           Return Click(f, "BarButtonItem3")
                                                       End If
                                                       ' Later steps wait for a visible touch screen to
                                                       ' come back; only then is the clock form closed.
                                                       reopened = screens.Any(Function(s) s.Visible)
                                                       If Not reopened Then Return False
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Technicians Clock")
        End Using
        Assert.True(reopened)
    End Sub

    ' Switching jobs: the job line chooser closed without a choice clocks nothing; "Just clock on" then
    ' clocks the technician off the job and on again.
    <Fact>
    Public Sub SwitchingJobsClocksNothingUntilTheChooserIsAnswered()
        ' A 97-field job card: field 47 "1234", field 87 "W" and field 97 "5", with all other
        ' fields empty. Field i sits at position i because the range starts at 1.
        Dim card = String.Join("þ", Enumerable.Range(1, 97).Select(Function(i) If(i = 47, "1234", If(i = 87, "W", If(i = 97, "5", "")))))
        ' clockedAfterClose starts at -1 so a step that never records it fails the assertion.
        Dim choosers = 0, clockedAfterClose = -1
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.SCREEN.DATA", card}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If TypeOf f Is frmTechniciansChooseJobLine Then
                                                           choosers += 1
                                                           ' The first chooser is closed with no choice; the
                                                           ' second is answered with Just clock on.
                                                           If choosers = 1 Then f.Close() Else Press(f, "btnJustClockOn")
                                                       ElseIf n < 2 Then
                                                           ' At step 1, after the first chooser was closed, the
                                                           ' clock-on calls made so far are counted; the test
                                                           ' expects none.
                                                           If n = 1 Then clockedAfterClose = answers.Calls.Where(Function(c) c.Key = "WIN.WORKS.CLOCK.ON").Count()
                                                           ' Switch Jobs is posted, so it runs after this
                                                           ' callback has returned.
                                                           f.BeginInvoke(Sub() Press(f, "btnSwitchJobs"))
                                                       Else
                                                           f.Close()
                                                       End If
                                                       Return True
                                                   End Function, New List(Of String)),
              form As New frmTechniciansClockOffJob("1234", "5")
            form.ShowDialog()
            ' Zero clock-ons after the closed chooser, and two in all once the second chooser is
            ' answered.
            Assert.Equal((0, 2), (clockedAfterClose, answers.Calls.Where(Function(c) c.Key = "WIN.WORKS.CLOCK.ON").Count()))
        End Using
    End Sub

    ' Delete Clocking on the clocking of the second day deletes that clocking (job 2222).
    <Fact>
    Public Sub ManualClockDeletesTheClockingOfItsRow()
        ' A 12-field clock card: field 1 "7", and fields 3, 10, 11 and 12 each hold two values,
        ' one for each clocking. Field 10 names the jobs, 1111 for the first clocking and 2222 for
        ' the second.
        Dim clockCard = String.Join("þ", Enumerable.Range(1, 12).Select(Function(i) If(i = 1, "7", If(i = 3, "20000ý20001", If(i = 10, "1111ý2222", If(i = 11, "36000ý36000", If(i = 12, "39600ý39600", "")))))))
        ' Grants privilege 991 for this test; the Finally resets the privileges even when the test
        ' fails.
        Privileged("991")
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.CLOCK.CARD", clockCard}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           ' Step 0 clicks Manual Clock on the clock form.
                                                           If n = 0 Then Return Click(f, "btnManualClock")
                                                           If n = 1 Then
                                                               Dim manual = f.MdiChildren.OfType(Of frmTechniciansManualClock).FirstOrDefault()
                                                               ' The ListView sits inside the tblClock table,
                                                               ' reached through two reflective member lookups; a
                                                               ' missing form gives Nothing rather than throwing.
                                                               Dim grid = If(manual Is Nothing, Nothing, CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(manual, "tblClock"), "myDataGrid"), ListView))
                                                               ' Waits until all four rows are loaded, because the
                                                               ' row that gets deleted is the fourth.
                                                               If grid Is Nothing OrElse grid.Items.Count < 4 Then Return False
                                                               ' Rows: day 1's clocking, its total, a spacer, day 2's clocking.
                                                               grid.Items(3).Selected = True
                                                               ' Control.OnClick is protected, so it is invoked
                                                               ' through reflection to raise the grid's Click event
                                                               ' and let the table read the new selection.
                                                               GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
                                                               ' The second item of the grid's context menu is
                                                               ' Delete Clocking.
                                                               grid.ContextMenu.MenuItems(1).PerformClick()
                                                               Return True
                                                           End If
                                                           ' Later steps hold until the clock line update has
                                                           ' been sent, then close the clock form.
                                                           If CallOf(answers, "WIN.WORKS.UPDATE.CLOCK.LINE") Is Nothing Then Return False
                                                           f.Close()
                                                           Return True
                                                       End Function, New List(Of String))
                OpenFromMenu("Technicians Clock")
                ' The first field sent is the job of the deleted clocking, 2222, and not 1111 from
                ' day 1.
                Assert.Equal("2222", CallOf(answers, "WIN.WORKS.UPDATE.CLOCK.LINE").Split("þ"c)(0))
            End Using
        Finally
            Privileged()
        End Try
    End Sub

    ' After deleting a technician the manager can enter the next one.
    <Fact>
    Public Sub AfterDeletingATechnicianTheNextCanBeEntered()
        Dim enabled = False
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       Select Case n
                                                           ' Step 0 opens the technician form from the Managers
                                                           ' Toolkit.
                                                           Case 0 : Return Click(f, "btnAddTechnician")
                                                           Case 1
                                                               ' Single throws if there is not exactly one
                                                               ' technician form open.
                                                               Dim tech = f.MdiChildren.OfType(Of frmUpdateTechnician).Single()
                                                               ' Technician 7 is loaded synchronously, then Delete
                                                               ' is posted so it runs after Load has finished.
                                                               tech.dms.data("TechsId", 1) = "7"
                                                               Press(tech, "btnLoad")
                                                               f.BeginInvoke(Sub() Press(tech, "btnDelete"))
                                                           Case Else
                                                               ' Later steps wait for the diary recalculation call,
                                                               ' then read whether the technician number box is
                                                               ' enabled again.
                                                               If CallOf(answers, "WIN.WORKS.CALCULATE.DIARY") Is Nothing Then Return False
                                                               enabled = DmsPurchaseOrderTests.Child(Of Control)(f.MdiChildren.OfType(Of frmUpdateTechnician).Single(), "txtTechNo").Enabled
                                                               f.Close()
                                                       End Select
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Managers Toolkit")
            ' The delete call carries technician 7 as its first field.
            Assert.Equal("7", CallOf(answers, "WIN.WORKS.TECHNICIAN.DELETE").Split("þ"c)(0))
        End Using
        Assert.True(enabled)
    End Sub

    <Fact>
    Public Sub ReceptionFindsTheJobAndOpensItsCard()
        Dim loanCar As String = Nothing
        ' A 51-field card: field 14 holds loan car "LC1" and field 51 holds "Appointmentý5".
        Dim card = String.Join("þ", Enumerable.Range(1, 51).Select(Function(i) If(i = 14, "LC1", If(i = 51, "Appointmentý5", ""))))
        ' WIN.WORKS.SCREEN.DATA gets the card; any other call goes to the reception report, which
        ' lists job 1234.
        Using answers = _server.Answering(Function(p, d) If(p = "WIN.WORKS.SCREEN.DATA", card, ReportOf("WIN.WORKS.RECEPTION.SCREEN", "KeyýJob No", "1ý1234")(p, d))),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       ' Reception's Search Job finds job 1234 (one match is taken at once) and opens its card.
                                                       If TypeOf f Is frmSearchJob Then
                                                           ' Whatever the step, the search dialog is filled
                                                           ' with 1234 and its search posted; a single match
                                                           ' opens its card.
                                                           CType(f, frmSearchJob).dms.data("Search", 1) = "1234"
                                                           f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of Button)(f, "btnSearch").PerformClick())
                                                       ElseIf n = 0 Then
                                                           ' Step 0 on Reception clicks the Search Job bar
                                                           ' item.
                                                           f.BeginInvoke(Sub() CType(DmsPurchaseOrderTests.Member(f, "btnSearchJob"), DevExpress.XtraBars.BarItem).PerformClick())
                                                       Else
                                                           ' Later steps hold until an open job card shows a
                                                           ' loan car label that ends in "]", and only then
                                                           ' close Reception.
                                                           Dim cards = Application.OpenForms.OfType(Of frmWorkshopJobProcessing).ToList()
                                                           loanCar = cards.Select(Function(c) DmsPurchaseOrderTests.Child(Of Control)(c, "lblLoanCarInfo").Text).FirstOrDefault()
                                                           If loanCar Is Nothing OrElse Not loanCar.EndsWith("]") Then Return False
                                                           f.Close()
                                                       End If
                                                       Return True
                                                   End Function, New List(Of String))
            Try
                OpenFromMenu("Workshop Reception")
            Finally
                ' Job cards are still in Application.OpenForms when the menu call returns, so they
                ' are closed here, even when it throws.
                Application.OpenForms.OfType(Of frmWorkshopJobProcessing).ToList().ForEach(Sub(c) c.Close())
            End Try
            ' The card is read with key "1234." and the branch as its first field.
            Assert.StartsWith("1234." & Branch & "þ", CallOf(answers, "WIN.WORKS.SCREEN.DATA"))
        End Using
        Assert.Equal("Loan car available until: [Indefinitely]", loanCar)
    End Sub

    <Fact>
    Public Sub WithoutPrivilege980TheCardLocksItsJobListAndFillsTheRest()
        Dim jobList = True, cardType As String = Nothing
        ' With no codes the privilege record is "Managerþ" with an empty list, so privilege 980 is
        ' not held.
        Privileged()
        ' A 158-field card: field 51 "Jobý3" and field 158 "1"; every other field is empty.
        Dim card = String.Join("þ", Enumerable.Range(1, 158).Select(Function(i) If(i = 51, "Jobý3", If(i = 158, "1", ""))))
        Using answers = _server.Answering(Function(p, d) If(p = "WIN.WORKS.SCREEN.DATA", card, ReportOf("WIN.WORKS.RECEPTION.SCREEN", "KeyýJob No", "1ý1234")(p, d))),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       ' The user (no privilege 980) finds job 1234 by Search Job on Reception.
                                                       If TypeOf f Is frmSearchJob Then
                                                           CType(f, frmSearchJob).dms.data("Search", 1) = "1234"
                                                           f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of Button)(f, "btnSearch").PerformClick())
                                                       ElseIf n = 0 Then
                                                           f.BeginInvoke(Sub() CType(DmsPurchaseOrderTests.Member(f, "btnSearchJob"), DevExpress.XtraBars.BarItem).PerformClick())
                                                       Else
                                                           Dim shown = Application.OpenForms.OfType(Of frmWorkshopJobProcessing).FirstOrDefault()
                                                           ' Holds until the card has been filled as far as
                                                           ' field 158, which sets the card type label.
                                                           If shown Is Nothing OrElse DmsPurchaseOrderTests.Child(Of Control)(shown, "lblJobCardType").Text <> "Warranty Job Card" Then Return False
                                                           jobList = DmsPurchaseOrderTests.Child(Of Control)(shown, "DmsJobList4").Enabled
                                                           cardType = DmsPurchaseOrderTests.Child(Of Control)(shown, "lblJobCardType").Text
                                                           f.Close()
                                                       End If
                                                       Return True
                                                   End Function, New List(Of String))
            Try
                OpenFromMenu("Workshop Reception")
            Finally
                Application.OpenForms.OfType(Of frmWorkshopJobProcessing).ToList().ForEach(Sub(c) c.Close())
            End Try
        End Using
        ' The job list is locked, and the populate goes on past it (field 158 names the card).
        Assert.Equal(("Warranty Job Card", False), (cardType, jobList))
    End Sub

    <Fact>
    Public Sub AnAcceptTheBookingRefusesLeavesTheAcceptDialogOpen()
        Dim refused = False, staysOpen = False
        ShowJobCard("2", Function(f, n)
                             If TypeOf f Is frmAcceptJob Then
                                 ' Step 0 on the accept dialog presses Accept. Later steps hold
                                 ' until the booking was refused; a dialog still offered after
                                 ' that counts as still open.
                                 If n = 0 Then f.BeginInvoke(Sub() Press(f, "btnAccept")) : Return True
                                 If Not refused Then Return False
                                 staysOpen = True
                             ElseIf n = 0 Then
                                 ' Step 0 on the job card clicks Accept Job, which opens the
                                 ' accept dialog.
                                 Return Click(f, "btnAcceptJob")
                             End If
                             f.Close()
                             Return True
                         End Function, Function(p, d)
                                           ' Only the book-in program is answered, and it refuses
                                           ' with "0" and a reason.
                                           If p <> "WIN.WORKS.BOOK.IN" Then Return Nothing
                                           refused = True
                                           Return "0þNo bay free"
                                       End Function)
        ' The refused booking is shown and the dialog stays open with what was entered.
        Assert.True(refused AndAlso staysOpen)
    End Sub

    ''' <summary>The user as a login with these privileges leaves it; the base forms' shared user made again.</summary>
    Private Shared Sub Privileged(ParamArray codes As String())
        ' The record is "Manager", a þ mark, then the codes joined by ý: ("980") gives
        ' "Managerþ980", and no codes gives "Managerþ".
        Extensions.Global.DmsUser.PrivilegeRecord = "Managerþ" & String.Join("ý", codes)
        ' frmDmsBase keeps its user in a private shared property; clearing it makes base forms
        ' build the user again from the new privilege record.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The job card of job 1234 (at this stage) as FrmLoanCarReassignment.DisplayJob opens it, for a user with
    ''' the job card privilege (980); its data answers WIN.WORKS.SCREEN.DATA, the steps start once it is read.
    ''' </summary>
    Private Sub ShowJobCard(stage As String, steps As Func(Of Form, Integer, Boolean), Optional answer As Func(Of String, String, String) = Nothing)
        ' A 51-field card with field 51 set to "Job", a ý mark and the stage: stage "3" gives
        ' "Jobý3".
        Dim card = String.Join("þ", Enumerable.Range(1, 51).Select(Function(i) If(i = 51, "Jobý" & stage, "")))
        ' The card is opened with privilege 980, and the Finally resets the privileges even when
        ' steps throw.
        Privileged("980")
        Try
            ' The screen-data call gets the card; any other call goes to the optional answer, or
            ' gets Nothing when none is given.
            Using answers = _server.Answering(Function(p, d) If(p = "WIN.WORKS.SCREEN.DATA", card, answer?.Invoke(p, d))),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           ' Step 0 on the job card is held until value 2 of
                                                           ' field 51 shows the stage, so the test's steps only
                                                           ' see a card whose data has been read.
                                                           If TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 AndAlso CType(f, frmWorkshopJobProcessing).dms.data("Jobcard", 51, 2) <> stage Then Return False
                                                           Return steps(f, n)
                                                       End Function, New List(Of String)),
                  form As New frmWorkshopJobProcessing("1234." & Branch)
                form.ShowDialog()
            End Using
        Finally
            Privileged()
        End Try
    End Sub

    Private Shared Sub Press(f As Control, name As String)
        ' Finds the named child control and calls its PerformClick late-bound. The click runs
        ' synchronously inside the current callback.
        CallByName(DmsPurchaseOrderTests.Child(Of Control)(f, name), "PerformClick", CallType.Method)
    End Sub

    ''' <summary>
    ''' Uses Member rather than a child control lookup, so bar items that are not controls can be
    ''' clicked. The click is posted to the form's loop, and the True return lets a step end with
    ''' Return Click(...).
    ''' </summary>
    Private Shared Function Click(f As Form, name As String) As Boolean
        Dim item = DmsPurchaseOrderTests.Member(f, name)
        f.BeginInvoke(Sub() CallByName(item, "PerformClick", CallType.Method))
        Return True
    End Function

    <Fact>
    Public Sub InvoicesTheCompletedJobToTheCustomer()
        Dim costed As String = Nothing, invoice As String = Nothing
        ShowJobCard("6", Function(f, n)
                             ' On the invoice dialog, step 0 clicks Invoice; later steps hold
                             ' until the invoice list has a row and read columns 0 and 1 of it.
                             If TypeOf f Is frmCreateInvoice AndAlso n = 0 Then Return Click(f, "btnInvoice")
                             If TypeOf f Is frmCreateInvoice Then
                                 If Report(f, "RptInvoices").DataRowCount = 0 Then Return False
                                 invoice = Report(f, "RptInvoices").Item(0, 0) & "/" & Report(f, "RptInvoices").Item(0, 1)
                             ElseIf n = 0 Then
                                 ' Step 0 on the job card opens the invoice dialog.
                                 Return Click(f, "btnCreateInvoice")
                             End If
                             f.Close()
                             Return True
                         End Function, Function(p, d)
                                           ' Only the costing program is answered: it records the
                                           ' data sent and replies "1þ5001", which becomes the
                                           ' invoice number in the list.
                                           If p <> "WIN.WORKS.COSTING" Then Return Nothing
                                           costed = d
                                           Return "1þ5001"
                                       End Function)
        Assert.Equal("Customer/5001", invoice)
        ' The job goes to costing as invoiced by the user (field 37), as a final invoice (field 112).
        Assert.Equal({"7", "1"}, {costed.Split("þ"c)(36), costed.Split("þ"c)(111)})
    End Sub

    ' "Invoice All Joblines To" Warranty on a Mitsubishi job (make 7 of MODEL.DATA MAKES, field 42) opens its warranty cost screen.
    <Fact>
    Public Sub WarrantyForAllLinesOfAMitsubishiJobOpensItsWarrantyCostScreen()
        ' Value 7 of the MAKES record is MITSUBISHI, since six ý marks come before it.
        TestItems.Put("MODEL.DATA", "MAKES", "ýýýýýýMITSUBISHI")
        ' The licence is saved here so the Finally can restore it for the tests that follow.
        Dim shown As New List(Of Type), previous = Extensions.Global.DmsUser.Licence
        Extensions.Global.DmsUser.Licence = "Mitsubishi"
        Try
            ShowJobCard("3", Function(f, n)
                                 ' Records every dialog the driver is offered, so the Mitsubishi
                                 ' cost screen can be found among them afterwards.
                                 shown.Add(f.GetType())
                                 If TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                     ' Field 42 is set to "7.3" before the button is clicked; the
                                     ' part before the dot matches make 7 of MODEL.DATA MAKES.
                                     CType(f, frmWorkshopJobProcessing).dms.data("Jobcard", 42) = "7.3"
                                     Return Click(f, "BtnChangeAllInvoiceTo")
                                 ElseIf TypeOf f Is frmChangeInvoiceTypeAllJobs AndAlso n = 0 Then
                                     ' Index 1 of the invoice type list is Warranty; it is set
                                     ' from a posted call so the form's change handler runs on its
                                     ' loop.
                                     f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of ComboBox)(f, "ComboBox1").SelectedIndex = 1)
                                     Return True
                                 End If
                                 f.Close()
                                 Return True
                             End Function)
        Finally
            Extensions.Global.DmsUser.Licence = previous
        End Try
        Assert.Contains(GetType(DmsManufacturerInterfaces.frmMitsubishiCostWarrantyJobLine), shown)
    End Sub

    ' "Invoice All Joblines To" Insurance opens the insurance costing; picking a betterment row removes it from the list.
    <Fact>
    Public Sub ARemovedBettermentLeavesTheInsuranceList()
        Dim rows = -1
        ShowJobCard("3", Function(f, n)
                             If TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                 Dim card = CType(f, frmWorkshopJobProcessing).dms
                                 ' Two betterments go into field 114 as subvalues 1 and 2 of
                                 ' values 9 and 10: Wing at 10000 and Door at 20000.
                                 card.data("Jobcard", 114, 9, 1) = "Wing" : card.data("Jobcard", 114, 10, 1) = "10000"
                                 card.data("Jobcard", 114, 9, 2) = "Door" : card.data("Jobcard", 114, 10, 2) = "20000"
                                 Return Click(f, "BtnChangeAllInvoiceTo")
                             ElseIf TypeOf f Is frmChangeInvoiceTypeAllJobs AndAlso n = 0 Then
                                 ' Index 4 of the invoice type list is Insurance, which opens the
                                 ' insurance costing.
                                 f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of ComboBox)(f, "ComboBox1").SelectedIndex = 4)
                                 Return True
                             ElseIf TypeOf f Is frmCostInsurance AndAlso n = 0 Then
                                 Dim grid = CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(f, "tblBetterments"), "myDataGrid"), ListView)
                                 ' Holds until the betterments table has rows; the first one is
                                 ' then selected.
                                 If grid.Items.Count = 0 Then Return False
                                 grid.Items(0).Selected = True
                                 ' Click and double-click are protected on Control, so both are
                                 ' invoked through reflection; the double-click removes the picked
                                 ' row.
                                 For Each handler In {"OnClick", "OnDoubleClick"}
                                     GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
                                 Next
                                 Return True
                             ElseIf TypeOf f Is frmCostInsurance Then
                                 ' On a later step the table's RowCount is read; removing Wing
                                 ' leaves one row.
                                 rows = CType(DmsPurchaseOrderTests.Member(f, "tblBetterments"), DorleVo.DmsTable).RowCount
                             End If
                             f.Close()
                             Return True
                         End Function)
        Assert.Equal(1, rows)
    End Sub

    <Fact>
    Public Sub ACarWithBookingsIsReassignedBeforeItIsDeleted()
        Dim shown As String = Nothing
        Dim cars = ReportOf("WIN.LOAN.CAR.LIST", "IdýRegýMake", "LC1ýAB12CDEýFORD")
        ' Bookings are answered with three records, so the car counts as booked; other calls go to
        ' the loan car list.
        Using answers = _server.Answering(Function(p, d) If(p = "WIN.LOANCARS.GETBOOKINGS", "1þ2þ3", cars(p, d))),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If TypeOf f Is FrmLoanCarReassignment Then
                                                           ' The reassignment form's label is captured before
                                                           ' it is closed.
                                                           shown = DmsPurchaseOrderTests.Child(Of Control)(f, "LblLoanCar").Text
                                                       ElseIf n = 0 Then
                                                           ' Step 0 holds until the courtesy car list has a
                                                           ' row, then clicks the delete button.
                                                           If Report(f, "rptCourtesyCars").DataRowCount = 0 Then Return False
                                                           f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of Button)(f, "DmsButton1").PerformClick())
                                                           Return True
                                                       End If
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Courtesy Cars")
            ' Bookings are requested with the car's id, LC1, as the whole data.
            Assert.Equal("LC1", CallOf(answers, "WIN.LOANCARS.GETBOOKINGS"))
        End Using
        Assert.StartsWith("Loan car #LC1 is allocated", shown)
    End Sub

    <Fact>
    Public Sub ManagerSavesAStaffMemberAsTechnician()
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       Select Case n
                                                           Case 0 : Return Click(f, "btnAddTechnician")
                                                           Case 1
                                                               Dim tech = f.MdiChildren.OfType(Of frmUpdateTechnician).Single()
                                                               tech.dms.data("TechsId", 1) = "7"
                                                               ' Load and Save run synchronously in one step, so
                                                               ' the save sees the loaded staff member.
                                                               Press(tech, "btnLoad")
                                                               Press(tech, "btnSave")
                                                           Case Else
                                                               ' Holds until the technician update has been sent,
                                                               ' then closes the toolkit.
                                                               If CallOf(answers, "WIN.WORKS.TECHNICIAN.UPDATE") Is Nothing Then Return False
                                                               f.Close()
                                                       End Select
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Managers Toolkit")
            ' Staff member 7 (no technician record yet) is saved as technician 7 (field 100).
            Assert.Equal("7", CallOf(answers, "WIN.WORKS.TECHNICIAN.UPDATE").Split("þ"c)(99))
        End Using
    End Sub

    <Fact>
    Public Sub VhcLabourIsPricedAtTheCustomersRate()
        Dim rate As String = Nothing
        ' Writes a VEHICLE.HEALTH.CHECK record for job 1234 at this branch before the card opens:
        ' field 5 "Brakes" and field 9 "2", both in value 1.
        Dim vhc As New DorleVo.clsDmsData
        vhc.createrecord("Vhc", "VEHICLE.HEALTH.CHECK", "1234." & Branch, DorleVo.clsDmsData.ReadAction.ReadRecord)
        vhc.data("Vhc", 5, 1) = "Brakes"
        vhc.data("Vhc", 9, 1) = "2"
        vhc.WriteRecord("Vhc")
        Dim previous = Extensions.Global.DmsUser.Licence
        ' Licence NAVIGATORVHC; the Finally restores the previous licence and resets the
        ' privileges.
        Extensions.Global.DmsUser.Licence = "NAVIGATORVHC"
        Try
            ShowJobCard("3", Function(f, n)
                                 If TypeOf f Is FrmVhcAddLabour Then
                                     ' Holds on the add-labour form until field 2 of its record
                                     ' has a rate.
                                     rate = CType(f, FrmVhcAddLabour).dms.data("vhcLabour", 2)
                                     If rate = "" Then Return False
                                 ElseIf n = 0 Then
                                     ' Step 0 switches the card to its VHC tab.
                                     f.BeginInvoke(Sub() CType(DmsPurchaseOrderTests.Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "TbpVhc"), DevExpress.XtraTab.XtraTabPage))
                                     Return True
                                 ElseIf n = 1 Then
                                     ' The red item is clicked, then Manage Labour.
                                     Dim grid = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(Report(f, "RptVhc")).OfType(Of DataGridView).First()
                                     ' Holds until the VHC grid has rows to click.
                                     If grid.Rows.Count = 0 Then Return False
                                     f.BeginInvoke(Sub()
                                                       ' OnCellMouseClick is protected, so it is invoked
                                                       ' through reflection for a left click on row 0,
                                                       ' column 0; Add Labour is pressed right after, in
                                                       ' the same posted call.
                                                       GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                                                       Press(f, "BtnVhcAddLabour")
                                                   End Sub)
                                     Return True
                                 End If
                                 f.Close()
                                 Return True
                             End Function, Function(p, d) If(p = "WIN.GET.CUSTOMER.LABOUR.RATE" AndAlso d = "1234." & Branch, "4550", Nothing))
        Finally
            Extensions.Global.DmsUser.Licence = previous
            Privileged()
        End Try
        Assert.Equal("45.50", rate)
    End Sub

    <Fact>
    Public Sub AListedClaimOpensInItsOwnTab()
        Dim tabs As New List(Of String)
        Dim view As frmWarrantyView = Nothing
        ' Fourteen header columns named 0 to 13, and one row with "C77" in column 0 followed by
        ' thirteen empty columns.
        Using answers = _server.Answering(ReportOf("WIN.WORKS.WARRANTY.CLAIM.LIST", String.Join("ý", Enumerable.Range(0, 14)), "C77" & New String("ý"c, 13))),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       Select Case n
                                                           ' Step 0 opens the warranty view, step 1 searches,
                                                           ' and step 2 holds until the list has a row and then
                                                           ' double-clicks it.
                                                           Case 0 : Return Click(f, "btnWarrantyClaims")
                                                           Case 1
                                                               view = f.MdiChildren.OfType(Of frmWarrantyView).Single()
                                                               Press(view, "btnSearch")
                                                           Case 2
                                                               If Report(view, "DmsReport1").DataRowCount = 0 Then Return False
                                                               DmsPurchaseOrderTests.DoubleClickRow(Report(view, "DmsReport1"), 0)
                                                           Case Else
                                                               ' Later steps hold until the claim has been fetched,
                                                               ' then collect the titles of the view's tabs.
                                                               If CallOf(answers, "WIN.WORKS.WARRANTY.CLAIM.GET") Is Nothing Then Return False
                                                               tabs.AddRange(DmsPurchaseOrderTests.Child(Of DevExpress.XtraTab.XtraTabControl)(view, "TabControl1").TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).Select(Function(p) p.Text))
                                                               f.Close()
                                                       End Select
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Warranty Claims")
            Assert.StartsWith("C77", CallOf(answers, "WIN.WORKS.WARRANTY.CLAIM.GET"))
            ' The claim list search sends the branch first.
            Assert.StartsWith(Branch, CallOf(answers, "WIN.WORKS.WARRANTY.CLAIM.LIST"))
        End Using
        Assert.Contains("Claim C77", tabs)
    End Sub

    <Fact>
    Public Sub TabletTapOnAnIncomingJobOpensItsCheckIn()
        Dim opened As New List(Of Type)
        ' The populate call for the tablet program is answered with a raw report reply that lists
        ' job 1234 at this branch; all other calls get Nothing.
        Using answers = _server.Answering(Function(p, d) If(p = "WIN.REPORT.POPULATE" AndAlso d.StartsWith("WIN.WORKS.JOBS.RECEPTION.TABLETþ"), "Listþ1þJobýRegýNameýModelýTimeýBranchþ1ý1ý1ý1ý1ý1þ1234ýAB12CDEýSMITHýFOCUSý09:00ý" & Branch, Nothing)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       opened.Add(f.GetType())
                                                       If n = 0 AndAlso TypeOf f Is frmServiceDigitalReception Then
                                                           Dim list = CType(DmsPurchaseOrderTests.Member(f, "rptReception"), Control)
                                                           ' Focuses row 0 in the grid view so that the
                                                           ' double-click acts on job 1234.
                                                           CType(DmsPurchaseOrderTests.Member(list, "GridView1"), DevExpress.XtraGrid.Views.Base.ColumnView).FocusedRowHandle = 0
                                                           Dim grid = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(list).OfType(Of DataGridView).First()
                                                           ' OnDoubleClick is protected and is invoked through
                                                           ' reflection, posted so it runs after this step
                                                           ' returns.
                                                           f.BeginInvoke(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty}))
                                                           Return True
                                                       End If
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Digital Reception")
            ' The jobs in today are listed (field 2 = 1); the tapped job is read for its check-in.
            Assert.Equal(Branch & "þ1", CallOf(answers, "WIN.WORKS.JOBS.RECEPTION.TABLET"))
            ' The tapped job's card is read with its key.
            Assert.Equal("1234." & Branch, CallOf(answers, "WIN.WORKS.SCREEN.DATA"))
        End Using
        Assert.Contains(GetType(frmDigitalAcceptJob), opened)
    End Sub

    <Fact>
    Public Sub ABodyshopRequestOpensTheEstimate()
        Dim shown As New List(Of Type)
        ShowJobCard("3", Function(f, n)
                             shown.Add(f.GetType())
                             If TypeOf f Is frmCustomerRequest AndAlso n = 0 Then
                                 ' On the request dialog, step 0 ticks Bodyshop; this is what
                                 ' opens the estimate.
                                 f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of CheckBox)(f, "chkBodyShop").Checked = True)
                                 Return True
                             ElseIf TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                 ' A new request on the job card; bodyshop work is offered on request 1.
                                 f.BeginInvoke(Sub() Press(CType(DmsPurchaseOrderTests.Member(f, "DmsJobList4"), Control), "btnAddRequest"))
                                 Return True
                             End If
                             f.Close()
                             Return True
                         End Function, Function(p, d) If(p = "WIN.WORKS.GET.JOBTYPES", "GENERAL", Nothing))
        Assert.Contains(GetType(frmBodyshop), shown)
    End Sub

    ' Request 1 holds an instruction but no requirement; a new request takes number 2, not 1 again.
    <Fact>
    Public Sub ANewRequestFollowsAnInstructionWithoutRequirement()
        Dim title As String = Nothing
        ShowJobCard("3", Function(f, n)
                             If TypeOf f Is frmCustomerRequest Then
                                 title = f.Text
                             ElseIf TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                 ' Value 1 of field 7 is set to "L" before Add Request, so request
                                 ' 1 holds an instruction line.
                                 CType(f, frmWorkshopJobProcessing).dms.data("Jobcard", 7, 1) = "L"
                                 f.BeginInvoke(Sub() Press(CType(DmsPurchaseOrderTests.Member(f, "DmsJobList4"), Control), "btnAddRequest"))
                                 Return True
                             End If
                             f.Close()
                             Return True
                         End Function, Function(p, d) If(p = "WIN.WORKS.GET.JOBTYPES", "GENERAL", Nothing))
        ' The new request dialog's title carries its number.
        Assert.StartsWith("Customer Request No. 2 ", title)
    End Sub

    <Fact>
    Public Sub NewAppointmentStartsByFindingTheCustomer()
        Dim opened As New List(Of Type)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f) opened.Add(f.GetType()))
            OpenFromMenu("New Appointment")
        End Using
        ' Booking starts by finding the customer.
        Assert.Equal("JalriTo.frmCustomerSearch", opened.First().FullName)
    End Sub

    <Fact>
    Public Sub TechniciansClockOpensOnTheTouchScreen()
        Dim children As New List(Of Type)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f) children.AddRange(f.MdiChildren.Select(Function(c) c.GetType())))
            OpenFromMenu("Technicians Clock")
        End Using
        Assert.Contains(GetType(FrmTechClockScreen), children)
    End Sub

    <Fact>
    Public Sub VhcTemplatesAreSetUpOnlyWithTheNavigatorVhcLicence()
        Dim enabled As New List(Of Boolean)
        Dim previous = Extensions.Global.DmsUser.Licence
        Try
            ' Runs once with an empty licence and once with NAVIGATORVHC; the cached user is
            ' cleared each time so the base forms read the new licence.
            For Each licence In {"", "NAVIGATORVHC"}
                Extensions.Global.DmsUser.Licence = licence
                GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
                Using answers = _server.Answering(New Dictionary(Of String, String)),
                      driver = CloseAll(Sub(f) enabled.Add(CType(DmsPurchaseOrderTests.Member(f, "VhcTemplateDesigner"), DevExpress.XtraBars.BarItem).Enabled))
                    OpenFromMenu("Workshop Setup")
                End Using
            Next
        Finally
            Extensions.Global.DmsUser.Licence = previous
            GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
        End Try
        ' Disabled without the licence and enabled with it, in the order of the loop.
        Assert.Equal({False, True}, enabled)
    End Sub

    ' Status B was ticked for the controllers; the list now starts with a new status A.
    <Fact>
    Public Sub AControllerStatusKeepsItsTickWhenTheStatusListChanges()
        ' The stored record ticks status B: field 1 "B", field 2 "5.1" and field 3 "1".
        TestItems.Put("PARAMETERS", "WORKS.CONTROL.STATUSES", "Bþ5.1þ1")
        ' The status list now has A first and B second, with codes 5.0 and 5.1.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.LIST.JOB.STATUS", "AýBþ5.0ý5.1"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then Return Click(f, "btnJobStatus")
                                                       ' Holds until the status setup has opened; opening
                                                       ' and closing it is all this test does to the stored
                                                       ' record.
                                                       If Not f.MdiChildren.OfType(Of frmJobStatusSetup).Any() Then Return False
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Workshop Setup")
        End Using
        Dim stored As New DorleVo.clsDmsData
        stored.createrecord("Statuses", "PARAMETERS", "WORKS.CONTROL.STATUSES", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Field 3 read back has "" for A and "1" for B, so the tick moved with B from value 1 to
        ' value 2.
        Assert.Equal(("", "1"), (stored.data("Statuses", 3, 1), stored.data("Statuses", 3, 2)))
    End Sub

    <Fact>
    Public Sub PickingAStandardNoteOnTheEmailSetupEditsItsText()
        Dim vmc = 0
        ' The lookup answer has two notes, so index 1 picks "Ready to collect".
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.LOOKUP", "Booked inýReady to collect"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then Return Click(f, "btnEmailSms")
                                                       Dim setup = f.MdiChildren.OfType(Of frmEmailSetup).FirstOrDefault()
                                                       Dim notes = CType(If(setup Is Nothing, Nothing, DmsPurchaseOrderTests.Member(setup, "DmsLookup1")), DorleVo.DmsLookup)
                                                       ' Holds until the lookup has its items loaded, since
                                                       ' setting ItemIndex earlier would pick nothing.
                                                       If notes Is Nothing OrElse Not notes.IsLoaded Then Return False
                                                       CType(DmsPurchaseOrderTests.Member(notes, "txtLookup"), DevExpress.XtraEditors.LookUpEdit).ItemIndex = 1
                                                       ' The text box's Vmc, read just after the pick, is
                                                       ' the note it now edits.
                                                       vmc = CType(DmsPurchaseOrderTests.Member(setup, "txtStandardNotes"), DorleVo.DmsTextBox).Vmc
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Workshop Setup")
            ' The lookup is asked for the standard notes table; trailing marks are trimmed before
            ' the compare.
            Assert.Equal("PROFILE.TABLESþWORKSHOP.STANDARD.NOTESþ1", CallOf(answers, "WIN.GET.LOOKUP").TrimEnd("þ"c))
        End Using
        Assert.Equal(2, vmc) ' the text box now edits note 2
    End Sub

    ' Deleting the first of two non-productive codes takes its whole line, so the code left keeps its own settings.
    <Fact>
    Public Sub DeletingANonProductiveCodeLeavesTheNextWithItsOwnSettings()
        ' Five fields with two values each, one for LUNCH and one for TRAINING: 0/1, B/A, X/Y and
        ' 0/1.
        TestItems.Put("PROFILE.TABLES", "NON.PRODUCTIVE.CODES", "LUNCHýTRAININGþ0ý1þBýAþXýYþ0ý1")
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then Return Click(f, "btnNonProductive")
                                                       Dim setup = f.MdiChildren.OfType(Of frmNonProductiveSetup).FirstOrDefault()
                                                       Dim grid = If(setup Is Nothing, Nothing, CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(setup, "DmsTable1"), "myDataGrid"), ListView))
                                                       ' Holds until both codes are listed, then selects
                                                       ' LUNCH; the click is raised through reflection so
                                                       ' the table reads the selection.
                                                       If grid Is Nothing OrElse grid.Items.Count < 2 Then Return False
                                                       grid.Items(0).Selected = True
                                                       GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
                                                       ' Delete Line and Close run in the same step, so the
                                                       ' record is written before the toolkit closes.
                                                       Press(setup, "btnDeleteLine")
                                                       Press(setup, "btnClose")
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Workshop Setup")
        End Using
        Dim dms As New DorleVo.clsDmsData
        dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Every field keeps only TRAINING's value: TRAINING, 1, A, Y and 1.
        Assert.Equal({"TRAINING", "1", "A", "Y", "1"}, Enumerable.Range(1, 5).Select(Function(a) CStr(dms.data("Np", a))))
    End Sub

    ' Saving the next service date with years and months left empty switches the custom date off.
    <Fact>
    Public Sub SavingAnEmptyNextServiceDateSwitchesItOff()
        ' The custom service date is switched on for this branch before setup opens.
        TestItems.Put("PARAMETERS", "CUSTOM.SERVICE.DATE." & Branch, "1")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then Return Click(f, "btnNextServiceDate")
                                                       Dim setup = f.MdiChildren.OfType(Of frmNextServiceDate).FirstOrDefault()
                                                       If setup Is Nothing Then Return False
                                                       ' Saves with years and months left as loaded, which
                                                       ' is empty.
                                                       Press(setup, "btnSave")
                                                       f.Close()
                                                       Return True
                                                   End Function, messages)
            OpenFromMenu("Workshop Setup")
        End Using
        Assert.Contains("Disabling custom service date as both fields are empty", messages)
        Dim dms As New DorleVo.clsDmsData
        dms.createrecord("Sd", "PARAMETERS", "CUSTOM.SERVICE.DATE." & Branch, DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Field 1 of the stored setting is read back as "0".
        Assert.Equal("0", dms.data("Sd", 1))
    End Sub

    <Fact>
    Public Sub SpreadingHoursWithTheHoursMissingKeepsTheFormOpen()
        Dim messages As New List(Of String), stillOpen = False, result As DialogResult
        ' Line 1 of the job: 20000, shift AM, skill SERVICE with 2 hours.
        Dim card = String.Join("þ", Enumerable.Range(1, 120).Select(Function(i) If(i = 118, "20000", If(i = 119, "AMüSERVICE", If(i = 120, "200", "")))))
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then
                                                           ' The new day and shift are picked from the diary; the hours are left out.
                                                           CType(f, frmSpreadHours).dms.data("Jobcard", 118, 2) = "20001"
                                                           CType(f, frmSpreadHours).dms.data("Jobcard", 119, 2, 1) = "AM"
                                                           ' OK is posted so the form's validation runs on its
                                                           ' own loop after this step.
                                                           f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of Button)(f, "btnOk").PerformClick())
                                                           Return True
                                                       End If
                                                       ' A later step is reached only while the form is
                                                       ' still open after OK, which is what the test
                                                       ' checks.
                                                       stillOpen = True
                                                       f.Close()
                                                       Return True
                                                   End Function, messages),
              form As New frmSpreadHours(New PrideRel.DynamicArray With {.StringVal = card}, 1)
            result = form.ShowDialog()
        End Using
        Assert.Contains("Please enter all details for Date/Skill/Hours to proceed!", messages)
        ' Close on the still-open dialog returns Cancel from ShowDialog.
        Assert.Equal((True, DialogResult.Cancel), (stillOpen, result))
    End Sub

    <Fact>
    Public Sub TheDiaryOfAnotherBranchPrintsThatBranchsJobCards()
        ' The other branch is the user's branch plus one: branch "3" gives "4".
        Dim other = CStr(CInt(Branch) + 1)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then
                                                           ' Step 0 presses the print button; later steps hold
                                                           ' until the batch print call has been sent.
                                                           f.BeginInvoke(Sub() DmsPurchaseOrderTests.Child(Of Button)(f, "DmsButton1").PerformClick())
                                                           Return True
                                                       End If
                                                       If CallOf(answers, "WIN.WORKS.PRINT.BATCH.JOBS.FOR.DAY") Is Nothing Then Return False
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String)),
              form As New frmShowDiary("20000", other)
            form.ShowDialog()
            ' The print call sends the diary's branch and day, not the user's own branch.
            Assert.Equal(other & "þ20000", CallOf(answers, "WIN.WORKS.PRINT.BATCH.JOBS.FOR.DAY").TrimEnd("þ"c))
        End Using
    End Sub

    ' A follow-up raised on the job card goes to the staff member picked in its Assign To field.
    <Fact>
    Public Sub AFollowUpGoesToTheStaffMemberItIsAssignedTo()
        Dim sent As String = Nothing
        ShowJobCard("3", Function(f, n)
                             If TypeOf f Is frmWorkshopCreateFollowUp AndAlso n = 0 Then
                                 ' Field 5 of the follow-up contact record is set to staff member
                                 ' 9 before Save is posted.
                                 CType(f, frmWorkshopCreateFollowUp).dms.data("Contact", 5) = "9"
                                 f.BeginInvoke(Sub() Press(f, "btnSave"))
                                 Return True
                             ElseIf TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                 ' BarButtonItem8 on the card opens the follow-up dialog.
                                 Return Click(f, "BarButtonItem8")
                             End If
                             f.Close()
                             Return True
                         End Function, Function(p, d)
                                           ' Records the data of the create-follow-up call and
                                           ' replies Nothing to every call.
                                           If p = "WIN.WORKS.CREATE.FOLLOWUP" Then sent = d
                                           Return Nothing
                                       End Function)
        ' The first two fields sent are the job key and staff member 9.
        Assert.Equal({"1234." & Branch, "9"}, sent.Split("þ"c).Take(2))
    End Sub

    ' Quote Q1 sells 100.00 of labour hours at VAT code 1 (20%) and 2.5 litres of oil at 10.00.
    <Fact>
    Public Sub AQuoteTakesVatOnItsLabourAndCostsItsPartsByTheirQuantity()
        ' Code 1 at rate 0.2 is stored both as the general VAT rates and as the company's own.
        For Each id In {"VAT.RATES", "VAT.RATES." & Extensions.Global.DmsUser.CompanyNo}
            TestItems.Put("PARAMETERS", id, "1þ0.2")
        Next
        ' Field 6 of the SERVICE job text is "1".
        TestItems.Put("JOB.TEXT", "SERVICE", "þþþþþ1")
        ' A 55-field quote line: field 5 "1", field 7 "SERVICE", field 10 "10000" and field 55
        ' "1".
        Dim card = String.Join("þ", Enumerable.Range(1, 55).Select(Function(i) If(i = 5, "1", If(i = 7, "SERVICE", If(i = 10, "10000", If(i = 55, "1", ""))))))
        Dim totals As String() = Nothing
        Using answers = _server.Answering(Function(p, d)
                                              ' Calls other than WIN.OPEN.WS.QUOTATIONS go to the
                                              ' quotation list, which lists Q1.
                                              If p <> "WIN.OPEN.WS.QUOTATIONS" Then Return ReportOf("WIN.OPEN.WS.QUOTATIONS", "Quote No", "Q1")(p, d)
                                              If d.StartsWith("OPENþQ1") Then Return card
                                              ' OPEN of Q1 returns the card; PART of Q1 returns a
                                              ' part line for 2.5 of Oil with 1000 in field 5.
                                              Return If(d.StartsWith("PARTþQ1"), "P1þOilþ2.5þþ1000þþ20", Nothing)
                                          End Function),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If n = 0 Then
                                                           ' Holds until the quotation list has Q1, then opens
                                                           ' it and reads both totals in the same step.
                                                           If Report(f, "RptQuotations").DataRowCount = 0 Then Return False
                                                           DmsPurchaseOrderTests.DoubleClickRow(Report(f, "RptQuotations"), 0)
                                                           totals = {"LblVatRequests", "LblNetParts"}.Select(Function(l) CType(DmsPurchaseOrderTests.Member(f, l), Control).Text).ToArray()
                                                       End If
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String)),
              form As New frmWorkshopQuotation
            form.ShowDialog()
        End Using
        ' VAT is 10000 × 0.2 = 2000, shown as £20.00; the parts cost 2.5 × 1000 = 2500, shown as
        ' £25.00.
        Assert.Equal({"£20.00", "£25.00"}, totals)
    End Sub

    ' Job 1234 has a technician clocked on (negative hours); the job is saved from its card.
    <Fact>
    Public Sub SavingAJobWithATechnicianClockedOnKeepsTheClocking()
        ' A 72-field card: field 51 "Jobý3", field 65 "T1" and field 72 "-150".
        Dim card = String.Join("þ", Enumerable.Range(1, 72).Select(Function(i) If(i = 51, "Jobý3", If(i = 65, "T1", If(i = 72, "-150", "")))))
        Dim saved As String = Nothing
        Privileged("980")
        Try
            Using answers = _server.Answering(Function(p, d)
                                                  ' Records the data of the job update and answers
                                                  ' only the screen data with the card.
                                                  If p = "WIN.WORKS.UPDATE.JOB.DATA" Then saved = d
                                                  Return If(p = "WIN.WORKS.SCREEN.DATA", card, Nothing)
                                              End Function),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           If n = 0 Then
                                                               ' The user opens the History tab, then edits the job and saves it.
                                                               Dim tabs = CType(DmsPurchaseOrderTests.Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl)
                                                               tabs.SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tabHistory"), DevExpress.XtraTab.XtraTabPage)
                                                               Return True
                                                           ElseIf n = 1 Then
                                                               ' Holds until the clockings table on the History tab
                                                               ' has rows, then edits field 24 and clicks Save.
                                                               If CType(DmsPurchaseOrderTests.Member(f, "tblClockings"), DorleVo.DmsTable).RowCount = 0 Then Return False
                                                               CType(f, frmWorkshopJobProcessing).dms.data("Jobcard", 24) = "Customer waiting"
                                                               Return Click(f, "btnSaveJob")
                                                           End If
                                                           f.Close()
                                                           Return True
                                                       End Function, New List(Of String)),
                  form As New frmWorkshopJobProcessing("1234." & Branch)
                form.ShowDialog()
            End Using
        Finally
            Privileged()
        End Try
        ' Field 72 of the saved data still holds -150.
        Assert.Equal("-150", saved.Split("þ"c)(71))
    End Sub

    ' Line 1 of request 1, picked in the tree and unallocated, goes back to the unallocated request (2) alone.
    <Fact>
    Public Sub AJobLinePickedInTheTreeIsUnallocated()
        ' Field 5 lists requests Service and Spare and field 152 is "2"; request 1 holds one line,
        ' L "Oil change".
        Dim card = String.Join("þ", Enumerable.Range(1, 152).Select(Function(i) If(i = 5, "ServiceýSpare", If(i = 7, "L", If(i = 8, "Oil change", If(i = 152, "2", ""))))))
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f)
                                    Dim tree = DmsPurchaseOrderTests.Child(Of TreeView)(f, "tvJobList")
                                    tree.SelectedNode = tree.Nodes(0).Nodes(0)
                                    Press(f, "btnUnallocate")
                                End Sub),
              form As New frmAllocateJobs(New PrideRel.DynamicArray With {.StringVal = card})
            form.ShowDialog()
            ' Fields 7 and 8 now hold an empty value 1 and the line in value 2, so the line sits
            ' in request 2 alone.
            Assert.Equal({"ýL", "ýOil change"}, form.JobCard.StringVal.Split("þ"c).Skip(6).Take(2))
        End Using
    End Sub

    ' Rebooking a line of a job opens the appointment on that job's customer (C1).
    <Fact>
    Public Sub RebookingAJobLineOpensOnTheJobsCustomer()
        ' An 8-field card: customer C1 in field 1, request Service in field 5 and line Oil change
        ' in field 8.
        Dim card = String.Join("þ", Enumerable.Range(1, 8).Select(Function(i) If(i = 1, "C1", If(i = 5, "Service", If(i = 8, "Oil change", "")))))
        ' The appointment checks reply has "MRýSMITH" in field 6.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.APPOINTMENT.CHECKS", "þþþþþMRýSMITH"}}),
              driver = CloseAll(),
              form As New frmCreateAppointment(New PrideRel.DynamicArray With {.StringVal = card}, 1, 1)
            ' The constructor alone fills the appointment, with C1 in field 1 and the name in
            ' field 46 shown as one text.
            Assert.Equal(("C1", "MR SMITH"), (CStr(form.dms.data("Jobcard", 1)), CStr(form.dms.data("Jobcard", 46))))
        End Using
    End Sub

    ' A standard job created on page 9 and closed without saving stays off the page's list.
    <Fact>
    Public Sub AJobClosedWithoutSavingStaysOffThePageList()
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.NEXT.NUMBER", "77"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       ' The job setup opened by Create is closed at once,
                                                       ' without saving.
                                                       If TypeOf f Is frmJobSetup Then f.Close() : Return True
                                                       If n = 0 Then Return Click(f, "btnStdJobCodes")
                                                       Dim codes = f.MdiChildren.OfType(Of frmJobCodeSetup).FirstOrDefault()
                                                       If codes Is Nothing Then Return False
                                                       ' The page is set to 9 before Create, so the new job
                                                       ' belongs to page 9.
                                                       codes.dms.data("JobPage", 1) = "9"
                                                       Press(codes, "btnCreate")
                                                       f.Close()
                                                       Return True
                                                   End Function, New List(Of String))
            OpenFromMenu("Workshop Setup")
            ' A new number is asked for the JOB.TEXT file.
            Assert.Equal("JOB.TEXT", CallOf(answers, "WIN.GET.NEXT.NUMBER").TrimEnd("þ"c))
        End Using
        Dim dms As New DorleVo.clsDmsData
        dms.createrecord("List", "JOB.GROUPS", "9", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' The page 9 list in JOB.GROUPS is read back empty.
        Assert.Equal("", dms.record("List").StringVal)
    End Sub

    ' The Notes button on returning the job's loan car (LC1) lists that car's notes.
    <Fact>
    Public Sub TheLoanCarReturnShowsTheNotesOfTheJobsCar()
        ' A 51-field card: field 14 "LC1ýFORD" and field 51 "Jobý3".
        Dim card = String.Join("þ", Enumerable.Range(1, 51).Select(Function(i) If(i = 14, "LC1ýFORD", If(i = 51, "Jobý3", ""))))
        Privileged("980")
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.WORKS.SCREEN.DATA", card}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           ' On the return dialog, step 0 presses DmsButton3,
                                                           ' the Notes button.
                                                           If TypeOf f Is frmLoanCarReturn AndAlso n = 0 Then f.BeginInvoke(Sub() Press(f, "DmsButton3")) : Return True
                                                           If TypeOf f Is frmWorkshopJobProcessing AndAlso n = 0 Then
                                                               ' The user opens the Scheduling tab, then clicks Return Car.
                                                               If CType(f, frmWorkshopJobProcessing).dms.data("Jobcard", 51, 2) <> "3" Then Return False
                                                               CType(DmsPurchaseOrderTests.Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, "tabScheduling"), DevExpress.XtraTab.XtraTabPage)
                                                               Return True
                                                           End If
                                                           ' Step 1 clicks Return Car.
                                                           If TypeOf f Is frmWorkshopJobProcessing AndAlso n = 1 Then Return Click(f, "btnReturnCar")
                                                           f.Close()
                                                           Return True
                                                       End Function, New List(Of String)),
                  form As New frmWorkshopJobProcessing("1234." & Branch)
                form.ShowDialog()
                ' Notes are asked for car LC1 alone.
                Assert.Equal("LC1", CallOf(answers, "WIN.LOANCARS.GETNOTES"))
            End Using
        Finally
            Privileged()
        End Try
    End Sub

    ' Unallocated lines A and B (of A, B, C) are picked together and allocated to request 1.
    <Fact>
    Public Sub PickedUnallocatedLinesAreAllocatedTogether()
        ' Field 5 lists requests Service and Spare, and request 2 holds three L lines, A, B and C,
        ' joined by ü marks.
        Dim card = String.Join("þ", Enumerable.Range(1, 152).Select(Function(i) If(i = 5, "ServiceýSpare", If(i = 7, "ýLüLüL", If(i = 8, "ýAüBüC", If(i = 152, "2", ""))))))
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f)
                                    Dim tree = DmsPurchaseOrderTests.Child(Of TreeView)(f, "tvJobList")
                                    ' Selecting node 0, request 1, makes it the target of
                                    ' Allocate.
                                    tree.SelectedNode = tree.Nodes(0)
                                    Dim grid = CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(f, "tblParts"), "myDataGrid"), ListView)
                                    ' Both selections are set before Allocate, so the two lines
                                    ' move in one action.
                                    grid.Items(0).Selected = True
                                    grid.Items(1).Selected = True
                                    Press(f, "btnAllocate")
                                End Sub),
              form As New frmAllocateJobs(New PrideRel.DynamicArray With {.StringVal = card})
            form.ShowDialog()
            ' Request 1 gets L and L with A and B, and request 2 keeps L with C.
            Assert.Equal({"LüLýL", "AüBýC"}, form.JobCard.StringVal.Split("þ"c).Skip(6).Take(2))
        End Using
    End Sub

    ' Technician 7's clock-on screen, with job 1234 first on his schedule, has that job ready to clock on.
    <Fact>
    Public Sub ClockingOnStartsOnTheFirstScheduledJob()
        Dim job As String = Nothing
        ' Holds until the schedule has a row, then reads field 1 of the form's Job record.
        Using answers = _server.Answering(ReportOf("WIN.WORKS.SCHEDULED.JOBS", "Job NoýReg", "1234ýAB12CDE")),
              driver = Until(Function(f) Report(f, "rptSchedule").DataRowCount > 0, Sub(f) job = CType(f, frmTechniciansClockOnJob).dms.data("Job", 1)),
              form As New frmTechniciansClockOnJob("7")
            form.ShowDialog()
        End Using
        Assert.Equal("1234", job)
    End Sub

    ' Depth rules from 1.6 to 8 mm in steps of 0.5 keep their depths: 1.6, 2.1, ... 7.6.
    <Fact>
    Public Sub GeneratedTyreDepthRulesKeepTheDepthsEntered()
        Dim depths As String() = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f)
                                    Dim dms = CType(f, frmVhcTyreSettings).dms
                                    ' The depth record is set to from 1.6, to 8, step 0.5, with 3
                                    ' and 2 in fields 4 and 5.
                                    dms.record("Depth").StringVal = "1.6þ8þ0.5þ3þ2"
                                    Press(f, "btnGenRules")
                                    ' Collects each value of field 5 of the generated settings.
                                    depths = Enumerable.Range(1, dms.Dcount("TyreSettings", 5)).Select(Function(i) dms.data("TyreSettings", 5, i)).ToArray()
                                End Sub),
              form As New frmVhcTyreSettings
            form.ShowDialog()
        End Using
        ' Thirteen depths, from 1.6 up to 1.6 + 0.5 × 12 = 7.6; the next step, 8.1, would pass 8.
        Assert.Equal(Enumerable.Range(0, 13).Select(Function(i) (1.6D + 0.5D * i).ToString("0.0")), depths)
    End Sub

    ' With the first chapter's ID cleared, the list starts at chapter 2, and clicking its row shows chapter 2.
    <Fact>
    Public Sub AChapterRowShowsItsChapterAfterAnIdIsCleared()
        Dim title As String = Nothing
        ' A 26-field template: field 25 holds the chapter IDs CH_1 to CH_3 and field 26 their
        ' titles.
        Dim template = String.Join("þ", Enumerable.Range(1, 26).Select(Function(i) If(i = 25, "CH_1ýCH_2ýCH_3", If(i = 26, "DoorsýWheelsýLights", ""))))
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f)
                                    ' Clears the ID of the chapter on show, which is the first.
                                    DmsPurchaseOrderTests.Child(Of DorleVo.DmsTextBox)(f, "txtChapterId").Text = ""
                                    Dim grid = CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(f, "tblChapters"), "myDataGrid"), ListView)
                                    ' The first listed row is expected to be chapter 2, and
                                    ' clicking it shows its title.
                                    grid.Items(0).Selected = True
                                    GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
                                    title = DmsPurchaseOrderTests.Child(Of DorleVo.DmsTextBox)(f, "txtTitle").Text
                                End Sub),
              form As New frmVhcWalkaroundSettings(template)
            form.ShowDialog()
        End Using
        Assert.Equal("Wheels", title)
    End Sub

    ' Ford claim C77's one misc line has a cost (field 38) but no type (field 35); a line of 5.00 added to it is line 2.
    <Fact>
    Public Sub AMiscLineAddedToAFordClaimFollowsALineWithoutType()
        Dim costs As String() = Nothing, view As frmWarrantyView = Nothing, claim As frmViewFordWarrantyClaim = Nothing, previous = Extensions.Global.DmsUser.Licence
        Extensions.Global.DmsUser.Licence = "FORDOWS"
        Try
            Using answers = _server.Answering(Function(p, d)
                                                  ' The Ford claim reply has 38 fields: "Oil" in field
                                                  ' 36 and "1000" in field 38.
                                                  If p = "WIN.WORKS.WARRANTY.CLAIM.GET.FORD" Then Return String.Join("þ", Enumerable.Range(1, 38).Select(Function(i) If(i = 36, "Oil", If(i = 38, "1000", ""))))
                                                  ' Other calls go to the claim list, whose row has
                                                  ' C77 in column 0 and Ford in its last column.
                                                  Return ReportOf("WIN.WORKS.WARRANTY.CLAIM.LIST", String.Join("ý", Enumerable.Range(0, 14)), "C77" & New String("ý"c, 13) & "Ford")(p, d)
                                              End Function),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           Select Case n
                                                               Case 0 : Return Click(f, "btnWarrantyClaims")
                                                               Case 1
                                                                   view = f.MdiChildren.OfType(Of frmWarrantyView).Single()
                                                                   Press(view, "btnSearch")
                                                               Case 2
                                                                   If Report(view, "DmsReport1").DataRowCount = 0 Then Return False
                                                                   DmsPurchaseOrderTests.DoubleClickRow(Report(view, "DmsReport1"), 0)
                                                               Case 3
                                                                   ' The Ford claim control is found among the view's
                                                                   ' child controls; holds until both it and the fetch
                                                                   ' are there.
                                                                   claim = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(view).OfType(Of frmViewFordWarrantyClaim).FirstOrDefault()
                                                                   If claim Is Nothing OrElse CallOf(answers, "WIN.WORKS.WARRANTY.CLAIM.GET.FORD") Is Nothing Then Return False
                                                                   ' Switches the claim to its Misc tab.
                                                                   DmsPurchaseOrderTests.Child(Of DevExpress.XtraTab.XtraTabControl)(claim, "Comments").SelectedTabPage = CType(DmsPurchaseOrderTests.Member(claim, "TabMisc"), DevExpress.XtraTab.XtraTabPage)
                                                               Case 4
                                                                   ' Field 4 of the Misc record is 5 before Add is
                                                                   ' pressed; values 1 and 2 of field 38 are then read.
                                                                   claim.dms.data("Misc", 4) = "5"
                                                                   Press(claim, "AddMiscLineButton")
                                                                   costs = {claim.dms.data("FordWarrData", 38, 1), claim.dms.data("FordWarrData", 38, 2)}
                                                               Case Else
                                                                   f.Close()
                                                           End Select
                                                           Return True
                                                       End Function, New List(Of String))
                OpenFromMenu("Warranty Claims")
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = previous
        End Try
        Assert.Equal({"1000", "500"}, costs)
    End Sub

    ' Editing subcontract line 1 of request 2 (supplier 0042, VAT code 2) leaves the VAT codes of the job as they were.
    <Fact>
    Public Sub EditingALineOnTheTabletKeepsTheVatCodesOfTheJob()
        ' A 134-field card: requests Service and Tyres, subcontract supplier 0042 in value 2 of
        ' field 43, and VAT code 2 in value 2 of field 134.
        Dim card = String.Join("þ", Enumerable.Range(1, 134).Select(Function(i) If(i = 5, "ServiceýTyres", If(i = 7, "LýS", If(i = 8, "Oil changeýTyres", If(i = 43, "ý0042", If(i = 134, "ý2", "")))))))
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(),
              form As New frmAddOperationTablet(New PrideRel.DynamicArray With {.StringVal = card}, 2, 1)
            form.ShowDialog()
            ' Field 134 is still "ý2" after the form has closed.
            Assert.Equal("ý2", form.Jobcard.StringVal.Split("þ"c)(133))
        End Using
    End Sub

    ' A non-productive code added with OK is listed; the Add dialog then closed without OK adds nothing.
    <Fact>
    Public Sub ANonProductiveCodeDialogClosedWithoutOkAddsNothing()
        ' The code list starts empty.
        TestItems.Put("PROFILE.TABLES", "NON.PRODUCTIVE.CODES", "")
        Dim codes = 0
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If TypeOf f Is frmNonProductiveCode Then
                                                           codes += 1
                                                           ' The first Add dialog is filled with IDLE and OK is
                                                           ' pressed; the second is closed without OK.
                                                           If codes = 1 Then CType(f, frmNonProductiveCode).Description = "IDLE" : Press(f, "btnOk") Else f.Close()
                                                       Else
                                                           ' Setup presses Add at steps 0 and 1, then Close.
                                                           f.BeginInvoke(Sub() Press(f, If(n < 2, "btnAdd", "btnClose")))
                                                       End If
                                                       Return True
                                                   End Function, New List(Of String)),
              form As New frmNonProductiveSetup
            form.ShowDialog()
        End Using
        Dim dms As New DorleVo.clsDmsData
        dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Field 1 of the stored list holds only IDLE.
        Assert.Equal("IDLE", dms.record("Np").StringVal.Split("þ"c)(0))
    End Sub

    ' A new line opens on the tablet, its subcontract supplier box empty.
    <Fact>
    Public Sub OpensANewLineOnTheTablet()
        ' A 134-field card with one request and one line, and no supplier set.
        Dim card = String.Join("þ", Enumerable.Range(1, 134).Select(Function(i) If(i = 5, "Service", If(i = 7, "L", If(i = 8, "Oil change", "")))))
        Dim supplier As String = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f) supplier = CType(DmsPurchaseOrderTests.Member(f, "txtSubContractSupplier"), DorleVo.DmsAccountListTablet).Description),
              form As New frmAddOperationTablet(New PrideRel.DynamicArray With {.StringVal = card}, 1)
            form.ShowDialog()
        End Using
        ' The supplier box's description is empty.
        Assert.Equal("", supplier)
    End Sub
End Class
