' Declares the option enums and delegate types that DmsReport exposes, and the async routines that
' load a report's rows from server programs through the shared dms object. RemoteCallAsync or
' PopulateAllPagesAsync gets page 1 first, together with the column types. SetColumnTypes must run
' before the rows are turned into a DataSet. GetPageAsync then fetches pages 2 to _PageCount one
' at a time, and each page is merged into that set; the caller receives the DefaultView of its
' first table. RemoteCallPhantomAsync only starts a report and records its name. _ReportName and
' _PageCount must hold the current report's values before PopulateAllPagesAsync or GetPageAsync
' runs, because both read them.
Imports Navigator.Core.Common
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Linq
Imports DorleVo.DmsReport
Imports System.Threading.Tasks
Imports DevExpress.XtraGrid.Columns
Imports Navigator.Packages.Authentication.Jwt.Model
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit.Model
Imports Core.Services
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.XtraTreeList
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports PrideRel
Imports System.Runtime.InteropServices

Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Count and None share 0, so a stored 0 matches either name. These values are not the
    ''' GroupFooterMode members that have the same names.
    ''' </summary>
    Public Enum AggregateEnum As Integer
        Count = 0
        Sum = 1
        Min = 2
        Max = 3
        Ave = 4
        ' Other names the designer files use for these values (aliases).
        None = Count
    End Enum

    Public Enum FocussedRowStyle As Integer
        Dotted = 0
        Solid = 1
    End Enum

    ''' <summary>
    ''' Every alias equals one of the three values 0, 1 or 2, so an integer cast above 2 matches no
    ''' name. Aliases compare equal to their target, so code should compare values; Enum.ToString on
    ''' an aliased value may return any of its names.
    ''' </summary>
    Public Enum GroupFooterMode As Integer
        Hidden = 0
        Always = 1
        IfExpanded = 2
        ' Other names the designer files use for these values (aliases).
        ActiveFilteredRows = Always
        Alignment = Hidden
        AlignWithColumn = Hidden
        All = Always
        AllGroups = Always
        AllRows = Always
        AllVisible = Always
        AlwaysOn = Always
        Auto = Hidden
        AutoCalc = Always
        AutoDetect = Hidden
        AutoIfGrouped = Hidden
        Average = Always
        Avg = Always
        Band = Hidden
        BelowData = Always
        Blank = Hidden
        Both = Always
        Bottom = Always
        BottomLeft = Always
        BottomOnly = Always
        Branch = Hidden
        byColumn = Always
        Check = Hidden
        Click = Hidden
        Closed = Hidden
        Collapsed = Hidden
        Combine = Always
        ComponentArt_Grid_CalculateValuesFromAllGroupItems = Always
        ''' <summary>
        ''' Here Count, and Sum further down, both mean Always (1), not the AggregateEnum values 0
        ''' and 1.
        ''' </summary>
        Count = Always
        DataBelow = Always
        DataMember = Hidden
        Days1 = Hidden
        [Default] = Hidden
        DefaultMode = Hidden
        DefaultOff = Hidden
        Descriptions = Hidden
        Detail = Hidden
        Detailed = Hidden
        Disabled = Hidden
        Display = Always
        DisplayText = Hidden
        DMSALL = Always
        DMSGROUPFOOTER_ACROSSCOLS = Always
        DmsNever = Hidden
        dtfFooterSkipLines = Hidden
        EachWithTotal = Always
        Empty = Hidden
        Enabled = Always
        Entry = Hidden
        eSum = Always
        EveryAutoFilter = Hidden
        EveryGroup = Always
        Everything = Always
        ''' <summary>
        ''' Only Expanded, OnExpand, OnExpanded, ShowOnExpand and VisibleIfExpanded map to
        ''' IfExpanded; every other alias is Hidden or Always.
        ''' </summary>
        Expanded = IfExpanded
        [False] = Hidden
        FirstColumn = Hidden
        FirstRow = Hidden
        Fixed = Hidden
        Footer = Always
        Footer_Off = Hidden
        FooterEdit = Hidden
        Footers_only = Always
        Full = Always
        FullSummary = Always
        GFM_DEFAULT = Hidden
        gfSquare = Hidden
        gfSummary = Always
        GlobalDetails = Hidden
        gmCount = Always
        Grand = Always
        Group = Hidden
        Group_Footer_After = Always
        GroupCount = Always
        GroupExpandOptions = Hidden
        GroupFooter = Always
        GroupFooterVisible = Always
        GroupNone = Hidden
        GroupSummariesOnly = Always
        GroupSummary = Always
        GroupSummaryWithData = Always
        GroupTop = Hidden
        gsNone = Hidden
        Hide = Hidden
        HideWhenGroupExpands = Hidden
        Horizontal = Hidden
        HorizontalRows = Hidden
        Inline = Hidden
        Invisible = Hidden
        Left = Hidden
        Link = Hidden
        list = Hidden
        MIN_MAX = Always
        ModeNone = Hidden
        Multiline = Hidden
        MultipleFooter = Always
        MultiSum = Always
        NewGroup = Hidden
        NoFooter = Hidden
        NoGroupSummary = Hidden
        None = Hidden
        Normal = Hidden
        NoSummary = Hidden
        Numbers = Hidden
        Off = Hidden
        [On] = Always
        OnBottom = Always
        one = Hidden
        OnExpand = IfExpanded
        OnExpanded = IfExpanded
        OnIDChange = Hidden
        OnlyFullGroup = Hidden
        OnlyShowRecordCount = Always
        OrderDesc = Hidden
        Overall = Always
        Permanent = Always
        Plain = Hidden
        readonlyreports = Hidden
        Recordcount = Always
        Right = Hidden
        Row = Hidden
        SalesLedger = Hidden
        Selected = Hidden
        SelectedRows = Hidden
        Selection = Hidden
        SelectiveTotals = Hidden
        Show = Always
        ShowAll = Always
        ShowAllByDefault = Always
        ShowColumnTotals = Always
        ShowCount = Always
        ShowNone = Hidden
        ShowOnExpand = IfExpanded
        ShowOnGroupByOnly = Hidden
        ShowOnRight = Always
        ShowSum = Always
        ShowSummaryAlways = Always
        ShowTotal = Always
        ShowValuesBeforeText = Always
        [Single] = Hidden
        SingleLine = Hidden
        SingleRowAtBottom = Always
        Singular = Hidden
        smYtext = Hidden
        Standard = Hidden
        [Static] = Hidden
        SubTotalsRow = Always
        Sum = Always
        Summarise = Always
        Summary = Always
        SummaryBottom = Always
        SummaryFooterVisible = Always
        SummaryInTotals = Always
        SummaryLastRow = Always
        SummaryMinimum = Always
        SummaryOnly = Always
        SummarySelected = Always
        SummaryText = Always
        SumOnly = Always
        Sums = Always
        Tagged = Hidden
        tbbSummary = Always
        Top = Hidden
        TopLevel = Hidden
        Total = Always
        Total_Only = Always
        TotalByGroup = Always
        TotalOnAllLevels = Always
        TotalOnly = Always
        Totals = Always
        Tree = Hidden
        [True] = Always
        UnderGroup = Always
        Unknown = Hidden
        Uppercase = Hidden
        UseWildCards = Hidden
        Values = Always
        ValuesOnly = Always
        Visible = Always
        VisibleAlways = Always
        VisibleColumns = Always
        VisibleGroup = Always
        VisibleIfExpanded = IfExpanded
        Yes = Always
        ByRow = Always
    End Enum

    ''' <summary>
    ''' Nearly every alias is Grid (0). Only CardView and VS_CARDVIEW give Card and SingleRecord
    ''' gives Layout, so no alias reaches Explorer, Tile or TCard.
    ''' </summary>
    Public Enum ViewStyles As Integer
        Grid = 0
        Card = 1
        Layout = 2
        Explorer = 3
        Tile = 4
        TCard = 5
        ' Other names the designer files use for these values (aliases).
        Band = Grid
        Banded = Grid
        BandedGridView = Grid
        BandedView = Grid
        Basic = Grid
        CardView = Card
        Column = Grid
        DataGrid = Grid
        DataGridBeginEditImmediate = Grid
        DataGridView = Grid
        DB = Grid
        [Default] = Grid
        DefaultView = Grid
        Detail = Grid
        DetailViews = Grid
        DisplayTable = Grid
        DmsGrid = Grid
        DropdownView = Grid
        dtsNormalView = Grid
        enGridView = Grid
        FlatView = Grid
        General = Grid
        Grid_View = Grid
        GridView = Grid
        GridViewStyle = Grid
        Home = Grid
        InfoMode = Grid
        LevelView = Grid
        LinesView = Grid
        List = Grid
        ListView = Grid
        MainView = Grid
        None = Grid
        NonEditable = Grid
        Normal = Grid
        NormalView = Grid
        PivotTable = Grid
        PopupEdit = Grid
        repGridView = Grid
        Report = Grid
        Report_View = Grid
        ReportView = Grid
        Repository = Grid
        ShowGrid = Grid
        SingleRecord = Layout
        Standard = Grid
        TabbedView = Grid
        Table = Grid
        TableView = Grid
        TreeList = Grid
        View = Grid
        ViewStyleSimple = Grid
        ViewXtraGrid = Grid
        VS_CARDVIEW = Card
        vsFixed = Grid
        vsGrid = Grid
        vsGridView = Grid
        vsTreeView = Grid
    End Enum

    ''' <summary>
    ''' These are the types of the same-named events the class declares, such as CellValueChanged,
    ''' CustomRowCellEdit, CustomUnboundColumnData, FetchCellStyle, RowSelected and RowColChange.
    ''' </summary>
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
    Public Delegate Sub CustomUnboundColumnDataEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
    Public Delegate Sub EditValueChangedEventHandler(sender As Object, e As System.EventArgs)
    ''' <summary>
    ''' Handlers get the cell's text as a third argument beside the DevExpress style arguments.
    ''' </summary>
    Public Delegate Sub FetchCellStyleEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs, CellText As String)
    Public Delegate Sub FetchRowStyleEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
    ''' <summary>
    ''' The sender is typed as the report control itself rather than Object.
    ''' </summary>
    Public Delegate Sub PopulateCompleteEventHandler(Sender As DmsReport)
    Public Delegate Sub RowClickedEventHandler(rowno As Integer)
    Public Delegate Sub RowColChangeEventHandler(ByVal Sender As System.Object, e As RowColChangeEventArgs)
    Public Delegate Sub RowSelected2EventHandler(rowNo As Integer)
    Public Delegate Sub RowSelectedEventHandler(rowNo As Integer)


    ''' <summary>
    ''' Sets _ReportName and _PageCount as side effects, which PopulateAllPagesAsync and
    ''' GetPageAsync later read. A short response raises ExternalException, so callers must catch
    ''' it.
    ''' </summary>
    Private Async Function RemoteCallAsync(popParams As DynamicArray) As Task(Of DataView)

        Dim int1 As Integer
        Dim int2 As Integer
        Dim Result As DataView
        Dim objDataSet = New DataSet

        ' The record key includes the control's Name so that two reports on one form keep separate
        ' working records.
        dms.CreateRecordOnly("Temp_" & Name)
        ' The whole server response replaces the temp record; its fields are separated by
        ' clsDmsData.AM.
        dms.record("Temp_" & Name) = Await dms.CallProgAsync("WIN.REPORT.POPULATE", popParams)
        Dim Temp = dms.record("Temp_" & Name).StringVal.Split(CChar(clsDmsData.AM))

        ' Fewer than four fields means no name, page count and column types came back, so the
        ' report is treated as failed and named by its first parameter.
        If dms.Dcount("Temp_" & Name) <= 3 Then
            Throw New ExternalException("Report failed - investigate program - " & popParams.Extract(1))
        End If

        _ReportName = dms.data("Temp_" & Name, 1)
        _PageCount = dms.datanumeric("Temp_" & Name, 2)
        ' Fields 3 and 4 are read before the deletes below; afterwards they sit at positions 1 and
        ' 2. For example, name, 4, typesA, typesB, rows… becomes typesA, typesB, rows….
        SetColumnTypes(dms.record("Temp_" & Name), 3, 4)
        ' Deleting field 1 twice removes the name and the page count, because the second delete
        ' acts on the shifted record, so the data set is built from the column-type fields onward.
        dms.Delete("Temp_" & Name, 1)
        dms.Delete("Temp_" & Name, 1)

        Dim dar = dms.record("Temp_" & Name).StringVal.Split(CChar(clsDmsData.AM))
        ' This is dms's GetDataSet, taking the whole record, not the unqualified GetDataSet that
        ' PopulateAllPagesAsync and GetPageAsync call with split rows.
        objDataSet = dms.GetDataSet(dms.record("Temp_" & Name))

        ' Page 1 arrives with the populate response, so only pages 2 onward are fetched; a page
        ' count of 1 or less fetches nothing more.
        For int1 = 2 To _PageCount
            ' With _PageCount = 3, pages 2 and 3 are fetched in that order, and each returned
            ' table is merged into the matching table of the set.
            objDataSet.Merge(Await GetPageAsync(int1))
        Next
        ' Only the first table is returned, as its DefaultView, so any other tables in the set are
        ' dropped.
        Result = objDataSet.Tables(0).DefaultView
        Return Result

    End Function

    ''' <summary>
    ''' Creates dms when it is missing, so this can be the first server call the control makes. It
    ''' sets _ReportName but never _PageCount.
    ''' </summary>
    Private Async Function RemoteCallPhantomAsync() As Task(Of String)

        Dim popParams As New DynamicArray

        If IsNothing(dms) Then
            dms = New clsDmsData
        End If

        dms.CreateRecordOnly("Temp_" & Name)
        ' The program name becomes the first field and the existing parameters follow it.
        popParams.StringVal = PopulateProgName & "þ" & PopulateParams.StringVal

        ' The Finally resets NoEvents even when the call throws, so the flag does not stay set
        ' after a failed call.
        dms.NoEvents = True
        Try
            dms.record("Temp_" & Name) = Await dms.CallProgAsync("WIN.REPORT.POPULATE.PHANTOM", popParams)
        Finally
            dms.NoEvents = False
        End Try

        ' Only the first field, the report name, is returned.
        _ReportName = dms.data("Temp_" & Name, 1)

        Return _ReportName

    End Function


    ''' <summary>
    ''' Takes page 1 either from the "response" record or from a GETPAGE call, then adds pages 2 to
    ''' _PageCount.
    ''' </summary>
    Private Async Function PopulateAllPagesAsync() As Task(Of DataView)

        Dim int1 As Integer
        Dim int2 As Integer
        Dim Result As DataView
        Dim pgs()() As String

        Dim objDataSet As DataSet

        dms.CreateRecordOnly(CStr(TmpRecordName))
        dms.CreateRecordOnly("pars")
        ' Field 1 holds the report name and field 2 the page number, the same layout GetPageAsync
        ' builds in "pars2".
        dms.data("pars", 1) = _ReportName
        dms.data("pars", 2) = 1
        dms.Log("[Report] [" & _ReportName & "] Retrieving Page 1")

        ' A non-empty third field means page 1 was already delivered in the response; it is reused
        ' and then cleared, so the next run asks the server again.
        If dms.data("response", 3) <> "" Then
            dms.record(CStr(TmpRecordName)).StringVal = dms.record("response").StringVal
            dms.Delete(CStr(TmpRecordName), 1)
            dms.Delete(CStr(TmpRecordName), 1)
            dms.data("response", 3) = ""
        Else
            dms.record(CStr(TmpRecordName)) = Await dms.CallProgAsync("WIN.REPORT.GETPAGE", dms.record("pars"))

        End If

        dms.Log("[Report] [" & _ReportName & "] Retrieved Page 1")
        ' Rows are split on RowDelimiter, then each row on ColDelimiter. Three rows of four values
        ' give pgs as three arrays of length 4. An empty record gives one row holding one empty
        ' value, so pgs(1) does not exist.
        pgs = dms.record(CStr(TmpRecordName)).StringVal.Split(RowDelimiter).Select(Function(r) r.Split(ColDelimiter)).ToArray()

        ' The first two rows of page 1 carry the column types, so they must be read before the
        ' rows are loaded.
        SetColumnTypes(pgs(0), pgs(1))
        objDataSet = GetDataSet(pgs)

        ' Pages are awaited one after another because GetPageAsync writes into the same shared
        ' records on each call.
        For int1 = 2 To _PageCount
            dms.Log("[Report] [" & _ReportName & "] Retrieving Page " & int1)
            objDataSet.Merge(Await GetPageAsync(int1))
            dms.Log("[Report] [" & _ReportName & "] Retrieved Page " & int1)
        Next
        Result = objDataSet.Tables(0).DefaultView
        Return Result

    End Function

    ''' <summary>
    ''' Each call overwrites the shared "page" and "pars2" records and returns only the first table.
    ''' Column types are not set here, so those set from page 1 stay in force.
    ''' </summary>
    Private Async Function GetPageAsync(page As Integer) As Task(Of DataTable)

        Dim Result As DataTable
        Dim pgs()() As String

        Dim pars2 As DynamicArray

        dms.CreateRecordOnly("page")
        dms.CreateRecordOnly("pars2")
        dms.data("pars2", 1) = _ReportName
        dms.data("pars2", 2) = page
        dms.record("page") = Await dms.CallProgAsync("WIN.REPORT.GETPAGE", dms.record("pars2"))
        ' Uses the same row and column split as page 1 in PopulateAllPagesAsync.
        pgs = dms.record("page").StringVal.Split(RowDelimiter).Select(Function(r) r.Split(ColDelimiter)).ToArray()
        Result = GetDataSet(pgs).Tables(0)
        Return Result

    End Function


End Class
