' Shows tabular data in the myDataGrid ListView, where one logical row may span several
' consecutive items that all carry the row's number in Tag, with column 0 reserved for the index
' or checkbox cell and data in columns 1 to m_NoCols. PopulateCall (on a worker thread) and
' PopulateCallWaiting both run RemoteCall. RemoteCall loads a DynamicArray from the data object or
' a cache file, builds headers and widths from its first two fields, and passes the rest to
' AddMultiRow. Click, key, check and menu handlers map ListView indices back to row numbers and
' raise the row events. Sorting, printing and CSV export read the same items.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports PrideRel
Imports DorleVo.clsDmsData

''' <summary>
''' Marks RowSelected as the default event, so the form designer wires that event when the control
''' is double-clicked there.
''' </summary>
<System.ComponentModel.DefaultEvent("RowSelected")>
Public Class DmsTable
    Implements DorleVo.IDmsControl

    ''' <summary>
    ''' Comparer installed as the ListView's ListViewItemSorter. ColumnClick and SortColumn set its
    ''' column, order and sort type and then call Sort, which is the only way items get reordered
    ''' because Sorting starts as None.
    ''' </summary>
    Private lvwColumnSorter As TableSorter

    ''' <summary>
    ''' Row events carry the logical row number taken from an item's Tag, not the ListView index;
    ''' several items share one number when a row has several lines.
    ''' </summary>
    Public Event RowSelected(ByVal RowNo As Integer)
    Public Event FullRowSelected(ByVal sender As DmsTable, ByVal Rowno As Integer)
    Public Event FullRowDeselected(ByVal sender As DmsTable, ByVal Rowno As Integer)
    ''' <summary>
    ''' Raised together with Populated at the end of RemoteCall: after success, after an error, and
    ''' when the data holds no data rows.
    ''' </summary>
    Public Event FullPopulated(ByVal sender As DmsTable)
    Public Event RowDeselected(ByVal rowno As Integer)
    Public Event RowClick(ByVal RowNo As Integer)
    ''' <summary>
    ''' Raised from the control's own double-click; double-clicks on the list go to
    ''' myDataGrid_DoubleClick and raise RowSelected or RowDeselected instead.
    ''' </summary>
    Public Event DoubleClick()
    ''' <summary>
    ''' Raised from DmsTable_Enter, that is whenever the control receives focus, not on a mouse
    ''' click.
    ''' </summary>
    Public Event Click()
    ''' <summary>
    ''' MenuNo is the zero-based position of the clicked item in the list passed to CreateMenu;
    ''' RowNo is the Tag of the item at m_CurRowSel.
    ''' </summary>
    Public Event MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer)
    ''' <summary>
    ''' When True, RemoteCall reads results from a file keyed by program name and parameters if one
    ''' exists, and otherwise writes the fetched results to it.
    ''' </summary>
    Public Property CacheResults As Boolean = False
    ''' <summary>
    ''' Count of data columns; the ListView holds m_NoCols + 1 columns because Cols also adds the
    ''' index column at position 0.
    ''' </summary>
    Dim m_NoCols As Integer = 0
    ''' <summary>
    ''' Number of logical rows. AddRow adds one per call, AddMultiRow sets it to the data row count,
    ''' ClearTable and Cols reset it to 0, and ReHighlight adds one per tag group. DeleteRow leaves
    ''' it unchanged, so row numbers can have gaps.
    ''' </summary>
    Dim m_Rows As Integer = 0
    ''' <summary>
    ''' Item buffer rebuilt by each AddRow call, one item per line of the row being added.
    ''' </summary>
    Dim m_TextCol As ListViewItem()
    ''' <summary>
    ''' ListView index of the first item of the row last clicked, used by the double-click, Enter
    ''' key and menu handlers; the Up and Down keys move it by one within 1 to m_Rows.
    ''' </summary>
    Dim m_CurRowSel As Integer = 0
    Dim m_Background As System.Drawing.Color
    Dim m_BorderStyle As System.Windows.Forms.BorderStyle
    ''' <summary>
    ''' Mirrors the last NoRefresh value: each True calls BeginUpdate and each False calls
    ''' EndUpdate.
    ''' </summary>
    Dim m_NoRefresh As Boolean = False
    Dim m_AllowManualSort As Boolean = False
    ''' <summary>
    ''' Title drawn at the top of each printed page; Print sets it before printing starts.
    ''' </summary>
    Dim m_HeaderText As String
    Dim m_width As Integer = 0
    Dim m_height As Integer = 0
    ''' <summary>
    ''' Checkbox mode. It shows checkboxes, makes SumColumn count only checked items, makes
    ''' double-click report the check state, and makes resizeTable reserve 25 pixels for column 0.
    ''' </summary>
    Dim m_TableChecked As Boolean = False
    ''' <summary>
    ''' Set by the RowChecked setter while it changes a check state, so myDataGrid_ItemCheck raises
    ''' no events for that programmatic change.
    ''' </summary>
    Dim m_noevents As Boolean = False
    Dim m_ColumnAutosize As Boolean = True
    ''' <summary>
    ''' Chooses the myDataGrid_Click path: True keeps the user's selection as made, False reselects
    ''' every line of the clicked row.
    ''' </summary>
    Dim m_AllowMultiSelect As Boolean = False
    ''' <summary>
    ''' Sized by Cols to the column count; AddMultiRow declares a local of the same name that hides
    ''' this field inside that method.
    ''' </summary>
    Dim lstsub As ListViewItem.ListViewSubItem()
    ''' <summary>
    ''' Banded colours whole rows through BackColor; any other value makes AddRow, AddMultiRow and
    ''' ReHighlight change only ForeColor and font.
    ''' </summary>
    Private m_Style As Style = Style.Banded


    ''' <summary>
    ''' Has only two distinct values, Banded = 1 and Bolded = 2. The code tests only for
    ''' Style.Banded, so every alias behaves as Banded and Bolded takes the foreground-colour path.
    ''' </summary>
    Public Enum Style
        Banded = 1
        Bolded = 2
        ' Other names the designer files use for these values (aliases).
        _3D = Banded
        All = Banded
        asList = Banded
        Blue_Bar_On_Select = Banded
        Border3DStyle = Banded
        Border_With_SingleHeader = Banded
        Borland = Banded
        CheckBox = Banded
        CheckBoxes = Banded
        CheckStyle = Banded
        Classic = Banded
        Column = Banded
        ColumnHeader = Banded
        ColumnHeaders = Banded
        Columns = Banded
        ComboList = Banded
        comboStyle = Banded
        CoolWithButtons = Banded
        CustomerRequests = Banded
        CustomTable = Banded
        DataGrid = Banded
        [Default] = Banded
        DefaultSingleSelect = Banded
        DevExpress = Banded
        DevExpressBlue = Banded
        Display = Banded
        DMS6 = Banded
        DmsDealerOptionPages = Banded
        DmsDefault = Banded
        DmsHotSpot = Banded
        DmsListBox = Banded
        DmsRadio = Banded
        DmsTable = Banded
        eCustomReport = Banded
        Elite = Banded
        EntryRowFixed = Banded
        enumStyleFullGrid = Banded
        Excel = Banded
        Fancy1 = Banded
        Filtered = Banded
        FitToParentControl = Banded
        Fixed_Single = Banded
        Flat = Banded
        Form = Banded
        FoxPro = Banded
        Full = Banded
        FullRowSelect = Banded
        General = Banded
        Green = Banded
        Grid = Banded
        GridLines = Banded
        GridStyle = Banded
        List = Banded
        Lists = Banded
        ListBox = Banded
        ListStyle = Banded
        ListviewTill = Banded
        Lookup = Banded
        MainViewCard = Banded
        Multiline = Banded
        multiple_selectable = Banded
        MWTable = Banded
        NavDefault = Banded
        NoFixedOneColumnControl = Banded
        NoGrid = Banded
        NoHeader = Banded
        None = Banded
        Normal = Banded
        NotDefined = Banded
        NoTitles = Banded
        Numeric = Banded
        Office2007Scheme1 = Banded
        OnClickFull = Banded
        OptionList = Banded
        Outlook = Banded
        OverLine = Banded
        Picklist = Banded
        PropertySheet = Banded
        Purple = Banded
        [ReadOnly] = Banded
        ReadWrite = Banded
        Relaxed = Banded
        Report = Banded
        Row = Banded
        rptLogging = Banded
        Selection = Banded
        SelectLine = Banded
        Sheet = Banded
        Simple_ReadWrite_SingleSelect = Banded
        [Single] = Banded
        SingleColumn = Banded
        SingleRowSelect = Banded
        SingleSelect = Banded
        SingleTable = Banded
        Spreadsheet = Banded
        Standard = Banded
        Style1 = Banded
        STYLE_2 = Banded
        StyleCell1 = Banded
        Table = Banded
        TableSimple = Banded
        TableWithCheckbox = Banded
        Tabular = Banded
        tblMulti = Banded
        TextOnly = Banded
        Trial = Banded
        tsGridView = Banded
        tsReadOnlyTableStyle = Banded
        TwoColumns = Banded
        UltraFlat = Banded
        WindowsXPBitmap = Banded
        XL = Banded
        XPStyle = Banded
        remote_server = Banded
    End Enum

    ''' <summary>
    ''' Progress callbacks are called with the delegate's own Invoke, which runs the target on the
    ''' calling thread rather than marshalling it to the UI thread.
    ''' </summary>
    Public Delegate Sub SetupProgressBar(ByVal min As Integer, ByVal max As Integer, ByVal visible As Boolean)
    Public Delegate Sub IncProgressbar()

    ''' <summary>
    ''' Writes a new line, then the short date, long time and Text, but only when the log file
    ''' already exists. It does not create the file, and any write error is swallowed.
    ''' </summary>
    Public Sub AppendDiagnostics(ByVal Text As String, Optional ByVal NavEx As DmsNavigatorException = Nothing)
        Try
            If IO.File.Exists(clsDmsData.LogFile()) Then
                Using sw As IO.StreamWriter = IO.File.AppendText(clsDmsData.LogFile())
                    sw.Write(vbCrLf & DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToLongTimeString & " : " & Text)
                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the STA thread that ExportCsv() starts, since the save dialog needs a
    ''' single-threaded apartment; a cancelled dialog writes nothing.
    ''' </summary>
    Private Sub TExportCsv()
        Try
            SaveFileDialog1.Filter = "CSV File (*.csv)|*.csv"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ExportCsv(SaveFileDialog1.FileName)
            End If
        Catch ex As Exception
            LogError($"DmsTable_ExportCsv - Error: {ex.Message}")
        End Try
    End Sub


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Create an instance of a ListView column sorter and assign it 
        ' to the ListView control.
        lvwColumnSorter = New TableSorter()
        ' Details view with full-row select shows one line per item across all columns.
        ' MultiSelect stays on regardless of AllowMultiSelect because myDataGrid_Click narrows the
        ' selection itself.
        With myDataGrid
            .ListViewItemSorter = lvwColumnSorter
            .AllowColumnReorder = False
            .FullRowSelect = True
            .HeaderStyle = ColumnHeaderStyle.Nonclickable
            ' With Sorting at None the ListView does not reorder items as they are added; only
            ' explicit Sort calls through lvwColumnSorter do.
            .Sorting = System.Windows.Forms.SortOrder.None
            .GridLines = False
            .View = System.Windows.Forms.View.Details
            .MultiSelect = True
            .HoverSelection = False
        End With
        ' Add any initialization after the InitializeComponent() call.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
    End Sub
    ''' <summary>
    ''' Data object whose CallProg RemoteCall uses; set through DmsDataControl, or created by
    ''' RemoteCall when still Nothing.
    ''' </summary>
    Private WithEvents m_DmsControl As clsDmsData

#Region "Events"
    Public Event isDataConnected()
#End Region

    Public Property ColumnAutoSize As Boolean
        Get
            Return m_ColumnAutosize
        End Get
        Set(ByVal value As Boolean)
            m_ColumnAutosize = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the style recolours nothing already shown; it applies to rows added later and to
    ''' the next ReHighlight.
    ''' </summary>
    Public Property TableStyle As Style
        Get
            TableStyle = m_Style
        End Get
        Set(ByVal Value As Style)
            m_Style = Value
        End Set
    End Property

    Public Property AllowMultiSelect As Boolean
        Get
            Return m_AllowMultiSelect
        End Get
        Set(ByVal value As Boolean)
            m_AllowMultiSelect = value
        End Set
    End Property

    ''' <summary>
    ''' Switches the header between clickable and non-clickable; myDataGrid_ColumnClick also checks
    ''' the flag before sorting.
    ''' </summary>
    Public Property AllowManualSort As Boolean
        Get
            AllowManualSort = m_AllowManualSort
        End Get
        Set(ByVal Value As Boolean)
            m_AllowManualSort = Value
            If Value Then
                myDataGrid.HeaderStyle = ColumnHeaderStyle.Clickable
            Else
                myDataGrid.HeaderStyle = ColumnHeaderStyle.Nonclickable
            End If
        End Set
    End Property

    Public Property Backcolor As System.Drawing.Color
        Get
            ' Returns the stored value, so until the setter runs this is Color.Empty rather than
            ' the grid's actual colour.
            Backcolor = m_Background
        End Get

        Set(ByVal Value As System.Drawing.Color)
            m_Background = Value
            myDataGrid.BackColor = Value
        End Set
    End Property

    Public Property BorderStyle As System.Windows.Forms.BorderStyle
        Get
            BorderStyle = m_BorderStyle
        End Get

        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            m_BorderStyle = Value
            myDataGrid.BorderStyle = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(ByVal value As clsDmsData)
            ' Nothing is ignored, so the data object cannot be cleared through this property and
            ' isDataConnected fires only for real assignments.
            If Not IsNothing(value) Then
                m_DmsControl = value
                RaiseEvent isDataConnected()
            End If
        End Set
    End Property

    Public Property Cols() As Integer
        Get
            Return m_NoCols
        End Get
        Set(ByVal Value As Integer)
            ' Set up the Datagrid with the number of columns selected
            Dim i As Integer
            ' Setting the same count only clears items and resets m_Rows, keeping headers, widths
            ' and alignment.
            If (m_NoCols = Value) Then
                myDataGrid.Items.Clear()
                m_Rows = 0
                Exit Property
            End If
            m_NoCols = Value
            ReDim lstsub(Value - 1)
            ' Clear removes columns as well as items, so headers, widths and justification must be
            ' set again after a change of column count.
            myDataGrid.Clear()
            m_Rows = 0
            ' Column 0 holds the index or checkbox. CInt(True) is -1 in Visual Basic, so the width
            ' works out to 0 when unchecked and -100 when m_TableChecked is True; the Checked
            ' setter later sets it to 25.
            myDataGrid.Columns.Add("Index", 0 + CInt(m_TableChecked) * 100, HorizontalAlignment.Left)
            For i = 1 To m_NoCols
                ' Data columns are named col1 to colN at 150 pixels; for example, Value 3 gives
                ' Index, col1, col2 and col3, four columns in total.
                myDataGrid.Columns.Add("col" & i, 150, HorizontalAlignment.Left)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Default property, so table(j) reads or writes header j. Index 0 is the index column; an
    ''' out-of-range index reads as an empty string and writes nothing.
    ''' </summary>
    Default Public Property ColHeaderDesc(ByVal ColNo As Integer) As String
        Get
            Try
                ColHeaderDesc = myDataGrid.Columns(ColNo).Text
            Catch
                ColHeaderDesc = ""
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                myDataGrid.Columns(ColNo).Text = Value
            Catch
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The ListView counts BeginUpdate and EndUpdate calls, so each True must be matched by a False
    ''' before the grid repaints again.
    ''' </summary>
    Public Property NoRefresh() As Boolean
        Get
            Return m_NoRefresh
        End Get
        Set(ByVal Value As Boolean)
            m_NoRefresh = Value
            If Value Then
                myDataGrid.BeginUpdate()
            Else
                myDataGrid.EndUpdate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Index 0 is the index column; a bad index is logged and reads back as Left.
    ''' </summary>
    Public Property ColJustification(ByVal ColNo As Integer) As HorizontalAlignment
        Get
            Try
                ColJustification = myDataGrid.Columns(ColNo).TextAlign
            Catch ex As Exception
                LogError("DmsTable_ColJustification - Error: " & ex.Message)
                ColJustification = HorizontalAlignment.Left
            End Try
        End Get
        Set(ByVal Value As HorizontalAlignment)
            Try
                myDataGrid.Columns(ColNo).TextAlign = Value
            Catch ex As Exception
                LogError("DmsTable_ColJustification - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A bad index is logged and reads back as 0. RemoteCall sets these widths from the data before
    ''' resizeTable rescales them.
    ''' </summary>
    Public Property ColWidth(ByVal ColNo As Integer) As Integer
        Get
            Try
                ColWidth = myDataGrid.Columns(ColNo).Width
            Catch ex As Exception
                LogError("DmsTable_ColWidth - Error: " & ex.Message)
                ColWidth = 0
            End Try
        End Get
        Set(ByVal Value As Integer)
            Try
                myDataGrid.Columns(ColNo).Width = Value
            Catch ex As Exception
                LogError("DmsTable_ColWidth - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Copies the strings into a DynamicArray through Replace(-1, value), one call per string in
    ''' order. It then adds them as one row through the DynamicArray overload and asks the data
    ''' object to refresh. If DmsDataControl is Nothing, the refresh call throws after the row is
    ''' already added, and the error is only logged.
    ''' </summary>
    Public Sub AddRow(ByVal RowData As String(), Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)
        Try
            Dim Rowdata1 As New DynamicArray
            For Each value In RowData
                Rowdata1.Replace(-1, value)
            Next
            AddRow(Rowdata1, Highlight, Bold)
            DmsDataControl.RefreshControls()
        Catch ex As Exception
            LogError("DmsTable_AddRow - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one logical row numbered m_Rows + 1. RowData field i is column i, and value j inside a
    ''' field becomes line j of the row. The row therefore takes as many ListView items as its
    ''' longest field has values, all tagged with the same number.
    ''' </summary>
    Public Sub AddRow(ByVal RowData As DynamicArray, Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)
        Dim i As Integer
        Dim j As Integer
        Dim DColCount As Integer
        Dim rowcolor As System.Drawing.Color
        Dim Banded As Boolean
        Dim DColMaxCount As Integer

        Try
            ' Creates a new row and populates the background as required
            m_Rows = m_Rows + 1
            ' Even row numbers are banded: row 4 gives Int(2) = 2, while row 5 gives Int(2.5) = 2,
            ' which is not 2.5. Banded rows are LightBlue, or LightSteelBlue when highlighted;
            ' other rows are White, or LightBlue when highlighted.
            If Int(m_Rows / 2) = m_Rows / 2 Then
                Banded = True
                If Highlight Then
                    rowcolor = System.Drawing.Color.LightSteelBlue
                Else
                    rowcolor = System.Drawing.Color.LightBlue
                End If
            Else
                Banded = False
                If Highlight Then
                    rowcolor = System.Drawing.Color.LightBlue
                Else
                    rowcolor = System.Drawing.Color.White
                End If
            End If
            ' Finds the dimension of the array
            For i = 1 To m_NoCols
                ' DCount(i) is the number of values in column i, and the maximum decides how many
                ' items the row needs; counts 1, 3 and 2 give three items.
                DColCount = RowData.DCount(i)
                If DColCount > DColMaxCount Then DColMaxCount = DColCount
            Next i

            ' With no columns, or all counts 0, this gives an empty array, so nothing is added
            ' although m_Rows was already incremented.
            ReDim m_TextCol(DColMaxCount - 1)

            For i = 1 To m_NoCols
                ' Populate each cell of the table and create a row
                For j = 1 To DColMaxCount
                    ' Items are created only while filling column 1, because the outer loop runs
                    ' over columns. Each later column then appends one sub-item to every item, so
                    ' sub-item i lines up with ListView column i after the item's own text in
                    ' column 0.
                    If i = 1 Then
                        m_TextCol(j - 1) = New ListViewItem(" ")
                        m_TextCol(j - 1).Tag = m_Rows
                        If m_Style = Style.Banded Then
                            m_TextCol(j - 1).BackColor = rowcolor
                        Else
                            If Banded Then m_TextCol(j - 1).ForeColor = System.Drawing.Color.DarkBlue
                        End If
                    End If
                    With m_TextCol(j - 1)
                        .Tag = m_Rows
                        .SubItems.Add(RowData.Extract(i, j))
                    End With
                Next j
            Next i
            ' Add the row to the control
            myDataGrid.Items.AddRange(m_TextCol)
        Catch ex As Exception
            LogError("DmsTable_AddRow - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub UpdateGrid(lv As ListViewItem())
        myDataGrid.Items.AddRange(lv)
    End Sub

    Private Sub ProgBar(ByVal min As Integer, ByVal max As Integer, ByVal visible As Boolean)
    End Sub
    Private Sub IncBar()
        ProgressBar1.Increment(1)
    End Sub
    Public Delegate Sub delegateUpdateGrid(ByVal lv As ListViewItem())
    ''' <summary>
    ''' Loads a whole result set. Fields 1 and 2 of RowData hold headers and widths, so data row r
    ''' is field r + 2 and maxrows is DCount() - 2. A first pass records each row's line count and
    ''' sums them to size one item array; a second pass fills it and adds everything at once.
    ''' Example: DCount() = 5 gives 3 rows, and line counts 1, 2, 1 give 4 items tagged 1, 2, 2, 3.
    ''' </summary>
    Public Sub AddMultiRow(ByVal RowData As DynamicArray, Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)
        Dim i As Integer
        Dim j As Integer
        Dim DColCount As Integer
        Dim rowcolor As System.Drawing.Color
        Dim Banded As Boolean
        Dim DColMaxCount As Integer
        Dim maxrows As Integer
        Dim rowlines() As Integer

        Try
            ' A DCount() of 2 gives an empty rowlines array and adds nothing; smaller counts make
            ' the ReDim bound negative, which throws and is logged. RemoteCall calls this only
            ' when DCount() is at least 3.
            maxrows = RowData.DCount() - 2
            ReDim rowlines(maxrows - 1)

            ' Creates a new row and populates the background as required
            Dim pbdelegate As SetupProgressBar
            pbdelegate = AddressOf ProgBar
            Dim incpbdelegate As IncProgressbar
            incpbdelegate = AddressOf IncBar
            Dim delUpdateGrid As delegateUpdateGrid
            delUpdateGrid = AddressOf UpdateGrid

            ' Finds the dimension of the array
            ' Also setup progress bar max row
            Dim TotalDCount As Integer
            For i = 1 To maxrows
                DColMaxCount = 0
                For j = 1 To m_NoCols
                    DColCount = CInt(RowData.DCount(i + 2, j))
                    If DColCount > DColMaxCount Then DColMaxCount = DColCount
                Next j
                rowlines(i - 1) = DColMaxCount
                TotalDCount = TotalDCount + DColMaxCount
            Next i

            ' The progress bar is shown only for more than 20 rows, with range 1 to maxrows so
            ' that one step per logical row fills it.
            If maxrows > 20 Then
                If ProgressBar1.InvokeRequired Then
                    pbdelegate.Invoke(1, maxrows, True)
                Else
                    ProgressBar1.Properties.Minimum = 1
                    ProgressBar1.Properties.Maximum = maxrows
                    ProgressBar1.Visible = True
                End If
            Else
                If ProgressBar1.InvokeRequired Then
                    pbdelegate.Invoke(1, 100, False)
                Else
                    ProgressBar1.Visible = False
                End If
            End If
            ' One slot per ListView item across all rows; DColCount below is the running slot
            ' index, carried from row to row.
            Dim TextCol(TotalDCount - 1) As ListViewItem
            ' Reused for every item, but each cell gets a new sub-item object before AddRange, so
            ' no two items share a sub-item.
            Dim lstsub(m_NoCols - 1) As ListViewItem.ListViewSubItem

            DColCount = 0
            ' reset the DColcount for the current row
            DColCount = 0
            ' The field m_Rows is the loop counter, so band parity and tags follow the data row
            ' number. The loop leaves it at maxrows + 1, which is why it is set again after the
            ' loop.
            For m_Rows = 1 To maxrows

                ' Calculates if the row is to be shaded
                If Int(m_Rows / 2) = m_Rows / 2 Then
                    Banded = True
                    If Highlight Then
                        rowcolor = System.Drawing.Color.LightSteelBlue
                    Else
                        rowcolor = System.Drawing.Color.LightBlue
                    End If
                Else
                    Banded = False
                    If Highlight Then
                        rowcolor = System.Drawing.Color.LightBlue
                    Else
                        rowcolor = System.Drawing.Color.White
                    End If
                End If
                DColMaxCount = CInt(rowlines(m_Rows - 1))
                For j = 1 To DColMaxCount
                    Try
                        DColCount = DColCount + 1
                        ' A new item has one empty sub-item for column 0, so the m_NoCols
                        ' sub-items appended below land in columns 1 to m_NoCols.
                        TextCol(DColCount - 1) = New ListViewItem()
                        With TextCol(DColCount - 1)
                            .Tag = m_Rows
                            If m_Style = Style.Banded Then
                                .BackColor = rowcolor
                            Else
                                If Banded Then .ForeColor = System.Drawing.Color.DarkBlue
                            End If
                        End With
                        For i = 1 To m_NoCols
                            Try
                                lstsub(i - 1) = New ListViewItem.ListViewSubItem()
                                ' Reads data row m_Rows (field m_Rows + 2), column i, line j. A
                                ' failed read is swallowed and leaves that cell with an empty
                                ' sub-item, so one bad cell does not drop the row.
                                lstsub(i - 1).Text = RowData.Extract(m_Rows + 2, i, j)
                            Catch ex As Exception
                                Dim err As String = ex.Message
                            End Try
                        Next i
                        TextCol(DColCount - 1).SubItems.AddRange(lstsub)

                    Catch ex As Exception
                        Dim err As String = ex.Message
                    End Try

                Next j


                ' One step per logical row, not per item, to match the range set above.
                If ProgressBar1.InvokeRequired Then
                    incpbdelegate.Invoke()
                Else
                    ProgressBar1.Increment(1)
                End If
            Next m_Rows

            ' All items reach the grid in a single AddRange at the end, so nothing from this call
            ' shows until every row has been built.
            If ProgressBar1.InvokeRequired Then
                pbdelegate.Invoke(1, 100, False)
                delUpdateGrid.Invoke(TextCol)
            Else
                ' Add the row to the control
                myDataGrid.Items.AddRange(TextCol)
                ProgressBar1.Visible = False
            End If
            ' Restores the logical row count after the For loop ran one past it.
            m_Rows = RowData.DCount() - 2
        Catch ex As Exception
            LogError("DmsTable_AddMultiRow - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every item of one logical row. Other rows keep their numbers, so later lookups by
    ''' number still work and RowCount does not change. If no item carries rowno, the search runs
    ''' off the end, the error is logged and nothing is removed.
    ''' </summary>
    Public Sub DeleteRow(ByVal rowno As Integer)
        ' Delete the row from the DMS table
        Dim i As Integer = 0
        Try
            Do While myDataGrid.Items(i).Tag <> rowno
                i += 1
            Loop
        Catch ex As Exception
            LogError("DmsTable_DeleteRow - Error: " & ex.Message)
            Exit Sub
        End Try

        ' Deletes every row with the same row number as tagged on the item
        Try
            ' Lines of a row are consecutive, so removing at the same index until the tag changes
            ' takes them all. The loop also ends through the caught exception when the row was the
            ' last in the list.
            Do While myDataGrid.Items(i).Tag = rowno
                myDataGrid.Items.RemoveAt(i)
            Loop
        Catch ex As Exception
            LogError("DmsTable_DeleteRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads or writes one cell: rowno is the logical row number from Tag, colno the column, offset
    ''' the 1-based line within the row. Example: row 5 on items 7 to 9 with offset 2 uses item 8.
    ''' Callers must keep offset within the row's line count, because the index is not checked
    ''' against it.
    ''' </summary>
    Public Property data(ByVal rowno As Integer, ByVal colno As Integer, Optional ByVal offset As Integer = 1) As String
        Get
            Dim itemcount As Integer = 0
            ' Find first row that has the same row number as rowno
            ' Need to do this as when a delete occurs, it will not find a row
            Try
                Do While myDataGrid.Items(itemcount).Tag <> rowno
                    itemcount = itemcount + 1
                Loop
                ' Column 0 holds no stored text, so the getter returns the row number itself, for
                ' example 5 as a string.
                If colno = 0 Then
                    data = CStr(rowno)
                Else
                    data = myDataGrid.Items(itemcount + offset - 1).SubItems(colno).Text
                End If
            Catch ex As Exception
                ' An unknown row number or a bad column is logged and reads as an empty string.
                LogError("DmsTable_data - Error: " & ex.Message)
                data = ""
            End Try
        End Get
        Set(ByVal Value As String)
            Dim itemcount As Integer = 0
            ' Find first row that has the same row number as rowno
            ' Need to do this as when a delete occurs, it will not find a row
            Try
                Do While myDataGrid.Items(itemcount).Tag <> rowno
                    itemcount = itemcount + 1
                Loop
                Dim subitem As ListViewItem.ListViewSubItem
                ' The setter changes the sub-item text in place; an unknown row or a bad column is
                ' logged and nothing changes.
                subitem = myDataGrid.Items(itemcount + offset - 1).SubItems(colno)
                subitem.Text = Value
                myDataGrid.Items(itemcount + offset - 1).SubItems(colno) = subitem
            Catch ex As Exception
                LogError("DmsTable_data - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Private Sub DmsTable_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            Call resizeTable()
        Catch ex As Exception
            LogError("DmsTable_DmsTable_Resize - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scales columns 1 to m_NoCols by one factor so their total fits the grid width less 25
    ''' pixels. Example: three columns of 150 (total 450) in a 325-pixel grid give 300 / 450 =
    ''' 0.667, so each becomes Int(150 x 0.667 + 0.5) = 100. RemoteCall sets widths from the data
    ''' first, so those numbers act as proportions.
    ''' </summary>
    Public Sub resizeTable()
        Dim i As Integer
        Dim percentage As Decimal
        Dim curwidth As Integer
        Dim oldwidth As Integer

        Try
            ' With autosize off, widths stay as set through ColWidth and the grid height is not
            ' matched to the control.
            If Not m_ColumnAutosize Then Exit Sub

            ' Find current table width
            For i = 1 To m_NoCols
                oldwidth = oldwidth + myDataGrid.Columns(i).Width
            Next i
            ' In checkbox mode column 0 is fixed at 25 pixels and counted in the old total, which
            ' shrinks the factor for the data columns.
            If Checked Then
                oldwidth = oldwidth + 25
                Try
                    myDataGrid.Columns(0).Width = 25
                Catch
                End Try
            End If
            ' Work out percentage difference
            Try
                curwidth = myDataGrid.Width - 25
                ' With no columns the old total is 0, so the division gives infinity; converting
                ' that to Decimal throws, and the method exits without changes.
                percentage = curwidth / oldwidth
            Catch
                Exit Sub
            End Try

            Try
                ' Exits while the parent form is minimized, so the columns are not scaled down to
                ' the minimized size and left there.
                If Not IsNothing(ParentForm) Then
                    If ParentForm.WindowState = FormWindowState.Minimized Then Exit Sub
                End If
            Catch
            End Try

            ' Resize table
            myDataGrid.Height = Height
            m_width = myDataGrid.Width
            m_height = Height
            ' Width changes are batched between BeginUpdate and EndUpdate; a single failing column
            ' is skipped without stopping the others.
            myDataGrid.BeginUpdate()
            For i = 1 To m_NoCols
                Try
                    myDataGrid.Columns(i).Width = CInt(Int(CDbl(myDataGrid.Columns(i).Width * percentage) + 0.5))
                Catch
                End Try
            Next i

            myDataGrid.EndUpdate()
        Catch ex As Exception
            LogError("DmsTable_resizeTable - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Columns and headers stay and only items go. m_Rows returns to 0 even if clearing failed, so
    ''' the next added row is number 1.
    ''' </summary>
    Public Sub ClearTable()
        'reset to empty table
        Try
            myDataGrid.Items.Clear()
        Catch ex As Exception
            LogError("DmsTable_ClearTable - Error: " & ex.Message)
        End Try
        m_Rows = 0
    End Sub

#Region "Row Selection Events"

    ''' <summary>
    ''' Uses m_CurRowSel from the last click rather than the item under the pointer. In checkbox
    ''' mode the event follows the item's current check state; otherwise it reports selection, and
    ''' an empty list fails silently in the inner Try.
    ''' </summary>
    Private Sub myDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles myDataGrid.DoubleClick
        Try
            If Checked Then
                If Not myDataGrid.Items(m_CurRowSel).Checked Then
                    RaiseEvent RowDeselected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowDeselected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                Else
                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                End If
            Else
                Try
                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                Catch
                End Try
            End If
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns one Tag per selected ListView item, so a row with several selected lines appears
    ''' once per line. With nothing selected the result is an empty array; on error it is Nothing.
    ''' </summary>
    Public Function RowsSelected() As Integer()
        Try
            Dim selectedrows() As Integer
            ReDim selectedrows(myDataGrid.SelectedItems.Count - 1)
            Dim i As Integer = 0
            Dim item As System.Windows.Forms.ListViewItem
            For Each item In myDataGrid.SelectedItems
                selectedrows(i) = item.Tag
                i += 1
            Next
            RowsSelected = selectedrows
        Catch ex As Exception
            LogError("DmsTable_RowsSelected - Error: " & ex.Message)
            RowsSelected = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Shows the text of the cell under the pointer as the tooltip. It adds column widths, starting
    ''' at myDataGrid.Left, from column 0 until the running right edge passes e.X, then takes that
    ''' sub-item of the hovered item.
    ''' </summary>
    Private Sub myDataGrid_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles myDataGrid.MouseMove
        Dim LvItem As ListViewItem
        Try
            LvItem = myDataGrid.GetItemAt(e.X, e.Y)
        Catch
            LvItem = Nothing
        End Try

        If IsNothing(LvItem) Then
            Exit Sub
        End If

        Try
            Dim i As Integer = 0
            Dim SubItm As ListViewItem.ListViewSubItem
            Dim TxtPos As Integer
            TxtPos = myDataGrid.Left
            Do While i <= m_NoCols
                If TxtPos + myDataGrid.Columns(i).Width > e.X Then
                    SubItm = LvItem.SubItems(i)
                    ' Leaves the tooltip alone when it already shows this text, so it is not reset
                    ' while the pointer stays in the same cell. Otherwise the tooltip is switched
                    ' off and on around the new text.
                    If ToolTip1.GetToolTip(sender) = SubItm.Text Then Exit Try
                    ToolTip1.Active = False
                    ToolTip1.SetToolTip(sender, SubItm.Text)
                    ToolTip1.Active = True
                    Exit Try
                End If
                TxtPos = TxtPos + myDataGrid.Columns(i).Width
                i += 1
            Loop
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_MouseMove - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Turns a click on any line into a click on its logical row. Both paths walk back from the
    ''' selected item to the first item with the same Tag, store that index in m_CurRowSel and raise
    ''' RowClick with the row number.
    ''' </summary>
    Private Sub myDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles myDataGrid.Click
        Dim newnum As Integer
        Dim newitemindex As Integer

        Try
            ' Finds next selected item after current selection
            If m_AllowMultiSelect Then
                Try
                    ' The multi-select path keeps the user's selection and starts from the last
                    ' selected item; any failure, such as nothing being selected, just ends the
                    ' handler.
                    newitemindex = myDataGrid.SelectedItems(myDataGrid.SelectedItems.Count - 1).Index
                    newnum = myDataGrid.Items(newitemindex).Tag
                    Do
                        newitemindex = newitemindex - 1
                    Loop Until newitemindex < 0 OrElse myDataGrid.Items(newitemindex).Tag <> newnum
                    m_CurRowSel = newitemindex + 1
                    RaiseEvent RowClick(myDataGrid.Items(m_CurRowSel).Tag)
                    Exit Sub
                Catch
                    Exit Sub
                End Try
            End If


            If myDataGrid.SelectedItems.Count = 0 Then Exit Sub
            myDataGrid.BeginUpdate()
            newitemindex = myDataGrid.SelectedItems(0).Index
            newnum = myDataGrid.Items(newitemindex).Tag
            ' The single-select path clears and rebuilds the selection so every line of the
            ' clicked row is highlighted. Example: with tags 1, 2, 2, 2, 3 and index 3 clicked,
            ' the walk goes back to index 0, sets m_CurRowSel to 1, selects indices 1 to 3 and
            ' stops at index 4.
            myDataGrid.SelectedItems.Clear()

            Do
                newitemindex = newitemindex - 1
            Loop Until newitemindex < 0 OrElse myDataGrid.Items(newitemindex).Tag <> newnum

            ' The backward walk stops at -1 or at the previous row's last line, so adding 1 gives
            ' the row's first line in both cases.
            m_CurRowSel = newitemindex + 1

            newitemindex = m_CurRowSel
            Do
                myDataGrid.Items(newitemindex).Selected = True
                newitemindex = newitemindex + 1
            Loop Until newitemindex >= myDataGrid.Items.Count OrElse myDataGrid.Items(newitemindex).Tag <> newnum

            myDataGrid.EndUpdate()
            RaiseEvent RowClick(myDataGrid.Items(m_CurRowSel).Tag)
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns m_CurRowSel, a ListView index set by clicks and moved by the Up and Down keys, not a
    ''' row number from Tag.
    ''' </summary>
    Public ReadOnly Property CurrentSelectedRow() As Integer
        Get
            Try
                CurrentSelectedRow = m_CurRowSel
            Catch ex As Exception
                LogError("DmsTable_CurrentSelectedRow - Error: " & ex.Message)
                CurrentSelectedRow = 0
            End Try
        End Get
    End Property

#End Region

    Private Sub DmsTable_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        Try
            RaiseEvent Click()
        Catch ex As Exception
            LogError("DmsTable_DmsTable_Enter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Raises this class's parameterless DoubleClick when the control itself is double-clicked.
    ''' </summary>
    Protected Overrides Sub OnDoubleClick(ByVal e As System.EventArgs)
        Try
            RaiseEvent DoubleClick()
        Catch ex As Exception
            LogError("DmsTable_OnDoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Try
            RaiseEvent DoubleClick()
        Catch ex As Exception
            LogError("DmsTable_DmsTable_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Colours every line of the row with the highlighted shade AddRow would use: LightSteelBlue
    ''' for even rows and LightBlue for odd rows. RowNo / 2 equals CInt(RowNo / 2) only for even
    ''' numbers. BackColor is set whatever the TableStyle.
    ''' </summary>
    Public Sub HighlightRow(ByVal RowNo As Integer)
        ' Highlights the given row in the darker shade of its band (every second row is banded)
        Try
            For Each item As ListViewItem In myDataGrid.Items
                If item.Tag = RowNo Then
                    If RowNo / 2 = CInt(RowNo / 2) Then
                        item.BackColor = System.Drawing.Color.LightSteelBlue
                    Else
                        item.BackColor = System.Drawing.Color.LightBlue
                    End If
                End If
            Next
        Catch ex As Exception
            LogError("DmsTable_HighlightRow - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bolds sub-items 0 to Cols - 1 of one ListView item. rowno is a 1-based item position, not a
    ''' row number from Tag, so on a table with multi-line rows it reaches a single line. The range
    ''' includes the index column but not column Cols.
    ''' </summary>
    Public Sub BoldRow(ByVal rowno As Integer)
        Try
            Dim i As Integer
            Dim aFont As System.Drawing.Font = DefaultFont
            aFont = New System.Drawing.Font(aFont, System.Drawing.FontStyle.Bold)

            For i = 0 To Cols - 1
                myDataGrid.Items(rowno - 1).SubItems(i).Font = aFont
            Next
        Catch ex As Exception
            LogError("DmsTable_BoldRow - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the Decimal value of column ColNo over every ListView item, so each line of a
    ''' multi-line row counts. In checkbox mode unchecked items are skipped, and text CDec cannot
    ''' convert is skipped by the empty Catch. Example: 1.50, abc and 2 give 3.5, formatted with F
    ''' as 3.50 where the culture uses two decimals.
    ''' </summary>
    Public Function SumColumn(ByVal ColNo As Integer) As String
        Dim i As Integer
        Dim total As Decimal
        Try
            For i = 0 To (myDataGrid.Items.Count - 1)
                If m_TableChecked And Not myDataGrid.Items(i).Checked Then
                    total = total + 0
                Else
                    Try
                        total = total + CDec(myDataGrid.Items(i).SubItems(ColNo).Text)
                    Catch : End Try
                End If
            Next
            SumColumn = Format(total, "F")
        Catch ex As Exception
            LogError("DmsTable_SumColumn - Error: " & ex.Message)
            SumColumn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Clicking the sorted column again flips its order, while a new column starts ascending;
    ''' column 0 is the index column. Row colours are stored on the items, so ReHighlight runs after
    ''' Sort to redo the bands in the new order.
    ''' </summary>
    Private Sub myDataGrid_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles myDataGrid.ColumnClick
        Try
            If m_AllowManualSort Then
                ' Determine whether the column is the same as the last column clicked.
                If e.Column = lvwColumnSorter.SortColumn Then
                    ' Reverse the current sort direction for this column.
                    If lvwColumnSorter.Order = Windows.Forms.SortOrder.Ascending Then
                        lvwColumnSorter.Order = Windows.Forms.SortOrder.Descending
                    Else
                        lvwColumnSorter.Order = Windows.Forms.SortOrder.Ascending
                    End If
                Else
                    ' Set the column number that is to be sorted; default to ascending.
                    lvwColumnSorter.SortColumn = e.Column
                    lvwColumnSorter.Order = System.Windows.Forms.SortOrder.Ascending
                End If
                lvwColumnSorter.SortType = TableSorter.TypeofSort._Default
                ' Perform the sort with these new sort options.
                myDataGrid.Sort()
                ReHighlight()
            End If
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_ColumnClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sorts by ColNo in the given order, without the toggle header clicks use, then redoes the row
    ''' colours. It works even when AllowManualSort is False.
    ''' </summary>
    Public Sub SortColumn(ByVal ColNo As Integer, ByVal Order As System.Windows.Forms.SortOrder)
        Try
            lvwColumnSorter.Order = Order
            lvwColumnSorter.SortColumn = ColNo
            lvwColumnSorter.SortType = TableSorter.TypeofSort._Default
            myDataGrid.Sort()
            ReHighlight()
        Catch ex As Exception
            LogError("DmsTable_SortColumn - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Walks the items in display order and recolours each sub-item; a change of Tag between
    ''' consecutive items counts as a new logical row. Counting continues from the current m_Rows
    ''' rather than from 0, and each group adds one to m_Rows.
    ''' </summary>
    Public Sub ReHighlight()
        ' Used after sorting the grid, as it needs to keep the background colours
        Dim i As Integer
        Dim HighlightCol As Boolean = False
        Dim rowcolor As System.Drawing.Color
        Dim Banded As Boolean
        Dim curkey As String = String.Empty

        Try
            Dim ditemcount As Integer = myDataGrid.Items.Count
            Dim jtemcount As Integer
            If ditemcount = 0 Then
                jtemcount = 0
            Else
                ' Every item is assumed to have as many sub-items as the first one.
                jtemcount = myDataGrid.Items(0).SubItems.Count
            End If
            ' Reshade all cells
            For i = 0 To ditemcount - 1
                If myDataGrid.Items(i).Tag <> curkey Then
                    m_Rows = m_Rows + 1
                    curkey = myDataGrid.Items(i).Tag
                End If
                Dim j As Integer
                For j = 0 To jtemcount - 1
                    ' Calculates if the row is to be shaded
                    With myDataGrid.Items(i).SubItems(j)
                        ' A sub-item that is already LightSteelBlue or LightBlue counts as
                        ' highlighted and gets the highlighted shade for its new band; colours are
                        ' compared through their ToString text.
                        If .BackColor.ToString = System.Drawing.Color.LightSteelBlue.ToString Or .BackColor.ToString = System.Drawing.Color.LightBlue.ToString Then
                            HighlightCol = True
                        Else
                            HighlightCol = False
                        End If

                        If CInt(m_Rows / 2) = m_Rows / 2 Then
                            Banded = True
                            If HighlightCol Then
                                rowcolor = System.Drawing.Color.LightSteelBlue
                            Else
                                rowcolor = System.Drawing.Color.LightBlue
                            End If
                        Else
                            Banded = False
                            If HighlightCol Then
                                rowcolor = System.Drawing.Color.LightBlue
                            Else
                                rowcolor = System.Drawing.Color.White
                            End If
                        End If
                        If m_Style = Style.Banded Then
                            .BackColor = rowcolor
                        Else
                            ' Calculates if the row is to be shaded
                            If Banded Then
                                .ForeColor = System.Drawing.Color.DarkBlue

                                ' Net effect for styles other than Banded: banded rows end with
                                ' the grid's own fore colour and a regular-weight font, and other
                                ' rows are not touched.
                                .ForeColor = myDataGrid.ForeColor
                                .Font = New System.Drawing.Font(.Font.FontFamily, .Font.Size, System.Drawing.FontStyle.Regular, .Font.Unit)
                            End If
                        End If

                    End With
                Next j
            Next i
        Catch ex As Exception
            LogError("DmsTable_ReHighlight - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each call builds a new PrintDocument wired to PrintPage. A cancelled dialog prints nothing,
    ''' and Heading becomes both the document name and the page title.
    ''' </summary>
    Public Sub Print(ByVal Heading As String, Optional ByVal Landscape As Boolean = False)
        Try
            Dim pd As New System.Drawing.Printing.PrintDocument
            AddHandler pd.PrintPage, AddressOf Me.PrintPage
            pd.DefaultPageSettings.Landscape = Landscape
            PrintDialog.Document = pd
            If PrintDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            pd.DocumentName = Heading
            m_HeaderText = Heading
            pd.Print()
        Catch ex As Exception
            LogError("DmsTable_Print - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page: a title, a grey header row, item lines while k stays within rowsperpage, and
    ''' a footer with the time, the date and the page number. The static i is the next item to print
    ''' and survives between calls, which is how later pages continue.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Static i As Object = 0
            Dim j As Integer = 0
            Dim fontLarge As System.Drawing.Font
            Dim fontSmall As System.Drawing.Font
            Dim yPosCurPage As Single = 0
            Dim yPosNextPage As Single = 0
            Dim xpos As Single = 0
            Dim ypos As Single = 0
            Dim cellwidth As Single = 0
            Dim rowsperpage As Single
            Dim k As Integer = 0
            Dim stCol As String
            Dim lx As Single
            Dim ly As Single
            Dim qx As Single
            Dim FormatLeft As New System.Drawing.StringFormat
            Dim rect As New System.Drawing.RectangleF(0, 0, 0, 0)

            fontSmall = myDataGrid.Font
            fontLarge = New System.Drawing.Font(myDataGrid.Font.FontFamily, myDataGrid.Font.Size * 2, System.Drawing.FontStyle.Bold, myDataGrid.Font.Unit, myDataGrid.Font.GdiCharSet)

            ' Lines per page are the margin height less two title heights, divided by one line
            ' height, less 4. Example: a 900 margin, 40 title font and 20 line give (900 - 80) /
            ' 20 - 4 = 37.
            rowsperpage = ((ev.MarginBounds.Height - fontLarge.GetHeight(ev.Graphics) * 2) / fontSmall.GetHeight(ev.Graphics)) - 4

            lx = ev.MarginBounds.Left
            ly = ev.MarginBounds.Top + fontLarge.GetHeight(ev.Graphics)
            qx = ev.MarginBounds.Width
            FormatLeft.FormatFlags = System.Drawing.StringFormatFlags.NoWrap
            FormatLeft.Alignment = StringAlignment.Center
            FormatLeft.LineAlignment = StringAlignment.Center
            FormatLeft.FormatFlags = StringFormatFlags.NoWrap

            ' Set up Header cell
            rect.Width = ev.MarginBounds.Width
            rect.Height = fontLarge.GetHeight(ev.Graphics)
            rect.Location() = New System.Drawing.PointF(lx, ev.MarginBounds.Top)
            ev.Graphics.DrawString(m_HeaderText, fontLarge, System.Drawing.Brushes.Black, rect, FormatLeft)
            ' Set up footer line
            ev.Graphics.DrawLine(New System.Drawing.Pen(System.Drawing.Color.Black), lx, ev.MarginBounds.Bottom - fontSmall.GetHeight(ev.Graphics), ev.MarginBounds.Right, ev.MarginBounds.Bottom - fontSmall.GetHeight(ev.Graphics))

            ' Set up Footer cell with page count
            stCol = "Page " & Int(i / rowsperpage + 1)
            ' The page number comes from the static item counter. With 37 lines per page and 100
            ' items, i = 0 gives Page 1 of Int(100 / 37 + 1) = 3; the total is shown only when the
            ' items exceed one page.
            If myDataGrid.Items.Count > rowsperpage Then
                stCol = stCol & " of " & Int((myDataGrid.Items.Count / rowsperpage) + 1)
            End If
            rect.Width = ev.Graphics.MeasureString(stCol, fontSmall).Width
            rect.Location() = New System.Drawing.PointF(ev.MarginBounds.Right - rect.Width, ev.MarginBounds.Bottom - fontSmall.GetHeight(ev.Graphics))
            FormatLeft.Alignment = StringAlignment.Far
            FormatLeft.LineAlignment = StringAlignment.Far
            ev.Graphics.DrawString(stCol, fontSmall, System.Drawing.Brushes.Black, rect, FormatLeft)

            ' Set up Footer cell with Report date
            rect.Location() = New System.Drawing.PointF(ev.MarginBounds.Left, ev.MarginBounds.Bottom - fontSmall.GetHeight(ev.Graphics))
            stCol = Now.ToLongTimeString & " " & Now.ToLongDateString
            rect.Width = ev.Graphics.MeasureString(stCol, fontSmall).Width
            ev.Graphics.DrawString(stCol, fontSmall, System.Drawing.Brushes.Black, rect, FormatLeft)

            ypos = ly + fontSmall.GetHeight(ev.Graphics)
            xpos = lx

            ' Prints all the column headers
            For j = 0 To m_NoCols
                stCol = myDataGrid.Columns(j).Text
                ' Widths scale from screen to paper by the margin width over the grid width,
                ' rounded; a 150-pixel column in a 600-pixel grid on a 700-unit margin gets 175.
                ' Text loses its last character until it fits, and each column advances 5 more
                ' units as a gap.
                cellwidth = Int(myDataGrid.Columns(j).Width * qx / myDataGrid.Width + 0.5)
                Do While ev.Graphics.MeasureString(stCol, fontSmall).Width > cellwidth
                    stCol = stCol.Substring(0, stCol.Length - 1)
                Loop
                ' Column alignment maps Right to Far, Left to Near and Center to Center, applied
                ' both across and down the cell.
                Select Case myDataGrid.Columns(j).TextAlign
                    Case HorizontalAlignment.Right
                        FormatLeft.Alignment = StringAlignment.Far
                        FormatLeft.LineAlignment = StringAlignment.Far
                    Case HorizontalAlignment.Left
                        FormatLeft.Alignment = StringAlignment.Near
                        FormatLeft.LineAlignment = StringAlignment.Near
                    Case HorizontalAlignment.Center
                        FormatLeft.Alignment = StringAlignment.Center
                        FormatLeft.LineAlignment = StringAlignment.Center
                End Select
                FormatLeft.FormatFlags = StringFormatFlags.NoWrap

                rect.Width = cellwidth
                rect.Height = fontSmall.GetHeight(ev.Graphics)
                rect.Location() = New System.Drawing.PointF(xpos, ypos)
                ev.Graphics.FillRectangle(System.Drawing.Brushes.DarkGray, rect)
                ev.Graphics.DrawString(stCol, fontSmall, System.Drawing.Brushes.Black, rect, FormatLeft)

                xpos = xpos + Int(myDataGrid.Columns(j).Width * qx / myDataGrid.Width + 0.5 + 5)
            Next

            'Print all the other rows
            While i < myDataGrid.Items.Count And k <= rowsperpage
                ' Line k sits two line heights below the title line, so the first item line lands
                ' just under the header row.
                ypos = ly + (k + 2) * fontSmall.GetHeight(ev.Graphics)
                xpos = lx
                For j = 0 To m_NoCols
                    stCol = myDataGrid.Items(i).SubItems(j).Text
                    cellwidth = Int(myDataGrid.Columns(j).Width * qx / myDataGrid.Width + 0.5)
                    Do While ev.Graphics.MeasureString(stCol, fontSmall).Width > cellwidth
                        stCol = stCol.Substring(0, stCol.Length - 1)
                    Loop
                    Select Case myDataGrid.Columns(j).TextAlign
                        Case HorizontalAlignment.Right
                            FormatLeft.Alignment = StringAlignment.Far
                            FormatLeft.LineAlignment = StringAlignment.Far
                        Case HorizontalAlignment.Left
                            FormatLeft.Alignment = StringAlignment.Near
                            FormatLeft.LineAlignment = StringAlignment.Near
                        Case HorizontalAlignment.Center
                            FormatLeft.Alignment = StringAlignment.Center
                            FormatLeft.LineAlignment = StringAlignment.Center
                    End Select
                    FormatLeft.FormatFlags = StringFormatFlags.NoWrap

                    rect.Width = cellwidth
                    rect.Height = fontSmall.GetHeight(ev.Graphics)
                    rect.Location() = New System.Drawing.PointF(xpos, ypos)
                    ev.Graphics.DrawString(stCol, fontSmall, System.Drawing.Brushes.Black, rect, FormatLeft)

                    xpos = xpos + Int(myDataGrid.Columns(j).Width * qx / myDataGrid.Width + 0.5 + 5)
                Next
                i = i + 1
                k = k + 1

            End While
            ' HasMorePages makes the print system call PrintPage again for the next page. On the
            ' last page i is reset, so the next print job starts at item 0.
            If i < myDataGrid.Items.Count Then
                ev.HasMorePages = True
            Else
                ev.HasMorePages = False
                i = 0
            End If
        Catch ex As Exception
            LogError("DmsTable_PrintPage - Error: " & ex.Message)
        End Try
    End Sub

#Region "Populate function"

    ''' <summary>
    ''' Raised at the end of RemoteCall on whatever thread ran it, which for PopulateCall is a
    ''' worker thread.
    ''' </summary>
    Public Event Populated()
    Dim PopulateParams As DynamicArray
    Dim PopulateProgname As String

    ''' <summary>
    ''' Logs and stores the request, then starts RemoteCall on a new thread and returns at once;
    ''' Populated and FullPopulated signal completion. The values are stored before the busy check,
    ''' so a request made while the previous thread is alive is not started, but it replaces the
    ''' stored values. Parameters must not be Nothing, since StringVal is read for the log outside
    ''' any Try.
    ''' </summary>
    Public Sub PopulateCall(ByVal ProgName As String, ByVal Parameters As DynamicArray)
        AppendDiagnostics("DorleVo.DmsTable.PopulateCall Start:")
        AppendDiagnostics("-- Program=" & ProgName)
        AppendDiagnostics("-- Params=" & Parameters.StringVal)
        PopulateParams = Parameters
        PopulateProgname = ProgName
        ' Do nothing if table is still populating
        Try
            If Not IsNothing(CallThread) Then
                If CallThread.IsAlive Then Exit Sub
                If CallThread.ThreadState = System.Threading.ThreadState.Stopped Or
                    CallThread.ThreadState = System.Threading.ThreadState.Aborted Then
                    CallThread = Nothing
                End If
            End If
        Catch ex As Exception
            AppendDiagnostics("DmsTable.PopulateCall() Error: " & ex.Message)
        End Try
        ' Start Data Population Thread
        Try
            ' Cleared just before the new thread starts, so its RemoteCall is not turned away by a
            ' flag left from earlier.
            CallInProgress = False
            CallThread = New System.Threading.Thread(AddressOf RemoteCall)
            CallThread.Start()
        Catch ex As Exception
            AppendDiagnostics("DmsTable.PopulateCall() Error Starting Thread: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs RemoteCall on the caller's thread and returns after the table is loaded and the events
    ''' have fired. If a background call is still in progress, RemoteCall logs and returns at once
    ''' and no data is loaded.
    ''' </summary>
    Public Sub PopulateCallWaiting(ByVal ProgName As String, ByVal Parameters As DynamicArray)
        PopulateParams = Parameters
        PopulateProgname = ProgName
        RemoteCall()
    End Sub

    Dim _Callqueued As Boolean
    Private CallThread As System.Threading.Thread

#Region "Public _CallInProgress"


    ''' <summary>
    ''' True while RemoteCall runs; a RemoteCall that starts while it is True logs and returns
    ''' without loading anything. It is set back to False at both normal ends of RemoteCall.
    ''' </summary>
    Public CallInProgress As Boolean
#End Region


    ''' <summary>
    ''' Fetches and loads the table. Field 1 of the result holds the column headers and field 2 the
    ''' column widths; every later field is one data row for AddMultiRow. BeginUpdate holds the grid
    ''' for the whole load, and sorting is switched off during insertion and reapplied afterwards.
    ''' </summary>
    Private Sub RemoteCall()

        If CallInProgress Then
            LogError("DorleVo.DmsTable.RemoteCall() - Call In Progress, leaving sub...")
            Exit Sub
        End If
        CallInProgress = True
        Dim dataitems As DynamicArray
        Dim maxrows As Integer
        Dim coljust As String
        Dim defcolumn As Integer
        Dim cachekey As String
        Dim fullfilename As String
        ' The sort setting is saved so the load inserts rows in data order and the sort can be
        ' restored afterwards.
        Dim currentsort = myDataGrid.Sorting

        Dim pbdelegate As SetupProgressBar
        pbdelegate = AddressOf ProgBar

        Try
            pbdelegate.Invoke(0, 100, True)
            ' Populate table
            Me.Cursor = Cursors.WaitCursor
            If IsNothing(m_DmsControl) Then
                clsDmsData.LogError("DorleVo.DmsTable.RemoteCall() - Creating New DMS object")
                m_DmsControl = New clsDmsData
            End If

            If CacheResults Then
                ' The cache key is the program name, a hyphen, and the parameter string with
                ' clsDmsData.AM, VM and SVM each replaced by a hyphen. The file lives in a cache
                ' folder under local application data with a .table extension.
                cachekey = PopulateProgname & "-" & PopulateParams.StringVal.Replace(clsDmsData.AM, "-").Replace(clsDmsData.VM, "-").Replace(clsDmsData.SVM, "-")
                fullfilename = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & cachekey & ".table"
            End If
            ' An existing cache file is used as is, whatever its age, and the program is not
            ' called. On a miss the result is fetched, the cache folder is created and the result
            ' is saved.
            If CacheResults AndAlso IO.File.Exists(fullfilename) Then
                dataitems = New DynamicArray
                dataitems.StringVal = IO.File.ReadAllText(fullfilename)
            Else
                dataitems = m_DmsControl.CallProg(PopulateProgname, PopulateParams)
                If CacheResults Then
                    IO.Directory.CreateDirectory(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache")
                    IO.File.WriteAllText(fullfilename, dataitems.StringVal)
                End If
            End If
            ' adding begin updates stops progress box refreshing
            ' thought it would save time

            myDataGrid.BeginUpdate()
            LogError("DorleVo.DmsTable.RemoteCall() - clearing grid...")
            ' ClearTable empties the items and resets m_Rows. Setting Cols next keeps the existing
            ' columns when the count matches and rebuilds them otherwise.
            ClearTable()
            Cols = dataitems.DCount(1)
            LogError("DorleVo.DmsTable.RemoteCall() - column count=" & Cols.ToString)
            For j = 1 To Cols
                Me.ColHeaderDesc(j) = dataitems.Extract(1, j)
                ' A width entry may start with R, which right-aligns the column, and then with H
                ' or T, which are only stripped; the rest is the width. Example: R120 gives a
                ' right-aligned column 120 wide. Empty entries make Substring throw, which the
                ' empty Catch blocks absorb.
                coljust = dataitems.Extract(2, j)
                Try
                    If coljust.Substring(0, 1) = "R" Then
                        Me.ColJustification(j) = System.Windows.Forms.HorizontalAlignment.Right
                        coljust = coljust.Remove(0, 1)
                        dataitems.Replace(2, j, coljust)
                    End If
                Catch : End Try
                Try
                    If coljust.Substring(0, 1) = "H" Or coljust.Substring(0, 1) = "T" Then
                        coljust = coljust.Remove(0, 1)
                        dataitems.Replace(2, j, coljust)
                    End If
                Catch : End Try
                Try
                    ' A width that is not a number becomes 0, leaving the column with no visible
                    ' width.
                    Me.ColWidth(j) = CInt(dataitems.Extract(2, j))

                Catch
                    Me.ColWidth(j) = 0
                End Try
                Try
                    If defcolumn = 0 And CDbl(dataitems.Extract(2, j)) <> 0 Then
                        defcolumn = j
                    End If
                Catch : End Try
            Next j
            LogError("DorleVo.DmsTable.RemoteCall() - resizing table...")
            ' Widths from the data are rescaled here to fill the grid, so they act as proportions
            ' rather than pixels.
            resizeTable()

            maxrows = dataitems.DCount()
            myDataGrid.Sorting = Windows.Forms.SortOrder.None
            ' Fewer than 3 fields means headers and widths only. The grid is released, both events
            ' fire and the flag is cleared before returning, and the Finally block still runs.
            If maxrows < 3 Then
                myDataGrid.EndUpdate()
                LogError("DorleVo.DmsTable.RemoteCall() - raising Populated event...")
                RaiseEvent Populated()
                RaiseEvent FullPopulated(Me)
                Me.Cursor = System.Windows.Forms.Cursors.Default
                CallInProgress = False
                Exit Sub
            End If
            ' Adds the data from the dataitems array
            Dim rowarray(maxrows - 3) As DynamicArray

            ' Add data to table
            LogError("DorleVo.DmsTable.RemoteCall() - calling AddMultiRow...")
            ' AddMultiRow skips the first two fields itself and sets m_Rows to the data row count.
            AddMultiRow(dataitems)

            myDataGrid.Sorting = currentsort
            If currentsort <> Windows.Forms.SortOrder.None Then
                myDataGrid.Sort()
            End If

            pbdelegate.Invoke(0, 100, False)

        Catch ex As Exception
            pbdelegate.Invoke(0, 100, False)
            LogError("DorleVo.DmsTable.RemoteCall() - Error: " & ex.Message)
        Finally
            pbdelegate.Invoke(0, 100, False)
        End Try

        ' Releases the BeginUpdate taken before the grid was cleared, after both success and a
        ' caught error.
        myDataGrid.EndUpdate()


        Me.Cursor = System.Windows.Forms.Cursors.Default

        LogError("DorleVo.DmsTable.RemoteCall() - Raising Populate Event...")
        ' The events fire even when loading failed, so a handler cannot take Populated as proof
        ' that data arrived.
        RaiseEvent Populated()
        RaiseEvent FullPopulated(Me)
        CallInProgress = False
    End Sub

#End Region

    ''' <summary>
    ''' Turns the ListView checkboxes on or off and, when columns exist, sets column 0 to 25 pixels
    ''' to hold them.
    ''' </summary>
    Public Property Checked() As Boolean
        Get
            Return m_TableChecked
        End Get
        Set(ByVal value As Boolean)
            m_TableChecked = value
            myDataGrid.CheckBoxes = m_TableChecked
            Try
                If myDataGrid.Columns.Count > 0 Then myDataGrid.Columns(0).Width = 25
            Catch ex As Exception
                LogError("DmsTable_Checked - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property RowChecked(ByVal rowno) As Boolean
        Get
            Dim i As Integer
            Try
                ' The getter returns the check state of the row's first line. The loop runs up to
                ' Items.Count and the inner Try absorbs the final out-of-range index, so an
                ' unknown row reads as False.
                For i = 0 To myDataGrid.Items.Count
                    Try
                        If myDataGrid.Items(i).Tag = rowno Then
                            RowChecked = (myDataGrid.Items(i).Checked)
                            Exit Property
                        End If
                    Catch : End Try
                Next
                RowChecked = False
            Catch ex As Exception
                LogError("DmsTable_RowChecked - Error: " & ex.Message)
                RowChecked = False
            End Try
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer = 0

            Try
                ' The setter assumes items are in ascending Tag order, as loaded before any sort:
                ' it walks while the tag is below rowno and sets the first item at or above it. A
                ' rowno past the last row runs off the end and is logged.
                Do While CInt(myDataGrid.Items(i).Tag) < rowno
                    i += 1
                Loop
                ' Suppresses RowSelected and RowDeselected for the ItemCheck this change fires;
                ' the flag is cleared afterwards even if the set failed.
                m_noevents = True
                myDataGrid.Items(i).Checked = value
            Catch ex As Exception
                LogError("DmsTable_RowChecked - Error: " & ex.Message)
            End Try
            m_noevents = False
        End Set
    End Property

    Private Sub myDataGrid_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles myDataGrid.ItemCheck
        Try
            If Not m_noevents Then
                ' ItemCheck fires before the state changes, so e.CurrentValue is the old state: an
                ' item that was Checked is being unchecked and reports deselection, and any other
                ' old state reports selection.
                If e.CurrentValue = CheckState.Checked Then
                    RaiseEvent RowDeselected(myDataGrid.Items(e.Index).Tag)
                    RaiseEvent FullRowDeselected(Me, myDataGrid.Items(e.Index).Tag)
                Else
                    RaiseEvent RowSelected(myDataGrid.Items(e.Index).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(e.Index).Tag)
                End If
            End If
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_ItemCheck - Error: " & ex.Message)
        End Try
    End Sub

#Region "Context Menu"

    ''' <summary>
    ''' Replaces every item of Menu with one item per string, in order, wires each to MenuItem_Click
    ''' and attaches the menu to the grid. Example: CreateMenu("Edit", "Delete") makes Delete report
    ''' MenuNo 1.
    ''' </summary>
    Public Sub CreateMenu(ByVal ParamArray MenuOptions As String())
        Try

            Menu.MenuItems.Clear()

            Dim strMenu As String
            For Each strMenu In MenuOptions
                Dim mnuItem As New MenuItem
                mnuItem.Text = strMenu
                Menu.MenuItems.Add(mnuItem)
                AddHandler Menu.MenuItems.Item(mnuItem.Index).Click, AddressOf MenuItem_Click
            Next
            myDataGrid.ContextMenu = Menu
        Catch ex As Exception
            LogError("DmsTable_CreateMenu - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reports the row at m_CurRowSel, the first line of the row last clicked, not the item under
    ''' the right-click; with an empty grid the lookup throws and is logged.
    ''' </summary>
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim selected As MenuItem
            selected = CType(sender, MenuItem)
            RaiseEvent MenuClick(myDataGrid.Items(m_CurRowSel).Tag, selected.Index)
        Catch ex As Exception
            LogError("DmsTable_MenuItem_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The logical row count m_Rows, not the number of ListView items; ExportCsv walks row numbers
    ''' 1 to this value.
    ''' </summary>
    ReadOnly Property RowCount() As Integer
        Get
            Try
                RowCount = m_Rows
            Catch ex As Exception
                LogError("DmsTable_RowCount - Error: " & ex.Message)
                RowCount = 0
            End Try
        End Get
    End Property

    Private Sub myDataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myDataGrid.KeyDown
        ' Selects current line for entry into system on 'Enter'
        Try
            ' Enter or line feed confirms the current row through RowSelected and FullRowSelected,
            ' but only when m_CurRowSel is not 0.
            If e.KeyData = Keys.LineFeed Or e.KeyData = Keys.Enter Then
                If m_CurRowSel <> 0 Then
                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                End If
            End If
            ' Arrow keys move m_CurRowSel by one without consulting the ListView, and the value
            ' stays within 1 to m_Rows; Down at 10 with 10 rows stays 10.
            If e.KeyData = Keys.Up Then
                m_CurRowSel = m_CurRowSel - 1
                If m_CurRowSel < 1 Then m_CurRowSel = 1
            End If
            If e.KeyData = Keys.Down Then
                m_CurRowSel = m_CurRowSel + 1
                If m_CurRowSel > m_Rows Then m_CurRowSel = m_Rows
            End If
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_KeyDown - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub myDataGrid_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles myDataGrid.ItemDrag
        Try
            Dim item As ListViewItem = CType(e.Item, ListViewItem)
            ' Drags the item's column 0 text as a copy: a single space for rows added by AddRow,
            ' and empty for rows added by AddMultiRow.
            DoDragDrop(item.SubItems(0).Text(), DragDropEffects.Copy)
        Catch ex As Exception
            LogError("DmsTable_myDataGrid_ItemDrag - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns at once; the save dialog and the export run on a new STA thread, which the dialog
    ''' needs.
    ''' </summary>
    Public Sub ExportCsv()
        Dim newthread As New System.Threading.Thread(AddressOf TExportCsv)
        newthread.SetApartmentState(System.Threading.ApartmentState.STA)
        newthread.Start()
    End Sub

    ''' <summary>
    ''' Writes a header line of quoted column titles, then one line per row number from 1 to
    ''' RowCount with every value quoted and embedded quotes doubled, so a"b is written as "a""b".
    ''' Cells come from data with offset 1, so only the first line of a multi-line row is written. A
    ''' deleted row number writes empty quoted fields. The file is then passed to Process.Start.
    ''' </summary>
    Public Sub ExportCsv(ByVal FileName As String)
        ' Exports the datagrid contents to a csv file
        Try
            ' An existing file is deleted first; a failed delete is ignored, and CreateText then
            ' overwrites the file if it can.
            If IO.File.Exists(FileName) Then
                Try
                    IO.File.Delete(FileName)
                Catch ex As Exception
                End Try
            End If
            Dim tw As IO.TextWriter = IO.File.CreateText(FileName)
            Dim linetext As String = ""
            ' Puts in a heading row (see RFC4180)
            Dim i As Integer
            Dim colcount As Integer

            For colcount = 1 To Cols
                Try
                    linetext = linetext & """" & myDataGrid.Columns(colcount).Text & """"
                Catch : End Try
                If colcount <> Cols Then
                    linetext = linetext & ","
                End If
            Next colcount 'end of column loop

            tw.WriteLine(linetext)

            ' End of Heading loop
            'Loops through the lines and columns
            For i = 1 To RowCount
                linetext = ""
                For colcount = 1 To Cols
                    Try
                        linetext = linetext & """" & data(i, colcount).Replace("""", """""") & """"
                    Catch : End Try

                    If colcount <> Cols Then
                        linetext = linetext & ","
                    End If
                Next colcount 'end of column loop
                tw.WriteLine(linetext)
            Next i
            tw.Close()
            Process.Start(FileName)
        Catch ex As Exception
            LogError($"DmsTable_ExportCsv - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub myDataGrid_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myDataGrid.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Keeps the columns fitted when the grid changes size, as DmsTable_Resize does for the control
    ''' itself.
    ''' </summary>
    Private Sub myDataGrid_SizeChanged(sender As Object, e As EventArgs) Handles myDataGrid.SizeChanged
        If ColumnAutoSize Then resizeTable()
    End Sub
End Class
