' Drives the vehicle jobs reached from the Vehicles group of the main menu and checks what each
' one sends to the DMS server fixture or writes to local DMS files. Run builds the real main menu,
' checks that the row is enabled, and creates the row's class by name. It then either shows that
' class as a modal form or calls its method, while DmsPurchaseOrderTests.Drive hands each modal
' window to a step function and collects message-box texts. WorkStockVehicle builds on Run to open
' a stock vehicle's status screen through Stock Analysis, and most tests answer the server
' programs first through AnsweringStock or _server.Answering. Each test then asserts on the last
' call data recorded for a program, read through CallOf.
Imports System.Windows.Forms
Imports DorleVo
Imports QualaVel
Imports Xunit

' Jobs of QualaVel (031): each Vehicles row of the main menu run as a click runs it, behind the
' licence check, against the DMS server stand-in; the screens it opens are driven as a user would.
<Collection("DmsServer")>
Public Class QualaVelTests
    ''' <summary>
    ''' Server fixture shared by every class in the "DmsServer" collection; each Answering call
    ''' registers replies for one test and records the calls made while it is in effect.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor logs staff 7 in again before
    ''' every test, including after tests that change the user's licence or privileges.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>Runs the menu row while stepOf drives its modal windows (see DmsPurchaseOrderTests.Drive).</summary>
    Private Shared Sub Run(caption As String, stepOf As Func(Of Form, Integer, Boolean), Optional messages As List(Of String) = Nothing)
        ' The logger factory as Sub Main creates it (Vehicle's constructor asks it for a logger).
        Dim factory = Navigator.Core.Common.Logging.ApplicationLogging.LoggerFactory
        ' Creates the factory only when none exists yet; the earlier value, Nothing included, is
        ' put back in the Finally so that a factory made here does not outlive the test.
        If factory Is Nothing Then Navigator.Core.Common.Logging.ApplicationLogging.CreateLoggerFactory()
        Try
            ' The driver and the menu are disposed together when the job returns, which ends the
            ' step loop before the Finally cleans up.
            Using driver = DmsPurchaseOrderTests.Drive(stepOf, If(messages, New List(Of String))),
                  menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
                ' Finds the row by its caption inside the Vehicles group only, so First throws if
                ' the menu is ever built without that group or caption.
                Dim item = menu.Elements.First(Function(g) g.Text = "Vehicles").Elements.First(Function(i) i.Text = caption)
                ' The menu builder disables rows the user may not run, so this assert checks that
                ' the licence check lets staff 7 through before anything is invoked.
                Assert.True(item.Enabled)
                ' The menu item's Tag carries the whole menu row as a named tuple; only ClassName
                ' and Method are used here.
                Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
                ' The class is looked up in the assembly that holds Vehicle, and GetType with True
                ' throws instead of returning Nothing when the name is not found there.
                Dim target = Activator.CreateInstance(GetType(Vehicle).Assembly.GetType(row.ClassName, True))
                ' A row with no method names a form, which is shown modally and disposed;
                ' otherwise the named method is invoked late-bound on the new instance, and that
                ' method opens its own windows.
                If row.Method = "" Then
                    Using f = CType(target, Form)
                        f.ShowDialog()
                    End Using
                Else
                    CallByName(target, row.Method, CallType.Method)
                End If
            End Using
        Finally
            ' Restores the logger factory that was in place before the test, even when the job
            ' threw.
            Navigator.Core.Common.Logging.ApplicationLogging.LoggerFactory = factory
            ' Disposes any status screens still open, because WorkStockVehicle picks the last open
            ' FrmViewVehicleStatus and a screen left over from one test would be taken for the
            ' next test's screen. ToList copies the list first, since disposing changes OpenForms.
            For Each f In Application.OpenForms.OfType(Of FrmViewVehicleStatus).ToList() : f.Dispose() : Next
        End Try
    End Sub

    ''' <summary>
    ''' Returns the data of the most recent call to the given program. When there is none,
    ''' LastOrDefault yields a default pair whose Value is Nothing, which the Assert.Null and IsNot
    ''' Nothing checks below rely on.
    ''' </summary>
    Private Shared Function CallOf(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        Return answers.Calls.LastOrDefault(Function(c) c.Key = prog).Value
    End Function

    ''' <summary>
    ''' Ribbon and bar items are components rather than child controls, so they are fetched through
    ''' Member by field name and clicked through PerformClick.
    ''' </summary>
    Private Shared Sub Click(f As Form, item As String)
        CType(DmsPurchaseOrderTests.Member(f, item), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    ''' <summary>
    ''' Report grids are real child controls, so they are found with Child by control name.
    ''' </summary>
    Private Shared Function Report(f As Form, name As String) As DmsReport
        Return DmsPurchaseOrderTests.Child(Of DmsReport)(f, name)
    End Function

    ''' <summary>Answers stock 1234.1 (sold when sold is set, its image files in field 127): its Stock Analysis row and its WIN.VEHICLE.DETAILS record.</summary>
    Private Function AnsweringStock(more As Dictionary(Of String, String), Optional sold As Boolean = False, Optional images As String = "") As DmsServerFixture.ProgramAnswers
        ' The array has 127 entries, so index n holds field n+1: index 2 is field 3 (the note),
        ' index 99 is field 100 (the stock number), index 126 is field 127 (the images), and
        ' indexes 16 and 24 are fields 17 and 25.
        Dim vehicle = Enumerable.Repeat("", 127).ToArray()
        vehicle(2) = "Needs valet"
        vehicle(126) = images
        vehicle(99) = "1234.1"
        If sold Then vehicle(16) = "SO9" : vehicle(24) = "INV5"
        ' A one-row Stock Analysis report so that its first row can be double-clicked; the stock
        ' number in it has no suffix, while the details answer carries 1234.1.
        more("WIN.REPORT.POPULATE") = DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")
        more("WIN.VEHICLE.DETAILS") = String.Join("þ", vehicle)
        ' The caller's extra answers travel in the same dictionary, so a test can add programs or
        ' override these two before the answers are registered.
        Return _server.Answering(more)
    End Function

    ''' <summary>
    ''' Stock Analysis (menu), its row opens the vehicle's status screen; once loaded, act works it,
    ''' then (when not loading) both close. Other modal windows (the dialogs act opens) go to dialog.
    ''' </summary>
    Private Shared Sub WorkStockVehicle(act As Action(Of FrmViewVehicleStatus), Optional dialog As Action(Of Form) = Nothing, Optional messages As List(Of String) = Nothing)
        ' Worked sequence for the Stock Analysis window: at n=0 it waits for rows and then
        ' double-clicks row 0; at n=1 it waits for a loaded status screen and runs act on it; at
        ' n=2 it closes the screen and returns False, so the same step runs again with no screen
        ' left and closes the analysis.
        Run("Stock Analysis", Function(f, n)
                                  ' This is read again on every call rather than kept, because the
                                  ' status screen opens and closes between calls.
                                  Dim view = Application.OpenForms.OfType(Of FrmViewVehicleStatus).LastOrDefault()
                                  If TypeOf f IsNot frmStockAnalysis Then
                                      ' Every other modal window, which includes the dialogs that
                                      ' act opens, goes to the caller's handler, or is closed when
                                      ' no handler was given, so a stray dialog cannot block the
                                      ' run.
                                      If dialog IsNot Nothing Then dialog(f) Else f.Close()
                                  ElseIf n = 0 Then
                                      ' The report fills after the window is shown, so returning
                                      ' False keeps step 0 pending until a row is there to
                                      ' double-click.
                                      If Report(f, "DmsReport1").DataRowCount = 0 Then Return False
                                      DmsPurchaseOrderTests.DoubleClickRow(Report(f, "DmsReport1"), 0)
                                  ElseIf If(view Is Nothing, n = 1, Not view.Text.StartsWith("View Status") OrElse CBool(DmsPurchaseOrderTests.Member(view, "_isPopulating"))) Then
                                      Return False
                                  ElseIf n = 1 Then
                                      ' Runs only once, because the step is counted when True is
                                      ' returned and the count moves to 2.
                                      act(view)
                                  ElseIf view IsNot Nothing Then
                                      view.Close()
                                      ' Returns False so that the step count stays at 2 and the
                                      ' next call finds no screen and closes the analysis window.
                                      Return False
                                  Else
                                      f.Close()
                                  End If
                                  Return True
                              End Function, messages)
    End Sub

    <Fact>
    Public Sub ChangesAStockVehicleFromTheStockAnalysis()
        ' An empty dictionary keeps only the stock answers, so the details and update calls are
        ' the ones under test.
        Using answers = AnsweringStock(New Dictionary(Of String, String))
            WorkStockVehicle(Sub(view) DmsPurchaseOrderTests.Child(Of DmsTextBox)(view, "DmsTextBox2").Text = "Valeted, ready for sale")
            ' Opening the status screen must have asked for the details of 1234.1, the stock
            ' number that the details answer carries in field 100.
            Assert.Equal("1234.1", CallOf(answers, "WIN.VEHICLE.DETAILS"))
            Dim update = CallOf(answers, "WIN.VEHICLE.UPDATE").Split("þ"c)
            ' The update's index 0 carries the stock number, indexes 1 and 2 stay empty, index 3
            ' carries the text typed into DmsTextBox2, and index 209 carries the staff number 7.
            Assert.Equal({"1234.1", "", "", "Valeted, ready for sale", "7"}, {update(0), update(1), update(2), update(3), update(209)})
        End Using
    End Sub

    <Fact>
    Public Sub PostsABonusOnAStockVehicle()
        Dim messages As New List(Of String)
        ' Answer 1 for the posting program, so the post succeeds and the screen then asks whether
        ' to post another.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.BONUS.POSTING", "1"}})
            WorkStockVehicle(Sub(view) Click(view, "rmnuPostBonus"),
                             Sub(f)
                                 ' Once a posting has been recorded, any window that comes back is
                                 ' closed instead of being filled again, which ends the bonus loop
                                 ' after a single post.
                                 If CallOf(answers, "WIN.VEHICLES.BONUS.POSTING") IsNot Nothing Then f.Close() : Exit Sub
                                 DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox1").Text = "250.00"
                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnPost").PerformClick()
                             End Sub, messages)
            ' Expected posting data: the stock number, 1, the amount typed, the stock number up to
            ' its dot followed by a slash, today's date as clsDmsData.Date gives it, and staff 7.
            Assert.Equal("1234.1þ1þ250.00þ1234/þ" & clsDmsData.Date() & "þ7", CallOf(answers, "WIN.VEHICLES.BONUS.POSTING"))
        End Using
        ' Exactly one message box is expected, the prompt shown after the first post; the driver
        ' answers it.
        Assert.Equal({"Post another bonus?"}, messages)
    End Sub

    <Fact>
    Public Sub ClosesTheDealOnASoldVehicle()
        ' Today's date is read once so that the canned test-close answer and the expected close
        ' data both carry the same value.
        Dim today = CStr(clsDmsData.Date())
        Dim messages As New List(Of String)
        ' sold:=True fills fields 17 and 25 with an order number and an invoice number. The
        ' test-close answer starts with 1 and carries today's date, and the close program answers
        ' 1.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.TEST.CLOSE.DEAL", "1þþþ" & today & "þ0"}, {"WIN.VEHICLES.CLOSE.DEAL", "1"}}, sold:=True)
            WorkStockVehicle(Sub(view) Click(view, "rmnuCloseDeal"),
                             Sub(f) DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnClose").PerformClick(), messages)
            ' The close call must carry the stock number, the date returned by the test-close
            ' step, staff 7 and an empty last field.
            Assert.Equal("1234.1þ" & today & "þ7þ", CallOf(answers, "WIN.VEHICLES.CLOSE.DEAL"))
        End Using
        Assert.Equal({"Deal Closed Ok"}, messages)
    End Sub

    <Fact>
    Public Sub AddsANewVehicleToStock()
        Dim messages As New List(Of String)
        ' The next-number answer of 501 becomes stock 501.1: the new stock number is the number
        ' given plus the ".1" suffix, as the XREF assertion below shows.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.NEXT.NUMBER", "501"}})
            Run("Add New Vehicle", Function(f, n)
                                       If TypeOf f Is frmAddNewVehicle Then
                                           ' The form's private dms buffer is filled directly, in
                                           ' the same way as its bound controls would fill it, so
                                           ' no typing or validation of the controls is involved.
                                           Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                           dms.data("tmpVehicle", 1) = "FO.FI.ZETEC"
                                           dms.data("tmpVehicle", 3) = "RED"
                                           dms.data("tmpVehicle", 5) = "S100"
                                           dms.data("tmpVehicle", 7) = "01/02/2027"
                                           ' Despite its name, txtCreate is a DmsButton, and
                                           ' clicking it creates the vehicle.
                                           DmsPurchaseOrderTests.Child(Of DmsButton)(f, "txtCreate").PerformClick()
                                       End If
                                       Return True
                                   End Function, messages)
            ' The cross-reference call must carry the new stock number 501.1.
            Assert.Equal("501.1", CallOf(answers, "WIN.VEHICLE.XREF"))
            ' The factory-options call must lead with the model code written to tmpVehicle
            ' attribute 1.
            Assert.Equal("FO.FI.ZETEC", CallOf(answers, "WIN.VEHICLE.FACT.OPT.LIST").Split("þ"c)(0))
        End Using
        Assert.Equal({"Stock No 501 Created"}, messages)
    End Sub

    <Fact>
    Public Sub SearchesTheAppraisalsOfAVehicleAndViewsOne()
        Dim shown As String = Nothing, appraisal As String = Nothing
        ' Answer layout as the assertions read it: stock number, description, a count, then the
        ' appraisal row's values separated by ý.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.APPRAISAL.SEARCH", "1234.1þFORD FIESTAþ1þA77ý01/12/2026ýSMITH"}})
            Run("Appraisal Search", Function(f, n)
                                        ' Closes the appraisal viewer when it opens and closes the
                                        ' search window on its second step, after the double-click
                                        ' has run.
                                        If TypeOf f Is frmViewAppraisal OrElse n = 1 Then f.Close() : Return True
                                        ' Typing the reg alone starts the search, since nothing
                                        ' else is clicked before the results are read on the next
                                        ' lines.
                                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox1").Text = "ab12 cde"
                                        shown = DmsPurchaseOrderTests.Child(Of Label)(f, "lblStock").Text & " " & DmsPurchaseOrderTests.Child(Of Label)(f, "lblDesc").Text
                                        Dim table = DmsPurchaseOrderTests.Child(Of DmsTable)(f, "tblAppraisals")
                                        ' Row 1, column 1 of the results table holds the first
                                        ' value of the appraisal row in the answer.
                                        appraisal = table.data(1, 1)
                                        ' A double click on the row views the appraisal.
                                        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(table.Controls.OfType(Of ListView).First(), {EventArgs.Empty})
                                        Return True
                                    End Function)
            ' Worked normalisation: the reg typed as "ab12 cde" is sent as "AB12CDE", upper-cased
            ' with its space removed, followed by þ and 1.
            Assert.Equal("AB12CDEþ1", CallOf(answers, "WIN.APPRAISAL.SEARCH"))
            ' Viewing sends the appraisal number first and then the stock number.
            Assert.Equal("A77þ1234.1", CallOf(answers, "WIN.GET.APPRAISALDATA"))
        End Using
        ' The stock and description labels show the first two fields of the search answer.
        Assert.Equal("1234.1 FORD FIESTA", shown)
        Assert.Equal("A77", appraisal)
    End Sub

    <Fact>
    Public Sub FillsTheStockList()
        Dim stock As String = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("STOCKýMAKE", "1234.1ýFORD")}})
            Run("Stock List", Function(f, n)
                                  ' Step 0 only presses Search; the rows are read on later steps,
                                  ' once the report has filled.
                                  If n = 0 Then DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnSearch").PerformClick() : Return True
                                  ' Keeps waiting, by leaving the step uncounted, until the report
                                  ' has at least one row.
                                  If Report(f, "rptStockList").DataRowCount = 0 Then Return False
                                  stock = Report(f, "rptStockList").Item(0, "STOCK")
                                  f.Close()
                                  Return True
                              End Function)
            ' The populate call's data must start with the stock analysis report program, which
            ' shows which report the list asks the server for.
            Assert.StartsWith("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", CallOf(answers, "WIN.REPORT.POPULATE"))
        End Using
        Assert.Equal("1234.1", stock)
    End Sub
    <Fact>
    Public Sub MovesAVehicleToTheNextPrepStageOnTheDashboard()
        Dim stages As String = Nothing
        ' The settings answer gives three stage names and, after three empty fields, three
        ' ý-separated numbers.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.VEHICLES.STOCK.DASHBOARD.SETTINGS", "PREPýVALETýREADYþþþ30ý60ý90"},
                {"WIN.VEHICLES.STOCK.DASHBOARD", "makeModelýpriceýageýregýcolourýstockIdýstatusýenableýsortýnoteþLýLýLýLýLýLýLýLýLýLþFORD FIESTAý9995ý45 daysýAB12CDEýREDý1234.1ý1ý1ý1ý"}})
            Run("Stock Dashboard", Function(f, n)
                                       ' Step 1 waits until the move has reached the server and
                                       ' closes the window only after that.
                                       If n = 1 Then
                                           If CallOf(answers, "WIN.VEHICLES.STOCK.DASHBOARD.UPDATE") Is Nothing Then Return False
                                           f.Close()
                                           Return True
                                       End If
                                       Dim tiles = CType(DmsPurchaseOrderTests.Member(f, "TileView1"), DevExpress.XtraGrid.Views.Tile.TileView)
                                       ' Each kanban group is written as its value followed by its
                                       ' caption, so the three stages give 1PREP,2VALET,3READY.
                                       stages = String.Join(",", tiles.OptionsKanban.Groups.Select(Function(g) g.GroupValue & g.Caption))
                                       ' The tile is dropped on the second stage: the grid's status becomes 2, then ItemDrop.
                                       CType(CType(DmsPurchaseOrderTests.Member(f, "gridEnquiries"), DevExpress.XtraGrid.GridControl).DataSource, DataView)(0)("status") = "2"
                                       ' The ItemDrop handler is taken from the tile view through
                                       ' Member and invoked directly with the row handle 0.
                                       CType(DmsPurchaseOrderTests.Member(tiles, "ItemDrop"), [Delegate]).DynamicInvoke(tiles, New DevExpress.XtraGrid.Views.Tile.ItemDropEventArgs(0))
                                       Return True
                                   End Function)
            ' The dashboard call must resend the settings answer as it came, followed by two empty
            ' fields and a 1.
            Assert.StartsWith("PREPýVALETýREADYþþþ30ý60ý90þþ1", CallOf(answers, "WIN.VEHICLES.STOCK.DASHBOARD"))
            ' The update call sends the stock number of the moved tile and its new stage, 2.
            Assert.Equal("1234.1þ2", CallOf(answers, "WIN.VEHICLES.STOCK.DASHBOARD.UPDATE"))
        End Using
        Assert.Equal("1PREP,2VALET,3READY", stages)
    End Sub

    <Fact>
    Public Sub ListsTheAutoTraderAdvertsAndSchedulesASync()
        Dim messages As New List(Of String), advert As String = Nothing
        ' The dealer's AutoTrader settings: advertiser, API and sign-in addresses (a local port nothing listens on).
        Dim dms As New clsDmsData, local = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/"
        ' This settings record is read from and written to the local DMS files, not the server, so
        ' it is cleared in the Finally below to keep it away from later tests.
        dms.createrecord("Settings", "PARAMETERS", "AUTOTRADER.STOCK.MANAGEMENT.API.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        ' The advertiser A1 and the same unused local address for both the API and the sign-in
        ' endpoints.
        dms.record("Settings").StringVal = "A1þ" & local & "þ" & local
        dms.WriteRecord("Settings")
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {
                    {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýRegýSearch IdýStock Id", "1234.1ýAB12CDEý2027001ýAT55")},
                    {"WIN.AUTOTRADER.SCHEDULE.SYNC", "Sync scheduled"}})
                Run("AutoTrader Adverts", Function(f, n)
                                              ' Waits until the adverts report has rows before
                                              ' reading from it and pressing Sync.
                                              If Report(f, "RptMyAdverts").DataRowCount = 0 Then Return False
                                              ' Column index 2 of the report is Search Id, the
                                              ' third of Stock, Reg, Search Id and Stock Id, so
                                              ' the value read is 2027001.
                                              advert = Report(f, "RptMyAdverts").Item(0, 2)
                                              DmsPurchaseOrderTests.Child(Of DevExpress.XtraEditors.SimpleButton)(f, "BtnSync").PerformClick()
                                              f.Close()
                                              Return True
                                          End Function, messages)
                ' The adverts list is filled through the populate program with the adverts program
                ' named at the start of its data.
                Assert.StartsWith("WIN.VEHICLE.GET.AUTOTRADER.ADS", CallOf(answers, "WIN.REPORT.POPULATE"))
                ' The schedule call carries the logged-in user's name and the sync-all program,
                ' separated by þ.
                Assert.Equal("ANNA SMITHþWIN.VEHICLE.AUTOTRADER.SYNC.ALL", CallOf(answers, "WIN.AUTOTRADER.SCHEDULE.SYNC"))
            End Using
        Finally
            ' Blanks the settings record even if the run failed, so that no other test finds
            ' settings for the adverts screen.
            dms.record("Settings").StringVal = ""
            dms.WriteRecord("Settings")
        End Try
        Assert.Equal("2027001", advert)
        ' The schedule answer is shown to the user as it came.
        Assert.Equal({"Sync scheduled"}, messages)
    End Sub

    <Fact>
    Public Sub CreatesAnAuctionAndListsIt()
        ' Seven days after today, in the numeric date form returned by clsDmsData.Date.
        Dim day = CStr(clsDmsData.Date() + 7)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.AUCTION.CREATE", "1"}})
            Run("Auction System", Function(f, n)
                                      If TypeOf f Is frmAuctionCreate Then
                                          Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                          ' The auction name and the date go straight into the
                                          ' create form's dms buffer at attributes 1 and 2.
                                          dms.data("Auction", 1) = "BCA1"
                                          dms.data("Auction", 2) = day
                                          DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnCreate").PerformClick()
                                      ElseIf n = 0 Then
                                          ' Step 0 on the auction system window opens the create
                                          ' form, which the first branch then fills.
                                          Click(f, "btnCreateAuction")
                                      ElseIf CallOf(answers, "WIN.REPORT.POPULATE") Is Nothing Then
                                          Return False
                                      Else
                                          f.Close()
                                      End If
                                      Return True
                                  End Function)
            ' The create call carries the name, the date and 1, in that order.
            Assert.Equal("BCA1þ" & day & "þ1", CallOf(answers, "WIN.AUCTION.CREATE"))
            Assert.StartsWith("WIN.VEHICLE.AUCTIONS.LIST", CallOf(answers, "WIN.REPORT.POPULATE"))
        End Using
    End Sub

    <Fact>
    Public Sub SendsAStockVehicleToTheWorkshopForItsPdi()
        Dim rows As New List(Of String)
        ' Two PDI job types are answered, and the next number 88 becomes job 88.1.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.WORKS.PDI.JOBS", "NEW CAR PDIþUSED CAR PDI"}, {"WIN.GET.NEXT.NUMBER", "88"}})
            WorkStockVehicle(Sub(view) Click(view, "btnCreateWorkshopJob"),
                             Sub(f)
                                 Dim table = DmsPurchaseOrderTests.Child(Of DmsTable)(f, "DmsTable1")
                                 ' Records the first row of the job table as column 1 and column 2
                                 ' joined with a space.
                                 rows.Add(table.data(1, 1) & " " & table.data(1, 2))
                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnCreate").PerformClick()
                             End Sub)
            ' Creating the job tells the server about the live vehicle job for the stock number.
            Assert.Equal("1234.1", CallOf(answers, "WIN.WORKS.LIVE.VEHICLE.JOB"))
        End Using
        ' The job window is expected once, with PDI and the first job type in its first row.
        Assert.Equal({"PDI NEW CAR PDI"}, rows)
        Dim dms As New clsDmsData
        ' The job and its card are read back from the local files that the create wrote, at 88.1,
        ' the number given plus the ".1" suffix.
        dms.createrecord("Job", "WORKS.JOBS", "88.1", clsDmsData.ReadAction.ReadRecord)
        dms.createrecord("Card", "WORKS.DATA", "88.1", clsDmsData.ReadAction.ReadRecord)
        ' Job attribute 1 holds 1, and card attribute 1, value 5, holds the stock number.
        Assert.Equal("1", dms.data("Job", 1))
        Assert.Equal("1234.1", dms.data("Card", 1, 5))
    End Sub

    <Fact>
    Public Sub AllocatesARegToAStockVehicle()
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.ALLOCATE.REG", "1"}})
            WorkStockVehicle(Sub(view) Click(view, "rMnuAllocateReg"),
                             Sub(f)
                                 ' The reg is written in lower case with its space; the call below
                                 ' expects it upper-cased with the space kept, unlike the
                                 ' appraisal search, which removes the space.
                                 CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Reg", 2) = "ab12 cde"
                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnConfirm").PerformClick()
                                 ' Confirm may already have closed the form, so it is closed only
                                 ' when it is still there.
                                 If Not f.IsDisposed Then f.Close()
                             End Sub)
            Assert.Equal("1234.1þAB12 CDEþ1", CallOf(answers, "WIN.VEHICLES.ALLOCATE.REG"))
        End Using
    End Sub

    <Fact>
    Public Sub EmailsTheImagesOfAStockVehicle()
        ' Writes a three-byte file, so that the email screen finds a real file under the folder
        ' that the images-init answer gives.
        Call New clsDmsData().WriteFile("d:\dms\images\front.jpg", New Byte() {1, 2, 3})
        Dim listed As New List(Of String)
        ' Field 127 of the vehicle names the one image, and the images-init answer gives the
        ' folder it is looked up in.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLE.IMAGES.INIT", "d:\dms\images\"}}, images:="front.jpg")
            WorkStockVehicle(Sub(view) Click(view, "btnEmailImages"),
                             Sub(f)
                                 ' Only the email window's first table cell is recorded; every
                                 ' window that reaches the handler is closed afterwards.
                                 If TypeOf f Is JalriTo.frmEmailStockImages Then listed.Add(DmsPurchaseOrderTests.Child(Of DmsTable)(f, "dmsTblImages").data(1, 1))
                                 f.Close()
                             End Sub)
        End Using
        ' Exactly one email window is expected, listing the single image by file name.
        Assert.Equal({"front.jpg"}, listed)
    End Sub

    <Fact>
    Public Sub CreatesTheWorkshopJobChosenOnAcceptingAVehicle()
        ' Accept answers 1, and the PDI jobs and next number 89 are there for the workshop job
        ' that the acceptance then creates.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.ACCEPT", "1"}, {"WIN.WORKS.PDI.JOBS", "NEW CAR PDIþUSED CAR PDI"}, {"WIN.GET.NEXT.NUMBER", "89"}})
            WorkStockVehicle(Sub(view) Click(view, "rMnuAccept"),
                             Sub(f)
                                 If TypeOf f Is frmAcceptVehicle Then
                                     ' Data attribute 2 takes the chassis number, which the accept
                                     ' call sends straight after the stock number.
                                     CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Data", 2) = "WF0XXXGAJX1234567"
                                     ' Ticking this box is what makes the acceptance open the
                                     ' workshop order form that the next branch handles.
                                     CType(DmsPurchaseOrderTests.Member(f, "cbCreateWorkshopJob"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnOk").PerformClick()
                                 ElseIf f.GetType().Name = "frmCreateWorkshopOrder" Then
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnCreate").PerformClick()
                                 Else
                                     f.Close()
                                 End If
                             End Sub)
            Assert.StartsWith("1234.1þWF0XXXGAJX1234567", CallOf(answers, "WIN.VEHICLES.ACCEPT"))
            ' The live vehicle job call shows that the workshop job really was created after the
            ' acceptance.
            Assert.Equal("1234.1", CallOf(answers, "WIN.WORKS.LIVE.VEHICLE.JOB"))
        End Using
    End Sub

    <Fact>
    Public Sub KeepsTheSatNavTickApartFromItsLocation()
        Using answers = AnsweringStock(New Dictionary(Of String, String))
            WorkStockVehicle(Sub(view)
                                 ' Only these two controls are changed, so any other change in the
                                 ' update comes from how the screen stores them.
                                 DmsPurchaseOrderTests.Child(Of DmsTextBox)(view, "DmsTextBox82").Text = "Glovebox"
                                 DmsPurchaseOrderTests.Child(Of DmsCheckBox)(view, "DmsCheckBox24").Checked = True
                             End Sub)
            ' Index 207 is field 208, a ý-separated list in which value 6 holds the sat nav tick
            ' and value 7 holds its location, read here at indexes 5 and 6.
            Dim satNav = CallOf(answers, "WIN.VEHICLE.UPDATE").Split("þ"c)(207).Split("ý"c)
            Assert.Equal({"1", "Glovebox"}, {satNav(5), satNav(6)})
        End Using
    End Sub

    <Fact>
    Public Sub ClearsTheSpareKeyNotesWhenTheSpareKeyIsUnticked()
        ' A 211-entry record, so index 210 is field 211, which holds the spare-key tick 1 and a
        ' note, separated by ý.
        Dim vehicle = Enumerable.Repeat("", 211).ToArray()
        vehicle(99) = "1234.1"
        vehicle(210) = "1ýIn the key safe"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")},
                {"WIN.VEHICLE.DETAILS", String.Join("þ", vehicle)}})
            WorkStockVehicle(Sub(view) DmsPurchaseOrderTests.Child(Of DmsCheckBox)(view, "DmsCheckBox26").Checked = False)
            ' The update's index 211 is the spare-key field. TrimEnd removes trailing ý
            ' separators, so a field sent as "0ý" or "0ýý" still matches, while a note left in
            ' place would not.
            Assert.Equal("0", CallOf(answers, "WIN.VEHICLE.UPDATE").Split("þ"c)(211).TrimEnd("ý"c))
        End Using
    End Sub

    <Fact>
    Public Sub CancellingAddUsedVehicleRecordsNoStock()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            ' Closes every window at once, so the add is abandoned before anything is saved.
            Run("Add Used Vehicle", Function(f, n)
                                        f.Close()
                                        Return True
                                    End Function)
            ' No cross-reference call means that no stock number was recorded for the cancelled
            ' add.
            Assert.Null(CallOf(answers, "WIN.VEHICLE.XREF"))
        End Using
    End Sub

    <Fact>
    Public Sub AllocatesARegAgainAfterTheServerRefusedIt()
        ' The refusal is the only answer, so both attempts below are refused in the same way; the
        ' test checks the resend, not a later success.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.ALLOCATE.REG", "Reg in use"}})
            WorkStockVehicle(Sub(view) Click(view, "rMnuAllocateReg"),
                             Sub(f)
                                 ' Refused, the form stays open and the user confirms again.
                                 For attempt = 1 To 2
                                     ' The reg is set again before each confirm, as a user would
                                     ' retype it after the refusal.
                                     CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Reg", 2) = "ab12 cde"
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnConfirm").PerformClick()
                                 Next
                                 ' The form stays open after the refusals, so it is closed here.
                                 If Not f.IsDisposed Then f.Close()
                             End Sub)
            ' Both confirms reached the server, so a refusal does not stop a second attempt.
            Assert.Equal(2, answers.Calls.Where(Function(c) c.Key = "WIN.VEHICLES.ALLOCATE.REG").Count())
            ' The last attempt sends the same data as a first one: the stock number, the reg
            ' upper-cased and 1.
            Assert.Equal("1234.1þAB12 CDEþ1", CallOf(answers, "WIN.VEHICLES.ALLOCATE.REG"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsOnlyTheAppraisalsOfTheVehicleSearchedLast()
        Dim appraisals As String = Nothing
        ' The answer depends on the data sent: a search starting with the first reg gets one
        ' vehicle, and every other search gets the other.
        Using answers = _server.Answering(Function(prog, data) If(prog <> "WIN.APPRAISAL.SEARCH", Nothing,
                                              If(data.StartsWith("AB12CDE"), "1234.1þFORD FIESTAþ1þA77ý01/12/2026ýSMITH", "5678.1þVW GOLFþ1þB88ý02/12/2026ýJONES")))
            Run("Appraisal Search", Function(f, n)
                                        ' Typing two regs in turn triggers two searches, so the
                                        ' table must show only the results of the later one.
                                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox1").Text = "ab12 cde"
                                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox1").Text = "cd34 efg"
                                        Dim table = DmsPurchaseOrderTests.Child(Of DmsTable)(f, "tblAppraisals")
                                        ' Reads rows 1 and 2; an empty second cell shows that no
                                        ' row of the first search was kept.
                                        appraisals = table.data(1, 1) & "," & table.data(2, 1)
                                        f.Close()
                                        Return True
                                    End Function)
            ' Only the later reg, normalised as CD34EFG, is the last search sent.
            Assert.Equal("CD34EFGþ1", CallOf(answers, "WIN.APPRAISAL.SEARCH"))
        End Using
        ' B88 is the appraisal in the answer for the second reg, and nothing follows the comma.
        Assert.Equal("B88,", appraisals)
    End Sub

    <Fact>
    Public Sub SendsAStockVehicleToTheWorkshopTypedInForItsPdi()
        ' The dealer has two workshops.
        Dim dms As New clsDmsData
        ' BRANCHES.ALL is read from the local files, and the value 2 gives the job window a branch
        ' to type in; it is blanked again in the Finally.
        dms.createrecord("BranchesAll", "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.ReadRecord)
        dms.record("BranchesAll").StringVal = "2"
        dms.WriteRecord("BranchesAll")
        Try
            Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.WORKS.PDI.JOBS", "NEW CAR PDIþUSED CAR PDI"}, {"WIN.GET.NEXT.NUMBER", "89"}})
                WorkStockVehicle(Sub(view) Click(view, "btnCreateWorkshopJob"),
                                 Sub(f)
                                     ' Typing branch 2 makes the new job 89.2 instead of 89.1: the
                                     ' next number 89 followed by the branch.
                                     DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox1").Text = "2"
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnCreate").PerformClick()
                                 End Sub)
            End Using
        Finally
            ' Blanks the branches record even on failure, so other tests see no branches.
            dms.record("BranchesAll").StringVal = ""
            dms.WriteRecord("BranchesAll")
        End Try
        dms.createrecord("Job", "WORKS.JOBS", "89.2", clsDmsData.ReadAction.ReadRecord)
        ' The job is read back from the local files at 89.2, the number formed from the next
        ' number and the branch typed.
        Assert.Equal("1", dms.data("Job", 1))
    End Sub

    <Fact>
    Public Sub BatchInvoice_InvoicesToThePrivateAccountPicked()
        ' A 117-entry record whose index 116, field 117, holds the account A117 that the invoice
        ' must be billed to.
        Dim vehicle = Enumerable.Repeat("", 117).ToArray()
        vehicle(116) = "A117"
        Dim messages As New List(Of String)
        ' The check program allows the batch, the display program gives the invoice line, and the
        ' invoice program refuses with status 0 and a reason.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.BATCH.INVOICE.CHECK.2", "1"}, {"WIN.VEHICLE.DETAILS", String.Join("þ", vehicle)},
                {"WIN.BATCH.INVOICE.DISPLAY", "1234.1þ20000þþþ9995"}, {"WIN.VEHICLES.INVOICE", "0þNo printer"}})
            ' The Vehicle Admin Toolkit (menu) opens Batch Invoice.
            Dim toolkit As Form
            Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
                ' The toolkit row is searched for across all menu groups, not only Vehicles.
                Dim row = CType(menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = "Vehicle Admin Toolkit").Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
                ' The toolkit is resolved in the assembly that holds DmsSalesToolkit and is shown
                ' modeless, so its MDI children can be driven directly without a step function.
                toolkit = CType(Activator.CreateInstance(GetType(DmsSales.DmsSalesToolkit).Assembly.GetType(row.ClassName, True)), Form)
                toolkit.Show()
            End Using
            Try
                ' This driver's step function never counts a step; it is used here to catch
                ' message boxes.
                Using driver = DmsPurchaseOrderTests.Drive(Function(g, n) False, messages)
                    Click(toolkit, "btnBatchInvoice")
                    ' Single throws unless exactly one batch invoice child is open after the
                    ' click.
                    Dim f = toolkit.MdiChildren.OfType(Of frmBatchInvoice)().Single()
                    Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                    dms.data("Invoice", 1) = "1234.1"
                    dms.data("Invoice", 2) = "20000"
                    ' "Private (Account)" picked as the billing type.
                    DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(f, "DmsLookup1"), "txtLookup").ItemIndex = 2
                    ' Adds the line and posts the batch in one go, so the invoice call below is
                    ' the one that the post made.
                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnAddBatchInvoice").PerformClick()
                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnPostBatchInvoice").PerformClick()
                End Using
            Finally
                ' Closes the toolkit in the Finally, so that it and its child forms do not stay
                ' open after a failure.
                toolkit.Close()
            End Try
            Dim invoice = CallOf(answers, "WIN.VEHICLES.INVOICE").Split("þ"c)
            ' The invoice call carries the stock number at index 0, 2 at index 2, and at index 3
            ' the account taken from field 117 of the details.
            Assert.Equal({"1234.1", "2", "A117"}, {invoice(0), invoice(2), invoice(3)})
        End Using
        ' The refusal's reason is shown with the prefix "Cannot print: ".
        Assert.Equal({"Cannot print: No printer"}, messages)
    End Sub

    <Fact>
    Public Sub PostConsignment_CancelledPriceEditLeavesThePrice()
        Dim opened = False, sale As String = Nothing
        ' The price answer: status 1, an empty field, a sale price of 12.50 and a cost of 10.00,
        ' then empty fields ending with 0.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLE.PRICE", "1þþ12.50þ10.00þþþþþþþþ0"}})
            WorkStockVehicle(Sub(view) Click(view, "rmnuPostConsignment"),
                             Sub(f)
                                 ' Cancelling the cost editor must leave the prices as they were.
                                 If TypeOf f Is frmQualaVelEditCosts Then
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnCancel").PerformClick()
                                 ElseIf Not opened Then
                                     opened = True
                                     DmsPurchaseOrderTests.DoubleClickRow(Report(f, "rptPrices"), 0)
                                 Else
                                     sale = Report(f, "rptPrices").Item(0, 3)
                                     f.Close()
                                 End If
                             End Sub)
        End Using
        ' Compared as a decimal, so 12.50 and 12.5 both pass.
        Assert.Equal(12.5D, CDec(sale))
    End Sub

    <Fact>
    Public Sub StockPlan_SendsOnlyTheFieldsChangedOnThePlan()
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLE.STOCK.PLAN", "1"}})
            ' The button sits on a tab page the test does not show, so its click is raised directly.
            WorkStockVehicle(Sub(view) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(DmsPurchaseOrderTests.Child(Of DmsButton)(view, "btnUpdateStockPlan"), {EventArgs.Empty}),
                             Sub(f)
                                 Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                 ' Sets three plan attributes directly in the plan window's dms
                                 ' buffer, then updates.
                                 dms.data("Vehicle", 128) = "PLAN1"
                                 dms.data("Vehicle", 130) = "21000"
                                 dms.data("Vehicle", 132) = "21100"
                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnUpdate").PerformClick()
                             End Sub)
            Dim update = CallOf(answers, "WIN.VEHICLE.STOCK.PLAN").Split("þ"c)
            ' The stock number takes index 0, so attribute n is found at index n: index 128 holds
            ' PLAN1, and the unchanged attribute 3 stays empty.
            Assert.Equal({"1234.1", "", "PLAN1"}, {update(0), update(3), update(128)})
        End Using
    End Sub

    <Fact>
    Public Sub PostInvoice_LooksUpTheInvoiceNumberTypedAtThePrompt()
        Using answers = AnsweringStock(New Dictionary(Of String, String))
            WorkStockVehicle(Sub(view) Click(view, "rmnuPostInvoice"),
                             Sub(f)
                                 ' The prompt window takes the invoice number and OK; the posting
                                 ' window presses Lookup until the import call has been made, and
                                 ' is closed after that.
                                 If TypeOf f Is frmDmsPopup Then
                                     DmsPurchaseOrderTests.Child(Of Control)(f, "TextBox1").Text = "INV77"
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnOk").PerformClick()
                                 ElseIf CallOf(answers, "WIN.IMPORT.DELIVERY.INVOICE") Is Nothing Then
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnLookup").PerformClick()
                                 Else
                                     f.Close()
                                 End If
                             End Sub)
            ' The lookup sends the invoice number typed at the prompt, followed by 1.
            Assert.Equal("INV77þ1", CallOf(answers, "WIN.IMPORT.DELIVERY.INVOICE"))
        End Using
    End Sub

    <Fact>
    Public Sub PostReceipt_RetriedFinanceReceiptKeepsOneFinanceMark()
        Dim posts = 0, messages As New List(Of String)
        ' Payments always answer status 0 with a reason, so every post fails and the receipt
        ' window comes back.
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLES.PAYMENTS", "0þOffline"}})
            WorkStockVehicle(Sub(view) Click(view, "rmnuPostReceipt"),
                             Sub(f)
                                 ' After two posts, the next appearance of the window is closed,
                                 ' which ends the retries.
                                 If posts = 2 Then f.Close() : Exit Sub
                                 Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                 ' Sets the amount at Data attribute 5 and the value 2 at
                                 ' attribute 7 again for every attempt.
                                 dms.data("Data", 5) = "100"
                                 dms.data("Data", 7) = "2"
                                 ' The finance box is ticked on every attempt, which is why the
                                 ' reference below must still carry one mark.
                                 DmsPurchaseOrderTests.Child(Of CheckBox)(f, "isFinanceCheck").Checked = True
                                 posts += 1
                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnPost").PerformClick()
                             End Sub, messages)
            ' Index 3 of the last payment call is the stock number up to its dot followed by a
            ' single [FIN], and the retry must not add a second mark.
            Assert.Equal("1234[FIN]", CallOf(answers, "WIN.VEHICLES.PAYMENTS").Split("þ"c)(3))
        End Using
        ' Each failed post shows the reason once, prefixed with "Error : ".
        Assert.Equal({"Error : Offline", "Error : Offline"}, messages)
    End Sub

    <Fact>
    Public Sub PostSettlement_SendsTheAgreementNoOfTheSecondPartExchange()
        Dim vehicle = Enumerable.Repeat("", 127).ToArray()
        ' Two part exchanges: index 79 holds their regs, and index 88 holds their amounts, 500 and
        ' 700.
        vehicle(79) = "AB12CDE" & clsDmsData.VM & "XY34ZZZ"
        vehicle(88) = "500" & clsDmsData.VM & "700"
        ' The first part exchange carries AGR1 and CHQ1 as subvalues; the second carries only
        ' AGR2.
        vehicle(89) = "AGR1" & clsDmsData.SVM & "CHQ1" & clsDmsData.VM & "AGR2"
        vehicle(99) = "1234.1"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")},
                {"WIN.VEHICLE.DETAILS", String.Join("þ", vehicle)},
                {"WIN.VEHICLES.POST.SETTLEMENT.CHEQUE", "1"}})
            ' Next part exchange sits on a tab page the test does not show, so its click is raised directly.
            WorkStockVehicle(Sub(view)
                                 ' Raises the protected OnClick through reflection to move to the
                                 ' second part exchange before the settlement is posted.
                                 GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(DmsPurchaseOrderTests.Child(Of DmsButton)(view, "btnNextPx"), {EventArgs.Empty})
                                 Click(view, "btnPostSettlement2")
                             End Sub,
                             Sub(f) DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnPost").PerformClick())
            Dim posted = CallOf(answers, "WIN.VEHICLES.POST.SETTLEMENT.CHEQUE").Split("þ"c)
            ' The posted data carries the stock number, 2 for the second part exchange, and that
            ' part exchange's AGR2 at index 8.
            Assert.Equal({"1234.1", "2", "AGR2"}, {posted(0), posted(1), posted(8)})
        End Using
    End Sub

    ''' <summary>Answers stock 1234.1 with one invoice line split three ways (customers ANN, BOB, CAT): amounts 500, 300, 200, VAT 100, 60, 40.</summary>
    Private Function AnsweringThreeSplits(more As Dictionary(Of String, String)) As DmsServerFixture.ProgramAnswers
        ' A 20-field split record: customer codes at index 0, names at index 19, and paired amount
        ' and VAT values at indexes 7 to 14.
        Dim split = Enumerable.Repeat("", 20).ToArray()
        split(0) = "C1ýC2ýC3" : split(1) = "1ý1ý1" : split(6) = "CAR" : split(19) = "ANNýBOBýCAT"
        ' Indexes 7 and 8 hold 1000 and 200, the totals of the three splits: 500+300+200 and
        ' 100+60+40, which indexes 9 to 14 hold in pairs.
        split(7) = "1000" : split(8) = "200" : split(9) = "500" : split(10) = "100" : split(11) = "300" : split(12) = "60" : split(13) = "200" : split(14) = "40"
        more("WIN.VEHICLE.SPLIT.INVOICE.GET") = String.Join("þ", split)
        Return AnsweringStock(more)
    End Function

    <Fact>
    Public Sub ShowsTheVatOfEachOfThreeSplits()
        Dim vat2 As String = Nothing
        Using answers = AnsweringThreeSplits(New Dictionary(Of String, String))
            WorkStockVehicle(Sub(view) Click(view, "rmnnuConfigureSplit"),
                             Sub(f)
                                 ' Row 0's Vat (2) column must show 60, the VAT of the second
                                 ' split.
                                 If TypeOf f Is frmVehicleSplitInvoice Then vat2 = Report(f, "rptSplit").Item(0, "Vat (2)")
                                 f.Close()
                             End Sub)
        End Using
        ' Stays Nothing, and the test fails, if the split window never opened.
        Assert.Equal("60", vat2)
    End Sub

    <Fact>
    Public Sub HidesTheSecondSplitOfAnInvoiceLine()
        ' Marks that the line window has been handled, so the next appearance of the split window
        ' closes it instead of opening the line again.
        Dim lineShown = False
        Using answers = AnsweringThreeSplits(New Dictionary(Of String, String) From {{"WIN.VEHICLE.SPLIT.INVOICE.SET", "1"}})
            WorkStockVehicle(Sub(view) Click(view, "rmnnuConfigureSplit"),
                             Sub(f)
                                 If TypeOf f Is frmVehicleSplitInvoiceLine Then
                                     ' Hides the second split, then closes the line window.
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnDontShow2").PerformClick()
                                     lineShown = True
                                     f.Close()
                                 ElseIf TypeOf f Is frmVehicleSplitInvoice AndAlso Not lineShown Then
                                     ' The first time, row 0 is double-clicked to open its line
                                     ' window.
                                     DmsPurchaseOrderTests.DoubleClickRow(Report(f, "rptSplit"), 0)
                                 ElseIf TypeOf f Is frmVehicleSplitInvoice Then
                                     ' The split window's own Close button is used, and pressing
                                     ' it is what sends the saved split.
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnClose").PerformClick()
                                 Else
                                     f.Close()
                                 End If
                             End Sub)
            Dim saved = CallOf(answers, "WIN.VEHICLE.SPLIT.INVOICE.SET").Split("þ"c)
            ' Indexes 11 and 12, which held the second split's 300 and 60 in the answer, must both
            ' be saved as NO.
            Assert.Equal({"NO", "NO"}, {saved(11), saved(12)})
        End Using
    End Sub

    <Fact>
    Public Sub LaysOutThreeColumnsOfUserDefinedFieldsApart()
        Dim overlaps As New List(Of String), fields = Enumerable.Range(1, 60)
        ' Layout answer: the page caption, 60 field names, 60 types, four empty fields, then
        ' positions 1 to 60, each list joined with SVM.
        Dim layout = "Extrasþ" & String.Join(clsDmsData.SVM, fields.Select(Function(i) "F" & i)) & "þ" & String.Join(clsDmsData.SVM, fields.Select(Function(i) "S")) & "þþþþ" & String.Join(clsDmsData.SVM, fields)
        Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLE.LOAD.USER.DEFINED.FIELDS", layout}})
            WorkStockVehicle(Sub(view) Click(view, "btnUserDefined"),
                             Sub(f)
                                 If TypeOf f Is frmVehicleUserDefined Then
                                     ' Finds the tab page named by the answer's first field among
                                     ' all the children of the window.
                                     Dim page = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Text = "Extras")
                                     Dim ctls = page.Controls.Cast(Of Control).ToList()
                                     ' Every pair is tested in both orders, so one overlap is
                                     ' listed twice; the assert only requires that none is found.
                                     overlaps.AddRange(From a In ctls, b In ctls Where a IsNot b AndAlso a.Bounds.IntersectsWith(b.Bounds) Select a.Name & "/" & b.Name)
                                 End If
                                 f.Close()
                             End Sub)
        End Using
        Assert.Empty(overlaps)
    End Sub

    <Fact>
    Public Sub HidesAdoptOnAVehicleNotConsigned()
        ' A user with full vehicle access (privilege 1570), whom the privilege check leaves the button to.
        Dim user = GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' Sets the privilege record, then clears the static dmsuser cached on frmDmsBase so that
        ' the next read builds the user again from it.
        Extensions.Global.DmsUser.PrivilegeRecord = "Managerþ1570"
        user.SetValue(Nothing, Nothing)
        ' A 186-entry record whose index 185, field 186, holds 12000, while the other fields are
        ' left empty.
        Dim vehicle = Enumerable.Repeat("", 186).ToArray()
        vehicle(99) = "1234.1"
        vehicle(185) = "12000"
        Dim adopt As DevExpress.XtraBars.BarItemVisibility
        Try
            Using answers = _server.Answering(New Dictionary(Of String, String) From {
                    {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")},
                    {"WIN.VEHICLE.DETAILS", String.Join("þ", vehicle)}})
                ' Only reads the Adopt item's visibility after the status screen has loaded, so
                ' the privilege check and the vehicle's fields have both been applied.
                WorkStockVehicle(Sub(view) adopt = CType(DmsPurchaseOrderTests.Member(view, "btnAdopt2"), DevExpress.XtraBars.BarItem).Visibility)
            End Using
        Finally
            ' Logs staff 7 back in and clears the cache again, so that later tests do not keep the
            ' privilege set here.
            NavigatorMainWindowTests.LogInStaff7()
            user.SetValue(Nothing, Nothing)
        End Try
        ' Never means the item is hidden, not only disabled.
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, adopt)
    End Sub

    <Fact>
    Public Sub SendsTheStaffNoWhenField209HasChanged()
        ' Removing the reg, the server changes field 209 of the vehicle; the screen keeps the record it loaded first.
        Dim vehicle = Enumerable.Repeat("", 211).ToArray(), removed = False
        vehicle(99) = "1234.1"
        ' The details answer is built on each call: field 209 stays empty until the remove-reg
        ' program has been called, and holds X afterwards.
        Using answers = _server.Answering(Function(prog, data)
                                              Select Case prog
                                                  Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")
                                                  Case "WIN.VEHICLES.REMOVE.REG" : removed = True : Return "1"
                                                  Case "WIN.VEHICLE.DETAILS"
                                                      ' Index 208 is field 209, changed only on reads made
                                                      ' after the remove.
                                                      vehicle(208) = If(removed, "X", "")
                                                      Return String.Join("þ", vehicle)
                                              End Select
                                              Return Nothing
                                          End Function)
            ' Removing the reg is the only action, and the screen then sends its update while
            ' closing.
            WorkStockVehicle(Sub(view) Click(view, "btnRemoveReg2"))
            Dim update = CallOf(answers, "WIN.VEHICLE.UPDATE").Split("þ"c)
            ' The update must still send the stock number and, at index 209, the staff number 7.
            Assert.Equal({"1234.1", "7"}, {update(0), update(209)})
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheAuctionOfAVehicleInAnAuction()
        ' The vehicle, not sold (field 13), is in auction A9 (field 12) of auction house BCA (field 14).
        Dim vehicle = Enumerable.Repeat("", 14).ToArray(), auction As String = Nothing
        ' A 14-entry record: index 11 holds auction A9, index 12 holds 0, and index 13 holds the
        ' auction house.
        vehicle(11) = "A9"
        vehicle(12) = "0"
        vehicle(13) = "BCA"
        Using answers = _server.Answering(Function(prog, data)
                                              If prog = "WIN.AUCTION.VEHICLE.DETAILS" Then Return String.Join("þ", vehicle)
                                              If prog <> "WIN.REPORT.POPULATE" Then Return Nothing
                                              ' The populate answer is chosen by the program named
                                              ' at the start of its data: the auction list, then
                                              ' the auction's vehicles, and otherwise the auction
                                              ' refs that the vehicle form looks up.
                                              If data.StartsWith("WIN.VEHICLE.AUCTIONS.LIST") Then Return DmsPurchaseOrderTests.Report("DateýHouseýVehiclesýRef", "12/01/2027ýBCAý1ýAUC1")
                                              If data.StartsWith("WIN.VEHICLE.AUCTION.VEHICLES") Then Return DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")
                                              Return DmsPurchaseOrderTests.Report("RefýAuction", "A9ýBCA 12/01/2027")
                                          End Function)
            Run("Auction System", Function(f, n)
                                      Dim list = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of DmsReport).FirstOrDefault()
                                      ' The case is chosen by window type name joined with the
                                      ' step number, so each window's own steps are told apart.
                                      Select Case f.GetType().Name & n
                                          Case "frmAuctionSystem0" : Click(f, "btnListAuctions")
                                          Case "frmAuctionSystem1", "frmAuctionUpdate0"
                                              ' Both list windows wait until their report has
                                              ' rows, then open row 0.
                                              If list Is Nothing OrElse list.DataRowCount = 0 Then Return False
                                              DmsPurchaseOrderTests.DoubleClickRow(list, 0)
                                          Case "frmAuctionVehicleUpdate0"
                                              auction = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData).data("Auction", 1)
                                              ' Keeps waiting until the vehicle form has filled
                                              ' its auction field from the lookup.
                                              If auction = "" Then Return False
                                              f.Close()
                                          Case Else : f.Close()
                                      End Select
                                      Return True
                                  End Function)
        End Using
        ' The vehicle form shows the caption that the ref list gives for A9.
        Assert.Equal("BCA 12/01/2027", auction)
    End Sub

    ''' <summary>Raises the click of the toolbar button with the tag given, as a click on it does.</summary>
    Private Shared Sub ClickToolBar(f As Form, tag As String)
        ' The legacy WinForms ToolBar raises its button clicks through the toolbar itself, so the
        ' button is found by its Tag and OnButtonClick is invoked on the bar.
        Dim bar = DmsPurchaseOrderTests.Child(Of ToolBar)(f, "ToolBar1")
        Dim button = bar.Buttons.Cast(Of ToolBarButton).First(Function(b) CStr(b.Tag) = tag)
        ' OnButtonClick is protected, which is why it is called through reflection with a click
        ' event for that button.
        GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(button)})
    End Sub

    <Fact>
    Public Sub UpdateSpecAndPrice_AddsAnOptionAndShowsTheNewPrices()
        Dim steps As New List(Of String)
        ' A new vehicle (field 4): its spec is updated with its price.
        Dim details = Enumerable.Repeat("", 127).ToArray()
        ' Index 3 is field 4, set to New, and index 99 holds the stock number.
        details(3) = "New" : details(99) = "1234.1"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")},
                {"WIN.VEHICLE.DETAILS", String.Join("þ", details)},
                {"WIN.VEHICLE.PRICE", "1þþ20000þ18000þþþþþþþþ0"}})
            WorkStockVehicle(Sub(view) Click(view, "btnUpdateSpec2"),
                             Sub(f)
                                 If TypeOf f Is frmAddFactoryOption Then
                                     steps.Add("option")
                                     f.Close()
                                 ElseIf TypeOf f Is frmUpdateVehicleSpecAndPrice AndAlso steps.Count = 0 Then
                                     steps.Add("spec")
                                     ClickToolBar(f, "1")
                                 ElseIf TypeOf f Is frmUpdateVehicleSpecAndPrice Then
                                     steps.Add("spec again")
                                     ClickToolBar(f, "99")
                                 Else
                                     f.Close()
                                 End If
                             End Sub)
            ' Prices are asked for twice during the run, which the test ties to the spec window
            ' being shown twice.
            Assert.Equal(2, answers.Calls.Where(Function(c) c.Key = "WIN.VEHICLE.PRICE").Count())
        End Using
        ' The order shows that the spec window came back after the option window was closed.
        Assert.Equal({"spec", "option", "spec again"}, steps)
    End Sub

    <Fact>
    Public Sub ClosesTheStatusScreenOfAStockNoWithNoVehicle()
        ' The details call answers no vehicle (field 100 empty) for the row's stock number.
        Dim messages As New List(Of String), closed = False
        ' Only the report is answered, so the details call returns no vehicle and field 100 comes
        ' back empty.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")}})
            Run("Stock Analysis", Function(f, n)
                                      Dim view = Application.OpenForms.OfType(Of FrmViewVehicleStatus).LastOrDefault()
                                      If TypeOf f IsNot frmStockAnalysis Then
                                          f.Close()
                                      ElseIf n = 0 Then
                                          If Report(f, "DmsReport1").DataRowCount = 0 Then Return False
                                          DmsPurchaseOrderTests.DoubleClickRow(Report(f, "DmsReport1"), 0)
                                      ElseIf n = 1 Then
                                          ' The message is answered first; the screen is closed a step later, once its load has ended.
                                          Return view IsNot Nothing AndAlso messages.Contains("Invalid Stock Record!")
                                      ElseIf n = 2 Then
                                          ' Closing the screen at step 2 must also dispose it,
                                          ' which the assert checks.
                                          view.Close()
                                          closed = view.IsDisposed
                                      Else
                                          ' Step 3 closes the Stock Analysis window itself.
                                          f.Close()
                                      End If
                                      Return True
                                  End Function, messages)
        End Using
        Assert.Equal({"Invalid Stock Record!"}, messages)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub TellsWhenTheCapCodeBuiltOnTheExtendedInformationIsNotSaved()
        ' A user licensed for CAP; the server refuses the extended record's save (status 0 and its reason).
        Dim saved = Extensions.Global.DmsUser.Licence, messages As New List(Of String), built = False
        ' Sets the CAP licence on the global user, saving the old value first so the Finally can
        ' put it back.
        Extensions.Global.DmsUser.Licence = "CAP_HPI_ID"
        Try
            ' The extended-info program answers status 0 with the reason, so the save is refused.
            Using answers = AnsweringStock(New Dictionary(Of String, String) From {{"WIN.VEHICLE.POPULATE.EXTENDED.INFO", "0þRecord locked"}})
                WorkStockVehicle(Sub(view) Click(view, "btnViewExtended"),
                                 Sub(f)
                                     If TypeOf f Is FrmBuildVehicleForCap Then
                                         built = True
                                         ' The build window is closed with its own Close button,
                                         ' and built marks that the build has happened.
                                         DmsPurchaseOrderTests.Child(Of DevExpress.XtraEditors.SimpleButton)(f, "BtnClose").PerformClick()
                                     ElseIf built Then
                                         ' After the build, every window that comes back is
                                         ' closed.
                                         f.Close()
                                     ElseIf DmsPurchaseOrderTests.Child(Of DevExpress.XtraEditors.SimpleButton)(f, "BtnBuildCapCode").Enabled Then
                                         DmsPurchaseOrderTests.Child(Of DevExpress.XtraEditors.SimpleButton)(f, "BtnBuildCapCode").PerformClick()
                                     End If
                                 End Sub, messages)
                ' The extended-info call must still be made, and its data starts with S.
                Assert.StartsWith("S", CallOf(answers, "WIN.VEHICLE.POPULATE.EXTENDED.INFO"))
            End Using
        Finally
            ' Restores the licence even on failure, so later tests run with staff 7's own licence.
            Extensions.Global.DmsUser.Licence = saved
        End Try
        ' The refusal's reason is shown once with the prefix "Error: ".
        Assert.Equal({"Error: Record locked"}, messages)
    End Sub

End Class
