' Drives the diary component end to end against a scripted server fixture, with each test logging
' in as staff 7 and then either calling the late-bound message object or opening forms from the
' main menu. Forms that open modally are handled by a driver or dialog handler that clicks buttons
' or closes them, so the calls return. Each test checks either the requests the fixture recorded
' or the records read back afterwards through clsDmsData. Records are strings whose fields are
' split on þ and whose values within a field are split on ý.
Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' DmsDiary (040): each opened as the main menu or the calling parts open it, through
' DmsDiary.Message loaded by name from DMSDiary.dll or the form the menu row names.
<Collection("DmsServer")>
Public Class DmsDiaryTests
    ''' <summary>
    ''' The fixture is shared by the DmsServer collection; its Answering scope supplies scripted
    ''' replies and records each call as a program-name and data pair.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>
    ''' Logs in first so the object is created under staff 7. It is returned as Object, so members
    ''' such as ViewMessages are resolved late-bound at run time.
    ''' </summary>
    Private Shared Function Diary() As Object
        NavigatorMainWindowTests.LogInStaff7()
        Return DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
    End Function

    ''' <summary>Each step posted to the form's message loop (see DmsManufacturerInterfacesTests.Drive).</summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        ' Each step is queued with BeginInvoke rather than run at once, so it executes inside the
        ' form's own message loop; the wrapper returns True straight away, before the step has
        ' run.
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               f.BeginInvoke(Sub() stepOf(f, n))
                                               Return True
                                           End Function, messages)
    End Function

    Private Shared Sub Click(f As Control, name As String)
        DmsPurchaseOrderTests.Child(Of Button)(f, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the record file/id through a fresh clsDmsData and returns its whole delimited string,
    ''' letting tests check what the forms actually saved.
    ''' </summary>
    Private Shared Function Stored(file As String, id As String) As String
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms.record("r").StringVal
    End Function

    <Fact>
    Public Sub ListsTheInboxAndSendsAnSmsWithTheUkPrefix()
        Dim msg = Diary()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.MESSAGE.LIST.V2", "M1ýANNA SMITHýBOBý12:00ýHelloý1"}}),
              driver = Drive(Function(f, n)
                                 ' The first frmMessage sends, and any other form is closed, so
                                 ' each modal form opened by these calls ends.
                                 If f.Name = "frmMessage" Then Click(f, "btnSend") Else f.Close()
                                 Return True
                             End Function, messages)
            msg.ViewMessages()
            ' Spaces are stripped to give 07700900123; the assertion below expects the sent number
            ' as 447700900123, with the leading 0 replaced by 44.
            msg.sendsms("07700 900123".Replace(" ", ""), "C9", "Your car is ready")
            ' The list request begins with the logged-in staff number 7.
            Assert.StartsWith("7þ1", answers.Calls.First(Function(c) c.Key = "WIN.MESSAGE.LIST.V2").Value)
            Assert.StartsWith("447700900123þYour car is readyþ", answers.Calls.Single(Function(c) c.Key = "WIN.SEND.SMS").Value)
        End Using
        ' Every test requires the list handed to Drive to remain empty once the forms are done.
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub SavesAToDoItemThatTheActivityListShows()
        Dim msg = Diary()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 CType(f, TalvoTia.frmDmsBase).dms.data("ToDo", 9) = "Ring Mr Jones"
                                 Click(f, "btnSave")
                                 Return True
                             End Function, messages)
            msg.CreateTask()
        End Using
        Assert.Empty(messages)
        Using list As New DmsDiary.ActivityList With {.Date = clsDmsData.Date(), .staffno = Extensions.Global.DmsUser.StaffNo}
            list.Start()
            ' The new task's reference is taken from the first row, and its second column reads
            ' 11, the same leading field the seeded task records below carry.
            Dim ref = list.data(1, 1)
            Assert.Equal("11", list.data(1, 2))
            Assert.Contains("Ring Mr Jones", Stored("MESSAGES", ref))
        End Using
    End Sub

    <Fact>
    Public Sub SearchesTheTelephoneBookAndAddsAPersonalEntry()
        Dim msg = Diary()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 Select Case f.Name
                                     Case "frmTelephoneBook"
                                         ' On the book's first step the search for Jones is made
                                         ' and Button1 clicked; on any later step the book is
                                         ' closed, which ends ViewTelephoneBook.
                                         If n = 0 Then
                                             DmsPurchaseOrderTests.Child(Of Control)(f, "Search").Text = "Jones"
                                             Click(f, "btnSearch")
                                             Click(f, "Button1")
                                         Else
                                             f.Close()
                                         End If
                                     Case "frmCreateTeleBookEntry"
                                         ' Field 1 of the new entry becomes the text that the
                                         ' final assertion expects at the start of personal record
                                         ' 1.
                                         CType(f, TalvoTia.frmDmsBase).dms.data("TelephoneEntry", 1) = "Jones Garage"
                                         Click(f, "Button1")
                                 End Select
                                 Return True
                             End Function, messages)
            msg.ViewTelephoneBook()
            ' The search request carries 0, the staff number, then the search text.
            Assert.StartsWith("0þ" & Extensions.Global.DmsUser.StaffNo & "þJones", answers.Calls.Single(Function(c) c.Key = "WIN.TELEPHONE.BOOK").Value)
        End Using
        Assert.Empty(messages)
        Assert.StartsWith("Jones Garage", Stored("TELEPHONE.BOOK,PERSONAL" & Extensions.Global.DmsUser.StaffNo, "1"))
    End Sub

    <Fact>
    Public Sub ShowsTheSalesmanAndDepartmentStatistics()
        NavigatorMainWindowTests.LogInStaff7()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            ' The stats form is shown modelessly, so the test must wait for both requests and
            ' close the form itself in Finally.
            Dim f = CType(DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.frmCrmStats", Nothing), Form)
            Try
                f.Show()
                ModalDialogs.WaitFor(Function() answers.Calls.Any(Function(c) c.Key = "WIN.SALES.DEPT.STATS"))
                ModalDialogs.WaitFor(Function() answers.Calls.Any(Function(c) c.Key = "WIN.CRM.SALESMAN.STATS"))
                Assert.Equal(Extensions.Global.DmsUser.StaffNo, answers.Calls.First(Function(c) c.Key = "WIN.CRM.SALESMAN.STATS").Value)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ' The Diary row: the diary opens on this week from its weekday 1, each day's panel
    ' asking for the user's entries of that day.
    <Fact>
    Public Sub TheDiaryRowShowsThisWeek()
        NavigatorMainWindowTests.LogInStaff7()
        ' Converts the day number in the second field of a request into a date by counting days
        ' from a fixed base date.
        Dim day = Function(data As String) New Date(1967, 12, 31).AddDays(CInt(data.Split("þ"c)(1)))
        ' (DayOfWeek + 6) Mod 7 counts days since Monday: on a Thursday, 4 gives 3, so the list
        ' runs from Today minus 3 through the following Sunday.
        Dim week = Enumerable.Range(0, 7).Select(Function(i) Today.AddDays(i - (Today.DayOfWeek + 6) Mod 7)).ToList()
        ' Only WIN.OCONV is answered. DW asks for a weekday with Monday as 1 and Sunday as 7, D2
        ' asks for dd/MM/yy, and anything else gets the full day name; other programs get Nothing.
        Using answers = _server.Answering(Function(prog, data) If(prog <> "WIN.OCONV", Nothing, If(data.StartsWith("DWþ"), CStr((day(data).DayOfWeek + 6) Mod 7 + 1), day(data).ToString(If(data.StartsWith("D2þ"), "dd/MM/yy", "dddd"))))),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build(),
              dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            ' Any modal dialog raised while the diary opens is closed, and none may appear.
            TalvoTiaMenuTests.Click(menu, "Diary")
            Assert.Empty(dialogs.Seen)
            Dim diary = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType().Name = "frmDiary")
            Try
                ' Headings txtHeading1 to txtHeading7 must show Monday through Sunday as "dddd
                ' dd/MM/yy".
                Assert.Equal(week.Select(Function(d) d.ToString("dddd dd/MM/yy")), Enumerable.Range(1, 7).Select(Function(i) DmsPurchaseOrderTests.Child(Of Control)(diary, "txtHeading" & i).Text))
                Dim asked = Function() answers.Calls.Where(Function(c) c.Key = "WIN.POPULATE.DIARY").Select(Function(c) c.Value).OrderBy(Function(v) v)
                ' The check waits for seven requests, and both sides are sorted, so the order in
                ' which the day panels ask does not matter.
                ModalDialogs.WaitFor(Function() asked().Count() = 7)
                Assert.Equal(week.Select(Function(d) "7þ" & d.ToString("dd/MM/yy")).OrderBy(Function(v) v), asked())
            Finally
                diary.Close()
            End Try
        End Using
    End Sub

    ' A demo booked for day 11501 and already confirmed once, opened again and saved.
    <Fact>
    Public Sub SavingADemoAgainKeepsItsDateAndOneConfirmation()
        Dim msg = Diary()
        Dim seed As New clsDmsData
        seed.createrecord("d", "MESSAGES", "9006", clsDmsData.ReadAction.ReadRecord)
        ' Field 2 holds the day 11501 as its second value and field 3 holds 36000 as its second
        ' value; 27 separators push 9006 into a later field.
        seed.record("d").StringVal = "3þþý11501þý36000" & New String("þ"c, 27) & "9006"
        seed.WriteRecord("d")
        seed.createrecord("h", "CUSTOMERS.INVOICES", "9006", clsDmsData.ReadAction.ReadRecord)
        ' The second field, 6, must come back unchanged after the save.
        seed.record("h").StringVal = "9006þ6"
        seed.WriteRecord("h")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 Click(f, "Button1")
                                 Return True
                             End Function, messages)
            msg.ViewDemoDiaryEntry("9006")
        End Using
        Assert.Empty(messages)
        Assert.Equal("11501", Stored("MESSAGES", "9006").Split("þ"c)(2).Split("ý"c)(1))
        Assert.Equal("6", Stored("CUSTOMERS.INVOICES", "9006").Split("þ"c)(1))
        ' Staff 7's index files the entry number with its sort key (11501 - 11500) * 3600 + 36000 / 60.
        Dim index = Stored("MESSAGES,INDEX", "7").Split("þ"c)
        ' The index keeps entry numbers in field 0 and sort keys in field 1 at matching positions:
        ' (11501 - 11500) * 3600 = 3600, plus 36000 / 60 = 600, gives 4200.
        Assert.Equal("4200", index(1).Split("ý"c)(Array.IndexOf(index(0).Split("ý"c), "9006")))
    End Sub

    ' The diary of this week; the heading of its third day is double-clicked.
    <Fact>
    Public Sub DoubleClickingADayHeadingOpensAnEntryForThatDay()
        NavigatorMainWindowTests.LogInStaff7()
        Dim day = Function(data As String) New Date(1967, 12, 31).AddDays(CInt(data.Split("þ"c)(1)))
        Dim wednesday = Today.AddDays(2 - (Today.DayOfWeek + 6) Mod 7)
        Dim opened As String = Nothing
        Using answers = _server.Answering(Function(prog, data) If(prog <> "WIN.OCONV", Nothing, If(data.StartsWith("DWþ"), CStr((day(data).DayOfWeek + 6) Mod 7 + 1), day(data).ToString(If(data.StartsWith("D2þ"), "dd/MM/yy", "dddd"))))),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build(),
              dialogs = ModalDialogs.Handle(Sub(d)
                                                ' The dialog handler records the day number in the
                                                ' new entry's field 3, value 2, before closing it,
                                                ' so the test can compare it afterwards.
                                                If TypeOf d Is TalvoTia.frmDmsBase Then opened = CType(d, TalvoTia.frmDmsBase).dms.data("DiaryEntry", 3, 2, 0)
                                                d.Close()
                                            End Sub)
            TalvoTiaMenuTests.Click(menu, "Diary")
            Dim diary = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType().Name = "frmDiary")
            Try
                Dim heading = DmsPurchaseOrderTests.Child(Of Control)(diary, "txtHeading3")
                ' OnDoubleClick is protected on Control, so reflection is used to raise the
                ' heading's DoubleClick event as a real double-click would.
                GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(heading, {EventArgs.Empty})
                ' The expected value is Wednesday's day count from the same base date the day
                ' lambda uses.
                Assert.Equal(CStr((wednesday - New Date(1967, 12, 31)).Days), opened)
            Finally
                diary.Close()
            End Try
        End Using
    End Sub

    ' A personal entry of the telephone book, found by a search and opened from its row.
    <Fact>
    Public Sub EditsAPersonalTelephoneEntryOpenedFromTheBook()
        Dim msg = Diary()
        Dim book = "TELEPHONE.BOOK,PERSONAL" & Extensions.Global.DmsUser.StaffNo
        Dim seed As New clsDmsData
        seed.createrecord("t", book, "8", clsDmsData.ReadAction.ReadRecord)
        seed.record("t").StringVal = "Jones Garage"
        seed.WriteRecord("t")
        Dim messages As New List(Of String), opened = False
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.TELEPHONE.BOOK", "IdýNameþ0ý100þ8ýJones Garage"}}),
              driver = Drive(Function(f, n)
                                 If f.Name = "frmCreateTeleBookEntry" Then
                                     ' Adds field 2 to the entry seeded as Jones Garage, giving
                                     ' the stored value Jones GarageþMr Jones.
                                     CType(f, TalvoTia.frmDmsBase).dms.data("TelephoneEntry", 2) = "Mr Jones"
                                     Click(f, "Button1")
                                 ElseIf n = 0 Then
                                     Click(f, "btnSearch")
                                 ElseIf opened Then
                                     f.Close()
                                 ElseIf DmsPurchaseOrderTests.Child(Of DmsTable)(f, "DmsTable1").RowCount > 0 Then
                                     opened = True
                                     f.GetType().GetMethod("DmsTable1_RowSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {1})
                                 End If
                                 Return True
                             End Function, messages)
            msg.ViewTelephoneBook()
        End Using
        Assert.Empty(messages)
        Assert.Equal("Jones GarageþMr Jones", Stored(book, "8"))
    End Sub

    ' An internal message sent with the answerback box ticked, then one with it clear.
    <Fact>
    Public Sub AnInternalMessageCarriesTheAnswerbackChoice()
        Dim msg = Diary()
        Dim messages As New List(Of String), ticked = True
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 CType(f, TalvoTia.frmDmsBase).dms.data("Message", 10) = "Ring me"
                                 CType(f, TalvoTia.frmDmsBase).dms.data("Message", 20) = "Int:12 BOB;"
                                 ' ticked is captured by the lambda, so setting it False between
                                 ' the two sends changes the second message only.
                                 DmsPurchaseOrderTests.Child(Of CheckBox)(f, "chkAnswerReqd").Checked = ticked
                                 Click(f, "btnSend")
                                 Return True
                             End Function, messages)
            msg.SendMessage()
            ticked = False
            msg.SendMessage()
            ' The fifth field of each send request is the answerback flag: 1 for the ticked send,
            ' then 0.
            Assert.Equal({"1", "0"}, answers.Calls.Where(Function(c) c.Key = "WIN.SEND.INTERNAL.MESSAGE").Select(Function(c) c.Value.Split("þ"c)(4)))
        End Using
        Assert.Empty(messages)
    End Sub

    ' Task 9101, filed for day 11502, moved to day 11505.
    <Fact>
    Public Sub ATaskGivenANewDueDateIsFiledAgainUnderIt()
        Dim msg = Diary()
        ' The task is filed under day 11502 with index key (11502 - 11500) * 3600 = 7200.
        TestItems.Put("MESSAGES", "9101", "11þþý11502þþþ7ý7þþþRing Mr Jones")
        TestItems.Put("MESSAGES,INDEX", "7", "9101þ7200")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 CType(f, TalvoTia.frmDmsBase).dms.data("ToDo", 3, 2) = "11505"
                                 Click(f, "btnSave")
                                 Return True
                             End Function, messages)
            msg.ViewTask("9101")
        End Using
        Assert.Empty(messages)
        Assert.Equal("11505", Stored("MESSAGES", "9101").Split("þ"c)(2).Split("ý"c)(1))
        ' (11505 - 11500) * 3600
        Assert.Equal("9101þ18000", Stored("MESSAGES,INDEX", "7"))
    End Sub

    ' Staff 7's index holds entry 9102, due later than task 9103, which is saved with its due day 11502.
    <Fact>
    Public Sub ASavedTaskIsFiledBesideTheEntriesAlreadyInTheIndex()
        Dim msg = Diary()
        TestItems.Put("MESSAGES", "9103", "11þþý11502þþþ7ý7þþþRing Mrs Smith")
        ' Entry 9102 has the key 999999, above the saved task's 7200.
        TestItems.Put("MESSAGES,INDEX", "7", "9102þ999999")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 Click(f, "btnSave")
                                 Return True
                             End Function, messages)
            msg.ViewTask("9103")
        End Using
        Assert.Empty(messages)
        ' The saved task is placed before 9102 in both fields, so the index stays in ascending key
        ' order: 7200 then 999999.
        Assert.Equal("9103ý9102þ7200ý999999", Stored("MESSAGES,INDEX", "7"))
    End Sub

End Class
