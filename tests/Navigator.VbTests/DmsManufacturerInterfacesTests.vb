' Tests the manufacturer-interface screens by opening each one as the main menu would, or through
' the Interfaces class as the job card does. Meanwhile a fake DMS server answers named calls and
' records what the screen sent. Each test first sets the logged-in user's licence codes and then
' uses Drive to act on every dialog that appears, filling fields, clicking buttons or closing it,
' while message boxes are collected in a list. Assertions check the recorded server calls, files
' written to the temp documents folder, stored parameter records and the collected messages. Some
' tests also run local HTTP or TCP listeners for screens that call outside services.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports DmsManufacturerInterfaces
Imports DorleVo
Imports Navigator.Core.Common.Helpers
Imports Xunit

' DmsManufacturerInterfaces (043): each screen opened as its main-menu row opens it
' (the row's class and method, with the user holding the row's licence), or, for the workshop
' screens, through Interfaces as the job card (017) does.
<Collection("DmsServer")>
Public Class DmsManufacturerInterfacesTests
    ''' <summary>
    ''' Shared DMS server from the collection fixture; Answering sets canned replies for named calls
    ''' and exposes the calls made as key and value pairs.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        ' Runs before every test, because xUnit builds a new instance of the class for each test.
        LocalFolders.Prepare()
    End Sub

    ''' <summary>The user as a login with these licences leaves it; the base forms' shared user made again.</summary>
    Private Shared Sub Licensed(ParamArray codes As String())
        NavigatorMainWindowTests.LogInStaff7()
        ' The codes are joined with þ into one licence string; with no codes the licence is empty,
        ' which the unlicensed tests rely on.
        Extensions.Global.DmsUser.Licence = String.Join("þ", codes)
        ' The base form keeps its user in a private shared property; clearing it makes the next
        ' form build its user again from the licence just set.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it (a form row shown modally); False when the item is disabled.</summary>
    Private Shared Function OpenFromMenu(caption As String) As Boolean
        ' A fresh menu is built on every call, so whether an item is enabled reflects the licence
        ' set just before.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            If Not item.Enabled Then Return False
            ' Each item's Tag holds the menu row as a named tuple; the cast fails if the tuple's
            ' shape changes.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsManufacturerInterfaces.dll", row.DllFile)
            ' The class is looked up by name in the interfaces assembly, and passing True makes a
            ' wrong name throw rather than give Nothing.
            Dim target = Activator.CreateInstance(GetType(Interfaces).Assembly.GetType(row.ClassName, True))
            ' A row with no method names a form, which is shown modally and disposed; otherwise
            ' the named method is called late-bound on the new instance and opens its own screen.
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
            Else
                CallByName(target, row.Method, CallType.Method)
            End If
        End Using
        ' True only means the item was enabled and run; the caller checks what the screen actually
        ' did.
        Return True
    End Function

    ''' <summary>
    ''' As DmsPurchaseOrderTests.Drive, each step posted to the form's message loop: a dialog the step opens
    ''' then runs outside the timer's tick, so the timer still ticks (under Mono a timer does not tick again
    ''' while its handler is running) and handles that dialog.
    ''' </summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        ' The wrapped step always reports True, so the step's own Boolean result is not passed on
        ' to the driver.
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               f.BeginInvoke(Sub() stepOf(f, n))
                                               Return True
                                           End Function, messages)
    End Function

    Private Shared Sub Click(f As Control, name As String)
        DmsPurchaseOrderTests.Child(Of Button)(f, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the record straight from the file through a new data object, so the assertion sees
    ''' what was saved rather than what a form holds.
    ''' </summary>
    Private Shared Function Stored(file As String, id As String) As String
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms.record("r").StringVal
    End Function

    <Fact>
    Public Sub SavesTheBumperSettingsOfTheBranch()
        Licensed()
        Dim messages As New List(Of String)
        ' The GET reply supplies the values the form should send back unchanged when it saves.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"BUMPER.SETTINGS", "1þGETþACC1ýINT1ý10ýKEYýSECRET"}}),
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmBumperSettings Then Click(f, "SimpleButton3")
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Bumper Settings"))
            ' Saving must first read with GET and then send SET followed by exactly the values the
            ' GET returned.
            Assert.Equal({"1þGET", "1þSETþACC1ýINT1ý10ýKEYýSECRET"}, answers.Calls.Where(Function(c) c.Key = "BUMPER.SETTINGS").Select(Function(c) c.Value))
        End Using
    End Sub

    <Fact>
    Public Sub RefusesAPercentageThatIsNotAWholeNumber()
        Licensed()
        Dim seen As New List(Of String)
        ' The percentage arrives as 12.5, which the form must refuse to save.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"BUMPER.SETTINGS", "1þGETþACC1ýINT1ý12.5ýKEYýSECRET"}}),
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmBumperSettings Then
                                     ' The first tick presses save, and later ticks on the
                                     ' settings form close it; any other form is a message box
                                     ' whose caption is recorded before it is closed.
                                     If n = 0 Then Click(f, "SimpleButton3") Else f.Close()
                                 Else
                                     seen.Add(f.Text)
                                     f.Close()
                                 End If
                                 Return True
                             End Function, seen)
            OpenFromMenu("Bumper Settings")
            ' Only the initial GET reaches the server; no SET is sent for the refused value.
            Assert.Single(answers.Calls.Where(Function(c) c.Key = "BUMPER.SETTINGS"))
        End Using
        Assert.Equal({"Error!"}, seen)
    End Sub

    <Fact>
    Public Sub ChecksFordFieldServiceAlertsForAVin()
        ' Both the make code and the alert code are licensed here, unlike the test that follows.
        Licensed("Ford", "FORDFSA")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.FORD.FSA.CALL", "R1ýBonnet lockþERRORýService busy"}}),
              driver = Drive(Function(f, n)
                                 If n = 0 Then
                                     ' The VIN goes into the first value of the history field
                                     ' before the check is clicked, and it becomes the whole value
                                     ' of the server call.
                                     CType(f, TalvoTia.frmDmsBase).dms.data("fsaHistory", 1) = "WF0AXXGCDA1234567"
                                     Click(f, "CheckAlertsButton")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Ford FSA Utilities"))
            Assert.Equal("WF0AXXGCDA1234567", answers.Calls.Single(Function(c) c.Key = "WIN.FORD.FSA.CALL").Value)
        End Using
        ' The reply's first field gives the code and description, joined by a space after Code:,
        ' and the second value of the second field becomes the Response line; each line ends with
        ' a new line.
        Assert.Equal({"Code: R1 Bonnet lock" & vbNewLine & "Response: Service busy" & vbNewLine}, messages)
    End Sub

    <Fact>
    Public Sub AskNoAlertsWithoutTheFordFsaLicence()
        ' Only the make code is licensed, without the alert code, so the check must stop before
        ' any server call or message.
        Licensed("Ford")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If n = 0 Then
                                     CType(f, TalvoTia.frmDmsBase).dms.data("fsaHistory", 1) = "WF0AXXGCDA1234567"
                                     Click(f, "CheckAlertsButton")
                                 End If
                                 f.Close()
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Ford FSA Utilities"))
            Assert.DoesNotContain(answers.Calls, Function(c) c.Key = "WIN.FORD.FSA.CALL")
        End Using
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub SendsTheVolkswagenItmasFile()
        Licensed("Volkswagen")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.VW.NEW.ITMAS.PHANTOM", "ITMAS file sent"}}),
              driver = Drive(Function(f, n)
                                 Click(f, "btnItmas")
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Volkswagen ITMAS"))
            ' The call is sent with the value 1þ7 although nothing was typed on the screen.
            Assert.Equal("1þ7", answers.Calls.Single(Function(c) c.Key = "WIN.VW.NEW.ITMAS.PHANTOM").Value)
        End Using
        ' The reply text is shown unchanged as the only message.
        Assert.Equal({"ITMAS file sent"}, messages)
    End Sub

    <Fact>
    Public Sub ExportsTheFiatDealerPartsFile()
        Licensed("Fiat")
        Dim file = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "DealerParts.txt")
        ' Deleting the file first means the ReadAllText below proves that this run wrote it.
        IO.File.Delete(file)
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.EXPORT.FIAT.PART.LIST", "P1,10þP2,4"}}),
              driver = Drive(Function(f, n)
                                 If TypeOf f Is frmFiatPartsExport Then
                                     ' Only the first tick on the export form enters the dealer
                                     ' code and runs the export; later ticks leave the form alone,
                                     ' while message boxes are closed.
                                     If n > 0 Then Return True
                                     CType(f, TalvoTia.frmDmsBase).dms.data("Data", 1) = "F123"
                                     Click(f, "btnRun")
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Fiat Parts Export"))
            ' The dealer code F123 is sent as the first field, followed by three empty fields and
            ' then 1.
            Assert.Equal("F123þþþþ1", answers.Calls.Single(Function(c) c.Key = "WIN.EXPORT.FIAT.PART.LIST").Value)
        End Using
        ' Each þ-separated field of the reply becomes one line of the file ending in CRLF, so
        ' P1,10 and P2,4 give two lines.
        Assert.Equal("P1,10" & vbCrLf & "P2,4" & vbCrLf, IO.File.ReadAllText(file))
        ' The dealer code is also saved at the start of the export's parameter record, so the next
        ' run can propose it.
        Assert.StartsWith("F123", Stored("PARAMETERS", "FIAT.PARTS.EXPORT.1"))
    End Sub

    <Fact>
    Public Sub SavesTheTickedPeugeotBrands()
        Licensed("PSA")
        Dim messages As New List(Of String)
        ' The load reply holds the dealer in field 1 and an already chosen brand in field 3.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.PSA.SETUP.LOAD", "DLR9þþPEUGEOT"}}),
              driver = Drive(Function(f, n)
                                 DmsPurchaseOrderTests.Child(Of CheckedListBox)(f, "CheckedListBoxControl1").SetItemCheckState(0, CheckState.Checked)
                                 Click(f, "btnSave")
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Peugeot Setup"))
            ' The saved value holds the dealer, then 1, then the first list item, now ticked,
            ' together with the brand from the load, joined by ü.
            Assert.Equal("DLR9þ1þCITROENüPEUGEOT", answers.Calls.Single(Function(c) c.Key = "WIN.PSA.SETUP.SAVE").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AddsAFordLabourCodeToTheJobCard()
        Licensed("Ford")
        Dim added As New List(Of String)
        ' The labour reply gives a flag, a description, a code and a time, in that field order.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.FORD.LABOUR.GET", "1þFRONT BRAKE PADSþ12A34þ80"}})
            Dim man As New Interfaces
            AddHandler man.AddJob, Sub(code, time, description) added.AddRange({code, time, description})
            ' The job card is a dynamic array whose first field is C100; with the make licensed,
            ' three tabs come back.
            Dim tabs = man.ServiceJobPageTabs(New PrideRel.DynamicArray With {.StringVal = "C100"})
            Assert.Equal({"Ford Fixed Content Job", "Ford Labour Codes", "Ford Vin Level Menu"}, tabs.Select(Function(t) t.Text))
            ' The labour screen is the single control of its type inside the second tab.
            Dim labour = tabs(1).Controls.OfType(Of frmFordLabourCodes).Single()
            labour.dms.data("Request", 1) = "LON14"
            Click(labour, "SubmitLabourCodeButton")
            Click(labour, "btnAddJob")
            ' The request code typed into the first value of Request is the whole value of the
            ' server call.
            Assert.Equal("LON14", answers.Calls.Single(Function(c) c.Key = "WIN.FORD.LABOUR.GET").Value)
        End Using
        ' AddJob passes code, time and description in that order, and the time 80 from the reply
        ' comes out as 0.80.
        Assert.Equal({"12A34", "0.80", "FRONT BRAKE PADS"}, added)
        Licensed()
        ' With no licence codes no tab list is built at all, and Nothing comes back.
        Assert.Null(New Interfaces().ServiceJobPageTabs(New PrideRel.DynamicArray With {.StringVal = "C100"}))
    End Sub

    <Fact>
    Public Sub ExportsAKiaStockOrderOfTheLicensedFranchise()
        Licensed("Kia")
        Dim rows As New List(Of String), messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.PARTS.STOCK.ORDER.EXPORT.KIA", "P1,2"}}),
              driver = Drive(Function(f, n)
                                 ' On the export form the first tick records every row's first
                                 ' column and then invokes the private row handler for row 1, as a
                                 ' click on that row would; any other form is a message box and is
                                 ' closed.
                                 If f.GetType().Name = "frmExportStockOrder" Then
                                     If n > 0 Then Return True
                                     Dim table = DmsPurchaseOrderTests.Child(Of DmsTable)(f, "exportStockOrderTable")
                                     For r = 1 To table.RowCount : rows.Add(table.Data(r, 1, 1)) : Next
                                     f.GetType().GetMethod("ExportStockOrderTable_RowSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {1})
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            Call New Interfaces().exportStockOrder("SO12")
            ' The order number SO12 goes out as the first field of the export call.
            Assert.Equal("SO12þ1", answers.Calls.Single(Function(c) c.Key = "WIN.PARTS.STOCK.ORDER.EXPORT.KIA").Value)
        End Using
        ' The table offers the two order types of the licensed franchise, in this order.
        Assert.Equal({"Kia/Hyundai Standard", "Kia/Hyundai Warranty"}, rows)
    End Sub

    <Fact>
    Public Sub WritesTheKiaCsiFileAndProposesTheNextWeek()
        Licensed("Kia")
        ' The stored parameter holds dealer D123 in field 1 and two numbers in fields 3 and 4.
        TestItems.Put("PARAMETERS", "KIA.CSI.EXPORT.1", "D123þþ100þ106")
        ' The file name carries the dealer code and today's date, so the test builds it the same
        ' way to find the file.
        Dim file = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, String.Format("CSIAFTERSALES_D123{0:yyyyMMdd}.csv", Now))
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.KIA.EXTRACT.CSI", "A,1þB,2"}}),
              driver = Drive(Function(f, n)
                                 Click(f, "btnRun")
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Kia CSI Export"))
            ' Fields 3 and 4 each move on by 7, from 100 to 107 and from 106 to 113, and a
            ' trailing 1 is added for the call.
            Assert.Equal("D123þþ107þ113þ1", answers.Calls.Single(Function(c) c.Key = "WIN.KIA.EXTRACT.CSI").Value)
        End Using
        Assert.Equal("A,1" & vbCrLf & "B,2" & vbCrLf, IO.File.ReadAllText(file))
        ' The advanced numbers are written back without the trailing 1, ready to be proposed on
        ' the next run.
        Assert.Equal("D123þþ107þ113", Stored("PARAMETERS", "KIA.CSI.EXPORT.1"))
    End Sub

    <Fact>
    Public Sub SavesThePolkExportOfTheBranch()
        Licensed()
        Dim messages As New List(Of String)
        Using driver = Drive(Function(f, n)
                                 ' Sets the second value of the second field of the export table
                                 ' before saving.
                                 CType(f, TalvoTia.frmDmsBase).dms.data("Polk", 2, 2) = "DEALER9"
                                 Click(f, "btnSave")
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Polk Setup"))
        End Using
        ' The saved record starts with TUPEXPORT, followed by a folder under the server root and,
        ' after ý, the dealer code that was typed.
        Assert.Equal("TUPEXPORTþ" & Path.Combine(FolderHelper.ServerRootFolder(), "polk") & "ýDEALER9", Stored("PARAMETERS", "EXPORT.POLK.1"))
    End Sub

    <Fact>
    Public Sub AutoTraderLeads_ShowsTheLeadsSendsAMessageAndSetsAStatus()
        Licensed("AUTOTRADER")
        ' The same lead text serves as both the summary entry and the single-lead reply, so both
        ' describe L1.
        Const lead = "{""id"":""L1"",""retailerId"":""10012345"",""status"":""New"",""createdDate"":""2024-05-01T09:30:00Z"",""updatedDate"":""2024-05-01T09:30:00Z"",""contact"":{""firstName"":""Jane"",""surname"":""Smith"",""telephone"":""07700900123""},""advert"":{""stockReference"":""S100"",""vehicle"":{""make"":""Ford"",""model"":""Focus"",""derivative"":""1.0 EcoBoost Titanium"",""vrm"":""AB12CDE""}}}"
        ' Replies are keyed by HTTP method and path; a request missing from this table finds no
        ' reply and fails inside the server task.
        Dim replies As New Dictionary(Of String, String) From {
            {"GET /service/leads-v1/leads/summary", "{""results"":[" & lead & ",{""id"":""L2"",""status"":""In Progress"",""createdDate"":""2024-05-02T14:00:00Z"",""updatedDate"":""2024-05-03T10:00:00Z"",""contact"":{""firstName"":""Tom"",""surname"":""Jones"",""telephone"":""07700900456""},""advert"":{""stockReference"":""S200"",""vehicle"":{""make"":""Kia"",""model"":""Ceed"",""derivative"":""1.5 T-GDi GT-Line"",""vrm"":""CD34EFG""}}}],""pager"":{""size"":20,""totalElements"":2,""totalPages"":1,""number"":0}}"},
            {"GET /service/leads-v1/leads/L1", lead},
            {"GET /service/leads-v1/leads/L1/messages", "[{""payload"":{""type"":""text"",""content"":""Is it still available?""},""sender"":""consumer"",""createdDate"":""2024-05-01T09:30:00Z""}]"},
            {"POST /service/leads-v1/leads/L1/messages", "{""sender"":""retailer"",""payload"":{""type"":""text"",""content"":""Yes, come and see it""}}"},
            {"PUT /service/leads-v1/leads/L1/status", ""}}
        Dim url = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/", requests As New List(Of String), listener As New Net.HttpListener
        listener.Prefixes.Add(url)
        listener.Start()
        ' Runs until the listener is closed, when GetContext throws and the loop returns; each
        ' request is logged as method, path, Authorization header and body.
        Task.Run(Sub()
                     While listener.IsListening
                         Dim ctx As Net.HttpListenerContext
                         Try
                             ctx = listener.GetContext()
                         Catch
                             Return
                         End Try
                         Dim key = ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath
                         ' The log is locked because it is filled on this task while the test
                         ' reads it afterwards.
                         SyncLock requests
                             requests.Add($"{key} {ctx.Request.Headers("Authorization")} {New StreamReader(ctx.Request.InputStream).ReadToEnd()}")
                         End SyncLock
                         Dim bytes = Text.Encoding.UTF8.GetBytes(replies(key))
                         ctx.Response.ContentType = "application/json"
                         ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                         ctx.Response.Close()
                     End While
                 End Sub)
        ' Points the screen at this listener; the Finally block below sets the fixed address
        ' again.
        TestSettings.Of("DmsManufacturerInterfaces")("AutoTraderLeadsApiUrl") = url
        ' The grid views are private members of the form, so they are fetched by name and cast to
        ' the column view type.
        Dim view = Function(f As Form, name As String) CType(DmsPurchaseOrderTests.Member(f, name), DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim shown As New List(Of String), messages As New List(Of String)
        Try
            ' The token call's reply gives tok7 as its first field, and tok7 must come back as the
            ' Bearer token on every request.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.JWT.TOKEN", "tok7þ2030-01-01T00:00:00Z"}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           Select Case n
                                                               Case 0
                                                                   ' The first step waits until the messages grid has
                                                                   ' rows, which means the leads and the first lead's
                                                                   ' messages have loaded.
                                                                   If view(f, "gvMessages").RowCount = 0 Then Return False
                                                                   shown.AddRange({CStr(view(f, "gvLeads").GetRowCellValue(0, "Surname")), CStr(view(f, "gvLeads").GetRowCellValue(1, "Surname")), CStr(view(f, "gvMessages").GetRowCellValue(0, "Content"))})
                                                                   DmsPurchaseOrderTests.Child(Of Control)(f, "txtMessage").Text = "Yes, come and see it"
                                                                   Click(f, "btnSend")
                                                               Case 1
                                                                   ' Each later step waits for the previous action's
                                                                   ' confirmation message before doing the next.
                                                                   If messages.Count < 1 Then Return False
                                                                   CType(DmsPurchaseOrderTests.Member(f, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).EditValue = "In Progress"
                                                                   Click(f, "btnStatus")
                                                               Case Else
                                                                   If messages.Count < 2 Then Return False
                                                                   f.Close()
                                                           End Select
                                                           Return True
                                                       End Function, messages)
                Assert.True(OpenFromMenu("AutoTrader Leads API"))
            End Using
        Finally
            TestSettings.Of("DmsManufacturerInterfaces")("AutoTraderLeadsApiUrl") = "https://api-sandbox.autotrader.co.uk/"
            listener.Close()
        End Try
        Assert.Equal({"Smith", "Jones", "Is it still available?"}, shown)
        ' The order shows the screen loads the summary, then the first lead and its messages, then
        ' posts the typed message as JSON and puts the status as plain text.
        Assert.Equal({"GET /service/leads-v1/leads/summary Bearer tok7 ",
                      "GET /service/leads-v1/leads/L1 Bearer tok7 ",
                      "GET /service/leads-v1/leads/L1/messages Bearer tok7 ",
                      "POST /service/leads-v1/leads/L1/messages Bearer tok7 {""sender"":""retailer"",""payload"":{""type"":""text"",""content"":""Yes, come and see it""}}",
                      "PUT /service/leads-v1/leads/L1/status Bearer tok7 In Progress"}, requests)
        Assert.Equal({"Message created Successfully", "Status Updated Successfully"}, messages)
    End Sub

    <Fact>
    Public Sub MenuEnablesTheManufacturerItemsOfTheLicensedMakesOnly()
        Licensed("Ford")
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' Enablement follows the licence: an item for the licensed make is on, an item for
            ' another make is off, and an item tied to no make stays on.
            Dim enabled = Function(caption As String) menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption).Enabled
            Assert.True(enabled("Ford Reports"))
            Assert.False(enabled("Kia CSI Export"))
            Assert.True(enabled("Polk Setup"))
        End Using
    End Sub

    <Fact>
    Public Sub AutoTraderLeads_ReportsAMessageTheServiceRefused()
        Licensed("AUTOTRADER")
        ' This lead has only a surname and no advert, so the screen must load with those parts
        ' missing.
        Const lead = "{""id"":""L1"",""status"":""New"",""createdDate"":""2024-05-01T09:30:00Z"",""updatedDate"":""2024-05-01T09:30:00Z"",""contact"":{""surname"":""Smith""}}"
        Dim replies As New Dictionary(Of String, String) From {
            {"GET /service/leads-v1/leads/summary", "{""results"":[" & lead & "]}"},
            {"GET /service/leads-v1/leads/L1", lead},
            {"GET /service/leads-v1/leads/L1/messages", "[{""payload"":{""type"":""text"",""content"":""Still for sale?""},""sender"":""consumer"",""createdDate"":""2024-05-01T09:30:00Z""}]"},
            {"POST /service/leads-v1/leads/L1/messages", "{""errorCode"":""LEAD_CLOSED"",""errorMessage"":""The lead is closed""}"}}
        Dim url = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/", listener As New Net.HttpListener
        listener.Prefixes.Add(url)
        listener.Start()
        Task.Run(Sub()
                     While listener.IsListening
                         Try
                             Dim ctx = listener.GetContext()
                             ' Any failure, including GetContext after Close, ends the serving
                             ' loop.
                             Dim bytes = Text.Encoding.UTF8.GetBytes(replies(ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath))
                             ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                             ctx.Response.Close()
                         Catch
                             Return
                         End Try
                     End While
                 End Sub)
        TestSettings.Of("DmsManufacturerInterfaces")("AutoTraderLeadsApiUrl") = url
        Dim messages As New List(Of String)
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.JWT.TOKEN", "tok7þ2030-01-01T00:00:00Z"}}),
                  driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                           If n = 0 Then
                                                               If CType(DmsPurchaseOrderTests.Member(f, "gvMessages"), DevExpress.XtraGrid.Views.Base.ColumnView).RowCount = 0 Then Return False
                                                               DmsPurchaseOrderTests.Child(Of Control)(f, "txtMessage").Text = "Yes"
                                                               Click(f, "btnSend")
                                                           Else
                                                               If messages.Count < 1 Then Return False
                                                               f.Close()
                                                           End If
                                                           Return True
                                                       End Function, messages)
                Assert.True(OpenFromMenu("AutoTrader Leads API"))
            End Using
        Finally
            TestSettings.Of("DmsManufacturerInterfaces")("AutoTraderLeadsApiUrl") = "https://api-sandbox.autotrader.co.uk/"
            listener.Close()
        End Try
        ' Only the service's errorMessage text is shown for the refused post.
        Assert.Equal({"The lead is closed"}, messages)
    End Sub

    <Fact>
    Public Sub Force24Setup_KeepsTheNewGapDialogOpenWhenItsBoxesAreEmpty()
        Licensed("FORCE24")
        Dim gap As Form = Nothing, messages As New List(Of String)
        Using driver = Drive(Function(f, n)
                                 If TypeOf f Is frmAddGap Then
                                     gap = f
                                     ' On the new-gap dialog the first tick saves with empty
                                     ' boxes, and the next tick closes it.
                                     If n = 0 Then Click(f, "btnSave") Else f.Close()
                                 ElseIf n = 0 Then
                                     ' On the setup form the first tick calls the private add-gap
                                     ' handler by reflection to open the dialog.
                                     f.GetType().GetMethod("btnAddGap_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                                 Else
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Force24 Setup"))
        End Using
        Assert.Equal({"Cannot save empty fields"}, messages)
        ' The dialog ends with a Cancel result, so the refused save did not close it as accepted.
        Assert.Equal(DialogResult.Cancel, gap.DialogResult)
    End Sub

    <Fact>
    Public Sub CapNvdCosts_DeletesNoModelOfAManufacturerChosenAfterARowWasClicked()
        Licensed("CAP_HPI_NVD")
        Dim messages As New List(Of String)
        ' The settings reply holds two models, joined by ü, in field 8.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CAP.NVD.COSTS.SETTINGS.GET", "CARþSRVþþþþþþFOCUSüFIESTA"}, {"WIN.CAP.NVD.COSTS.SETTINGS.SET", "1"}}),
              driver = Drive(Function(f, n)
                                 If Not TypeOf f Is FrmCapNvdCostsTableSettings Then
                                     f.Close()
                                     Return True
                                 End If
                                 Dim lue = CType(DmsPurchaseOrderTests.Member(f, "LueManufacturer"), DevExpress.XtraEditors.LookUpEdit)
                                 ' Field 2 reading SRV shows that the settings reply has been
                                 ' loaded into the form.
                                 Dim loaded = CType(f, TalvoTia.frmDmsBase).dms.data("setting", 2) = "SRV"
                                 Select Case n
                                     Case 0
                                         ' The manufacturer list is filled here with two entries
                                         ' so that choosing 10 and then 20 is possible.
                                         lue.Properties.DataSource = New Dictionary(Of String, String) From {{"10", "FORD"}, {"20", "KIA"}}
                                         lue.EditValue = "10"
                                     Case 1
                                         If Not loaded Then Return False
                                         ' A model row is clicked first and the manufacturer
                                         ' changed after it, so the delete that follows must not
                                         ' remove a model of the earlier choice.
                                         f.GetType().GetMethod("RptModels_RowClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {1})
                                         lue.EditValue = "20"
                                     Case 2
                                         If Not loaded Then Return False
                                         Click(f, "BtnDelete")
                                         Click(f, "btnSave")
                                     Case Else
                                         f.Close()
                                 End Select
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("CAP NVD Costs Settings"))
            ' Both models still appear in what is saved.
            Assert.Contains("FOCUSüFIESTA", answers.Calls.Single(Function(c) c.Key = "WIN.CAP.NVD.COSTS.SETTINGS.SET").Value)
        End Using
    End Sub

    <Fact>
    Public Sub FordFixedContentJob_AddsNoJobAfterACodeTheServerRejects()
        Licensed("Ford")
        Dim added As New List(Of String), messages As New List(Of String)
        ' The reply table stays mutable, so changing an entry later gives the next call a
        ' different answer.
        Dim replies As New Dictionary(Of String, String) From {{"WIN.FORD.FCJ.GET", "FCJ1þBRAKES"}}
        ' This driver does nothing to the forms; it only gathers the messages.
        Using answers = _server.Answering(replies), driver = Drive(Function(f, n) True, messages)
            Dim man As New Interfaces
            AddHandler man.AddJobs, Sub(lines) added.Add(lines.StringVal)
            ' The fixed-content job screen sits in the first tab of the job card.
            Dim fcj = man.ServiceJobPageTabs(New PrideRel.DynamicArray With {.StringVal = "C100"})(0).Controls.OfType(Of frmFordFCJ).Single()
            fcj.dms.data("FcjData", 1) = "FCJ1"
            Click(fcj, "DmsButton1")
            ' The second lookup is answered with the flag 0 and a reason, which is shown as Error:
            ' followed by the reason.
            replies("WIN.FORD.FCJ.GET") = "0þUnknown code"
            fcj.dms.data("FcjData", 1) = "FCJ9"
            Click(fcj, "DmsButton1")
            Click(fcj, "btnAddJob")
        End Using
        Assert.Equal({"Error: Unknown code"}, messages)
        ' After the rejected code no job is added, even though an earlier code was accepted.
        Assert.Empty(added)
    End Sub

    <Fact>
    Public Sub MitsubishiWarrantyLine_KeepsTheServiceLabourRateItHolds()
        Licensed("Mitsubishi")
        TestItems.Put("MODEL.DATA", "MAKES", "MITSUBISHI")
        ' The stored rate 6000 differs from the 4500 on the line, so the assertion can tell which
        ' value was kept.
        TestItems.Put("PARAMETERS", "MITSUBISHI.WARRANTY.PARAMS.1", "6000")
        ' With 132 elements, card(41) becomes field 42 and card(131) becomes field 132 once they
        ' are joined by þ.
        Dim card = Enumerable.Repeat("", 132).ToArray()
        card(41) = "1.0"
        card(131) = "4500"
        Dim line As PrideRel.DynamicArray
        Using driver = Drive(Function(f, n)
                                 Click(f, "btnOk")
                                 Return True
                             End Function, New List(Of String))
            line = New Interfaces().ServiceWarrantyCostJobLine(New PrideRel.DynamicArray With {.StringVal = String.Join("þ", card)}, 1, 1)
        End Using
        ' Field 132 must still hold the line's own 4500.
        Assert.Equal("4500", line.Extract(132, 1, 1))
    End Sub

    <Fact>
    Public Sub GForcesSetup_SavesTheFilenameApartFromTheLogin()
        Licensed()
        ' Only the fourth field is edited on the form; the first three must come back unchanged.
        TestItems.Put("PARAMETERS", "GFORCE.IMPORT.PARAMS.1", "ftp.example.comþdealer1þsecretþstock.csv")
        Using driver = Drive(Function(f, n)
                                 CType(DmsPurchaseOrderTests.Member(f, "DmsTextBox4"), DmsTextBox).Text = "stock2.csv"
                                 Click(f, "btnSave")
                                 f.Close()
                                 Return True
                             End Function, New List(Of String))
            Assert.True(OpenFromMenu("GForces Setup"))
        End Using
        Assert.Equal("ftp.example.comþdealer1þsecretþstock2.csv", Stored("PARAMETERS", "GFORCE.IMPORT.PARAMS.1"))
    End Sub

    <Fact>
    Public Sub RenaultJobsTabComesFromABuildRecordThatArrivesInTwoParts()
        Licensed("Renault")
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        ' Fields 2 and 3 of the parameter give the host and port of the local listener.
        TestItems.Put("PARAMETERS", "RENAULT.MCS.1", "þ127.0.0.1þ" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
        Dim served = Task.Run(Sub()
                                  Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                      Dim request(4095) As Byte
                                      stream.Read(request, 0, request.Length)
                                      ' The reply is written in two parts half a second apart, so
                                      ' the reader has to go on reading after the first part for
                                      ' the tab to appear.
                                      For Each part In {"<A2A><?xml version=""1.0""?><Reply>", "<TAPV>XB1</TAPV></Reply></A2>"}
                                          stream.Write(Text.Encoding.ASCII.GetBytes(part), 0, part.Length)
                                          Threading.Thread.Sleep(500)
                                      Next
                                  End Using
                              End Sub)
        ' With 45 separators, the make name lands in field 46 of the job card.
        Dim tabs = New Interfaces().ServiceJobPageTabs(New PrideRel.DynamicArray With {.StringVal = New String("þ"c, 45) & "RENAULT"})
        served.Wait(5000)
        listener.Stop()
        Assert.Equal({"Renault Jobs"}, tabs.Select(Function(t) t.Text))
    End Sub

    <Fact>
    Public Sub RenaultBuildRecordKeepsTheGearboxNumberBesideTheRegistrationDate()
        Licensed("Renault")
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        TestItems.Put("PARAMETERS", "RENAULT.MCS.1", "þ127.0.0.1þ" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
        Dim served = Task.Run(Sub()
                                  Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                      Dim request(4095) As Byte
                                      stream.Read(request, 0, request.Length)
                                      Dim reply = "<A2A><?xml version=""1.0""?><Reply><TAPV>XB1</TAPV><NumeroDeBoite>JR5123</NumeroDeBoite><DateImmatriculation>2019-03-15</DateImmatriculation></Reply></A2>"
                                      stream.Write(Text.Encoding.ASCII.GetBytes(reply), 0, reply.Length)
                                  End Using
                              End Sub)
        ' With 132 separators, the VIN lands in field 133 of the job card.
        Dim renault As New Renault With {.Jobcard = New PrideRel.DynamicArray With {.StringVal = New String("þ"c, 132) & "VF1AB000123456789"}}
        renault.BvmCheck()
        served.Wait(5000)
        listener.Stop()
        ' The gearbox number lands in value 7 of field 137, and the registration date in value 5
        ' as the day count computed below.
        Assert.Equal("JR5123", renault.Jobcard.Extract(137, 7))
        Assert.Equal(DateDiff(DateInterval.Day, New Date(1967, 12, 31), New Date(2019, 3, 15)).ToString, renault.Jobcard.Extract(137, 5))
    End Sub

    <Fact>
    Public Sub RenaultWarrantyLineOffersTheCausalPartTheUserTyped()
        Licensed("Renault")
        TestItems.Put("MODEL.DATA", "MAKES", "RENAULT")
        Dim offered As String() = Nothing, messages As New List(Of String)
        Using driver = Drive(Function(f, n)
                                 If TypeOf f Is frmDmsPopup Then
                                     ' The popup answers the part prompt with a typed part number.
                                     DmsPurchaseOrderTests.Child(Of Control)(f, "TextBox1").Text = "7701206343"
                                     Click(f, "btnOk")
                                 ElseIf n = 0 Then
                                     Click(f, "btnOtherPart")
                                 Else
                                     offered = DmsPurchaseOrderTests.Child(Of DmsLookup)(f, "txtCausalPart").Value
                                     f.Close()
                                 End If
                                 Return True
                             End Function, messages)
            ' With 41 separators, 1.1 lands in field 42 of the job card.
            Call New Interfaces().ServiceWarrantyCostJobLine(New PrideRel.DynamicArray With {.StringVal = New String("þ"c, 41) & "1.1"}, 1, 1)
        End Using
        ' The causal-part lookup must offer exactly the part that was typed.
        Assert.Equal({"7701206343"}, offered)
    End Sub

    <Fact>
    Public Sub VolkswagenClaimDeleteSendsTheSameJobAgainAfterAnErrorReply()
        Licensed("Volkswagen")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"VW.FISH.CLAIMPROCESSING.DELETEORDER", "0þClaim in use"}}),
              driver = Drive(Function(f, n)
                                 ' The claim is entered once, the first two ticks click delete and
                                 ' the third tick closes the form.
                                 If n = 0 Then CType(f, TalvoTia.frmDmsBase).dms.data("Claim", 1) = "1234"
                                 If n < 2 Then Click(f, "btnDelete") Else f.Close()
                                 Return True
                             End Function, messages)
            Assert.True(OpenFromMenu("Volkswagen Delete Warranty Claim"))
            ' Both sends carry 1234.1, the claim number with .1 added, as their first field, so
            ' the retry repeats the same job.
            Assert.Equal({"1234.1", "1234.1"}, answers.Calls.Where(Function(c) c.Key = "VW.FISH.CLAIMPROCESSING.DELETEORDER").Select(Function(c) c.Value.Split("þ"c)(0)))
        End Using
        ' Each error reply is shown as Error: followed by its reason.
        Assert.Equal({"Error: Claim in use", "Error: Claim in use"}, messages)
    End Sub
End Class
