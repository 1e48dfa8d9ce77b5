' Drives the DorleVo report and list-table controls on real, shown forms against the shared DMS
' server fixture, whose Answering scope replies to named server programs and records each call.
' Each report test puts a control on a form, fills it through PopulateCallAsync or PopulateCall,
' and pumps the message loop until the task or the PopulateComplete event finishes. It then checks
' rows, filters, columns, group totals or printing. List-table tests fill through
' PopulateCallWaiting and read the inner ListView by reflection to check row order. Every test
' here belongs to the "DmsServer" xUnit collection, so none runs in parallel with others in it.
Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' DorleVo: a grid report filled from a server program's reply (WIN.REPORT.POPULATE,
' answered here in place of the server program) and filtered.
<Collection("DmsServer")>
Public Class DorleVoReportTests
    ''' <summary>
    ''' Collection fixture handed in by xUnit and shared by every test in the collection.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub ShowsAndFiltersAReportFilledByTheServer()
        Using form As New Form With {.Width = 700, .Height = 400}, report As New DmsReport With {.Name = "rptStock", .Dock = DockStyle.Fill}
            form.Controls.Add(report)
            form.Show()
            ' Fields are split by þ and values by ý: a title, a number, the column names Stock No,
            ' Make and Price, their widths, one more value, then three rows.
            Dim reply = "Stock Listþ1þStock NoýMakeýPriceþ10ý10ýTM10þ100.1ýFORDý12500þ100.2ýVAUXHALLý8995þ100.3ýFORDý15000"
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", reply}})
                Dim populate = report.PopulateCallAsync("WIN.STOCK.LIST", New PrideRel.DynamicArray With {.StringVal = "1ý2"})
                ' Pumping DoEvents lets work the populate posts to this thread run, and Result is
                ' read only once IsCompleted holds, so the thread is never blocked on it.
                While Not populate.IsCompleted
                    Application.DoEvents()
                End While
                Assert.True(populate.Result)
                ' The report forwards the requested program and its parameters as one string,
                ' program name then þ then "1ý2". Single also proves exactly one server call was
                ' made.
                Assert.Equal("WIN.STOCK.LISTþ1ý2", answers.Calls.Single().Value)
            End Using
            Assert.Equal(3, report.DataRowCount)
            ' The indexer takes a zero-based row and a column name, so row 1 is the second row,
            ' VAUXHALL.
            Assert.Equal("VAUXHALL", report(1, "Make"))
            ' Price comes back as a Decimal, 8995D, not as the text sent.
            Assert.Equal(8995D, report.DataView(1)("Price"))

            ' With the filter set on the GridView, two FORD rows remain. Row 1 then names the
            ' second visible row, 100.3, so the indexer follows the filtered view.
            CType(report.MainView, DevExpress.XtraGrid.Views.Grid.GridView).ActiveFilterString = "[Make] = 'FORD'"
            Assert.Equal(2, report.VisibleRows)
            Assert.Equal("100.3", report(1, "Stock No"))
            report.ClearFilterView()
            Assert.Equal(3, report.VisibleRows)

            ' Print opens the preview (laid out on A4 landscape, or the grid's picture where no
            ' printer is set up); it is closed here once it shows.
            Dim preview As Object = Nothing
            ' Print shows a modal preview that blocks this call. A WinForms timer on this thread
            ' still ticks inside that modal loop and closes the preview.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub() ClosePreview(closer, preview)
            closer.Start()
            Try
                report.Print()
            Finally
                ' Disposing the timer in Finally stops further ticks even if Print throws.
                closer.Dispose()
            End Try
            Assert.False(report.GridView1.OptionsPrint.AutoWidth)
            ' A Boolean means a PrintPreviewDialog appeared, so landscape must be True. Otherwise
            ' preview holds the picture's size, which must equal the grid control's size.
            Assert.Equal(If(TypeOf preview Is Boolean, CObj(True), report.GridControl1.Size), preview)
        End Using
    End Sub

    <Fact>
    Public Sub ShowsEachColumnOfTheReportOnce()
        Using form As New Form, report As New DmsReport With {.Name = "rptCustomers", .Dock = DockStyle.Fill}
            form.Controls.Add(report)
            form.Show()
            Using _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", "Customersþ1þIdýNameþ10ý10þC100ýSMITH"}})
                Dim populate = report.PopulateCallAsync("WIN.CUSTOMER.SEARCH", New PrideRel.DynamicArray)
                While Not populate.IsCompleted
                    Application.DoEvents()
                End While
            End Using
            ' The grid hosts one DataGridView child, and its headers must be Id and Name with
            ' neither repeated.
            Dim shown = report.GridControl1.Controls.OfType(Of DataGridView)().Single().Columns.Cast(Of DataGridViewColumn)()
            Assert.Equal({"Id", "Name"}, shown.Select(Function(c) c.HeaderText))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsEachGroupTotalOnceWhenAReportIsLoadedAgain()
        Dim reply = "Stock Listþ1þStock NoýMakeýPriceþ10ý10ýTR10þ100.1ýFORDý12500þ100.2ýVAUXHALLý8995"
        Using form As New Form, report As New DmsReport With {.Name = "rptTotals", .Dock = DockStyle.Top}, tablet As New DmsReportTablet With {.Name = "rptTotalsTablet", .Dock = DockStyle.Fill}
            form.Controls.Add(tablet)
            form.Controls.Add(report)
            form.Show()
            Using _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", reply}})
                ' The same reply is loaded twice into both a DmsReport and a DmsReportTablet. Each
                ' GroupSummary must still hold a single Price entry, so a reload must not add
                ' summaries again.
                For load As Integer = 1 To 2
                    Dim populate = report.PopulateCallAsync("WIN.STOCK.LIST", New PrideRel.DynamicArray With {.StringVal = "1"})
                    While Not populate.IsCompleted
                        Application.DoEvents()
                    End While
                    Assert.True(populate.Result)
                    tablet.PopulateCall("WIN.STOCK.LIST", New PrideRel.DynamicArray With {.StringVal = "1"})
                Next
            End Using
            Assert.Equal({"Price"}, report.GridView1.GroupSummary.Select(Function(s) s.FieldName))
            ' The tablet's grid is found among its child controls.
            Dim tabletView = CType(tablet.Controls.OfType(Of DevExpress.XtraGrid.GridControl)().Single().MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Assert.Equal({"Price"}, tabletView.GroupSummary.Select(Function(s) s.FieldName))
        End Using
    End Sub

    <Fact>
    Public Sub ATabletReportBoundToARecordShowsALineAddedLater()
        Using form As New Form, report As New DmsReportTablet With {.Name = "rptLines", .Dock = DockStyle.Fill}
            form.Controls.Add(report)
            form.Show()
            Dim dms As New clsDmsData
            ' Record Lines keeps codes in attribute 1 and quantities in attribute 2, one value per
            ' row.
            dms.CreateRecordOnly("Lines")
            dms.data("Lines", 1, 1) = "C100"
            dms.data("Lines", 2, 1) = "2"
            report.DmsDataControl = dms
            ' Binds attributes 1 and 2 to the columns Code and Qty, each ten wide.
            report.PopulateToDynArray("Lines", {1, 2}, {"Code", "Qty"}, {"10", "10"})
            Assert.Equal(1, report.DataRowCount)
            ' Writing value 2 of both attributes must add a second row without repopulating, so
            ' the tablet reads the bound record live. Row index 1 is then C200.
            dms.data("Lines", 1, 2) = "C200"
            dms.data("Lines", 2, 2) = "1"
            Assert.Equal(2, report.DataRowCount)
            Assert.Equal("C200", report(1, "Code"))
        End Using
    End Sub

    <Fact>
    Public Sub ATabletReportFilledBeforeItsFormShowsShowsEveryPage()
        Using form As New Form, report As New DmsReportTablet With {.Name = "rptPages", .Dock = DockStyle.Fill}
            form.Controls.Add(report)
            Dim complete As Boolean = False
            AddHandler report.PopulateComplete, Sub(r) complete = True
            ' The POPULATE reply carries two rows and WIN.REPORT.GETPAGE one more. Expecting three
            ' rows means the extra page is fetched before PopulateComplete fires.
            Using _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", "Stock Listþ2þStock NoýMakeþ10ý10þ100.1ýFORDþ100.2ýVAUXHALL"}, {"WIN.REPORT.GETPAGE", "Stock NoýMakeþ10ý10þ100.3ýFORD"}})
                report.PopulateCall("WIN.STOCK.LIST", New PrideRel.DynamicArray With {.StringVal = "1"})
                Dim waited = Stopwatch.StartNew()
                ' The 10-second cap makes a missing event fail the assertion instead of hanging
                ' the test.
                While Not complete AndAlso waited.Elapsed.TotalSeconds < 10
                    Application.DoEvents()
                End While
            End Using
            ' The form is shown only after filling, which is the case this test covers.
            form.Show()
            Assert.True(complete)
            Assert.Equal(3, report.DataRowCount)
            Assert.Equal("100.3", report(2, "Stock No"))
        End Using
    End Sub

    ' Notes the preview's page orientation (print preview) or picture size (no printer), then closes it.
    Private Shared Sub ClosePreview(closer As Timer, ByRef preview As Object)
        ' Returns while no modal form exists yet, so the timer keeps ticking until the preview
        ' shows.
        Dim f = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.Modal)
        If f Is Nothing Then Return
        ' Stopping first keeps a later tick from acting on the same dialog again.
        closer.Stop()
        Dim print = TryCast(f, PrintPreviewDialog)
        ' Close is posted rather than called, so it runs after this tick returns. That lets the
        ' page settings still be read on the next line.
        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
        ' The ByRef parameter writes back to the test's captured preview variable.
        preview = If(print IsNot Nothing, CObj(print.Document.DefaultPageSettings.Landscape), f.Controls.OfType(Of PictureBox)().Single().Image.Size)
    End Sub
    ' A list table sorted by its first data column (column 1, beside the blank index column) lists
    ' its rows by that column and still counts three rows, after one sort and after another.
    <Fact>
    Public Sub SortsAListTableByTheColumnAskedFor()
        Using form As New Form, table As New DmsTable With {.Name = "tblContacts", .Dock = DockStyle.Fill}
            form.Controls.Add(table)
            form.Show()
            ' Rows are Smith/B, Adams/C and Jones/A.
            Using _server.Answering(New Dictionary(Of String, String) From {{"WIN.CONTACT.LIST", "NameýCodeþ10ý10þSmithýBþAdamsýCþJonesýA"}})
                table.PopulateCallWaiting("WIN.CONTACT.LIST", New PrideRel.DynamicArray)
            End Using
            ' The inner ListView is private and is reached through a reflection helper from
            ' another test class.
            Dim grid = CType(DmsPurchaseOrderTests.Member(table, "myDataGrid"), ListView)
            table.SortColumn(1, SortOrder.Ascending)
            ' SubItems(1) holds Name, because SubItems(0) is the blank index column.
            Assert.Equal({"Adams", "Jones", "Smith"}, grid.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
            Assert.Equal(3, table.RowCount)
            ' Sorting by Code (A, B, C) gives Jones, Smith, Adams. RowCount stays 3, so sorting
            ' neither adds nor drops rows.
            table.SortColumn(2, SortOrder.Ascending)
            Assert.Equal({"Jones", "Smith", "Adams"}, grid.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
            Assert.Equal(3, table.RowCount)
        End Using
    End Sub

    ' A list table that keeps its results on disk (CacheResults) fills from the server program on
    ' the first call, and from the kept copy on the next.
    <Fact>
    Public Sub FillsAListTableThatKeepsItsResults()
        ' A parameter string that is unique per run keeps a cache file from an earlier run from
        ' answering the first pass.
        Dim params As New PrideRel.DynamicArray With {.StringVal = "J" & Guid.NewGuid().ToString("N")}
        For Each pass In {1, 2}
            Using form As New Form, table As New DmsTable With {.Name = "TblJobCode", .Dock = DockStyle.Fill, .CacheResults = True}
                form.Controls.Add(table)
                form.Show()
                Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.JOB.CODES", "CodeýDescriptionþ10ý30þSVýServiceþMOTýMOT test"}})
                    table.PopulateCallWaiting("WIN.JOB.CODES", params)
                    ' Pass 1 expects one server call and pass 2 none, because the kept copy
                    ' answers the second pass.
                    Assert.Equal(If(pass = 1, 1, 0), answers.Calls.Where(Function(c) c.Key = "WIN.JOB.CODES").Count())
                End Using
                Assert.Equal(2, table.RowCount)
                ' Row 2, column 2 is "MOT test", so data indexes rows and columns from 1.
                Assert.Equal("MOT test", table.data(2, 2))
            End Using
        Next
        ' Removes the cache file, named program-parameters.table, so runs don't leave files
        ' behind.
        IO.File.Delete(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DmsNavigator", "cache", "WIN.JOB.CODES-" & params.StringVal & ".table"))
    End Sub

    ' A list table sorted by a date column lists its dated rows in date order and an undated row
    ' after them.
    <Fact>
    Public Sub SortsAListTableByADateColumnWithAnUndatedRow()
        Using form As New Form, table As New DmsTable With {.Name = "tblContacts", .Dock = DockStyle.Fill}
            form.Controls.Add(table)
            form.Show()
            ' Adams's date comes before Smith's, and Jones's "n/a" is not a date.
            Using _server.Answering(New Dictionary(Of String, String) From {{"WIN.CONTACT.LIST", "NameýDueþ10ý10þSmithý02/01/2024þAdamsý01/01/2024þJonesýn/a"}})
                table.PopulateCallWaiting("WIN.CONTACT.LIST", New PrideRel.DynamicArray)
            End Using
            Dim grid = CType(DmsPurchaseOrderTests.Member(table, "myDataGrid"), ListView)
            ' Column 2 is Due. The undated Jones row must sort after both dated rows.
            table.SortColumn(2, SortOrder.Ascending)
            Assert.Equal({"Adams", "Smith", "Jones"}, grid.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        End Using
    End Sub
End Class
