' Shows tabular results in a ListView-based user control in which each logical row is identified
' by a row number stored in the Tag of one or more ListView items, so a row with multi-valued
' fields spans several lines. Rows arrive through AddRow and AddMultiRow from DynamicArray values,
' or through PopulateCall and PopulateCallWaiting, which run RemoteCall to fetch a DynamicArray
' from clsDmsData.CallProg. RemoteCall builds columns from that array's first two attributes and
' passes the rest to AddMultiRow. Lookups such as data, DeleteRow and RowChecked scan the items
' for a matching Tag, while the click and key handlers keep m_CurRowSel on the first line of the
' chosen row for the events and the context menu. Cols must be set before rows are added, because
' ListView column 0 is an index column and data columns are numbered from 1. Sorting with
' re-banding, printing and CSV export work from the same items.
Imports System.IO
Imports System.Threading
Imports PrideRel
<System.ComponentModel.DefaultEvent("RowSelected")> _
Public Class DmsTableTabletTablet
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl

    ''' <summary>
    ''' m_NoCols is the number of data columns, not counting index column 0. m_Rows counts the
    ''' logical rows added, and AddRow uses its incremented value as the Tag of each new row.
    ''' </summary>
    Dim m_NoCols As Integer = 0, m_Rows As Integer = 0
    ''' <summary>
    ''' Holds the lines AddRow is building for one row, one ListViewItem per subrow; it is
    ''' reallocated on every call.
    ''' </summary>
    Dim m_TextCol() As ListViewItem
    ''' <summary>
    ''' Holds a ListView item index, not a row number: it points at the first line of the row last
    ''' chosen by a click. The selection events, Enter and the context menu read the Tag at this
    ''' index.
    ''' </summary>
    Dim m_CurRowSel As Integer = 0
    Dim m_Background As Color
    Dim m_BorderStyle As BorderStyle
    Dim m_NoRefresh As Boolean = False
    Dim m_AllowManualSort As Boolean = False
    ''' <summary>
    ''' Assigned as the ListView's item sorter in the constructor; ColumnClick and SortColumn change
    ''' its column and order before calling Sort.
    ''' </summary>
    Dim lvwColumnSorter As TableSorterTablet
    ''' <summary>
    ''' Set by Print and drawn by PrintPage at the top of every page.
    ''' </summary>
    Dim m_HeaderText As String
    Dim m_width As Integer = 0, m_height As Integer = 0
    ''' <summary>
    ''' Backs Checked. When it is true the ListView shows check boxes and SumColumn adds only
    ''' checked lines.
    ''' </summary>
    Dim m_TableChecked As Boolean = False
    ''' <summary>
    ''' Raised by the RowChecked setter so that myDataGrid_ItemCheck does not fire selection events
    ''' for a check made from code.
    ''' </summary>
    Dim m_noevents As Boolean = False
    Dim m_ColumnAutosize As Boolean = True
    Dim m_AllowMultiSelect As Boolean = False
    ''' <summary>
    ''' Banded colours each line's background. Any other value leaves the background alone and
    ''' colours even rows' text dark blue instead.
    ''' </summary>
    Dim m_Style As Style = Style.Banded
    ''' <summary>
    ''' Resized by Cols to one slot per data column.
    ''' </summary>
    Dim lstsub() As ListViewItem.ListViewSubItem




#Region "Events"

    ''' <summary>
    ''' Raised with the row number (the Tag) on a double-click, on Enter, or when a check box is
    ''' ticked. The Full variants also pass this control.
    ''' </summary>
    Event RowSelected(ByVal RowNo As Integer)
    Event FullRowSelected(sender As DmsTableTabletTablet, Rowno As Integer)
    Event FullRowDeselected(sender As DmsTableTabletTablet, Rowno As Integer)
    Event FullPopulated(sender As DmsTableTabletTablet)
    Event RowDeselected(ByVal rowno As Integer)
    Event RowClick(ByVal RowNo As Integer)
    Event MenuClick(ByVal RowNo As Integer, MenuNo As Integer)
    Event DoubleClick()
    Event Click()
    Event isDataConnected()

#End Region

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Headers stay non-clickable until AllowManualSort is set. MultiSelect is on at ListView
        ' level so the Click handler can select every line of a multi-line row together.
        lvwColumnSorter = New TableSorterTablet
        With myDataGrid
            .ListViewItemSorter = lvwColumnSorter
            .AllowColumnReorder = False
            .FullRowSelect = True
            .HeaderStyle = ColumnHeaderStyle.Nonclickable
            .Sorting = SortOrder.None
            .GridLines = False
            .View = View.Details
            .MultiSelect = True
            .HoverSelection = False
        End With


        ' Add any initialization after the InitializeComponent() call.
        CheckForIllegalCrossThreadCalls = False


    End Sub

    ''' <summary>
    ''' Appends a timestamped line to clsDmsData.LogFile, but only when that file already exists.
    ''' Any I/O exception is swallowed, so diagnostics never interrupt population.
    ''' </summary>
    Sub AppendDiagnostics(Text As String, Optional NavEx As DmsNavigatorException = Nothing)

        Try

            If File.Exists(clsDmsData.LogFile) Then
                Using w As StreamWriter = File.AppendText(clsDmsData.LogFile)
                    w.Write(vbCrLf & DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToLongTimeString & " : " & Text)
                End Using
            End If

        Catch
        End Try

    End Sub

    Property ColumnAutoSize() As Boolean
        Get
            Return m_ColumnAutosize
        End Get
        Set(ByVal value As Boolean)
            m_ColumnAutosize = value
        End Set
    End Property

    ''' <summary>
    ''' Cascade, Flat_Style and Table share value 1 with Banded. Choosing any of them therefore
    ''' passes every m_Style = Style.Banded test, and only Bolded takes the other branch.
    ''' </summary>
    Enum Style
        Banded = 1
        Bolded = 2
        ' Other names the designer files use for these values (aliases).
        Cascade = Banded
        Flat_Style = Banded
        Table = Banded
    End Enum

    Property TableStyle() As Style
        Get
            Return m_Style
        End Get
        Set(ByVal value As Style)
            m_Style = value
        End Set
    End Property

    Property AllowMultiSelect() As Boolean
        Get
            Return m_AllowMultiSelect
        End Get
        Set(ByVal value As Boolean)
            m_AllowMultiSelect = value
        End Set
    End Property

    ''' <summary>
    ''' Besides storing the flag, this switches the headers between clickable and non-clickable.
    ''' myDataGrid_ColumnClick sorts only while the flag is true.
    ''' </summary>
    Property AllowManualSort() As Boolean
        Get
            Return m_AllowManualSort
        End Get
        Set(ByVal value As Boolean)
            m_AllowManualSort = value
            If value Then
                myDataGrid.HeaderStyle = ColumnHeaderStyle.Clickable
            Else
                myDataGrid.HeaderStyle = ColumnHeaderStyle.Nonclickable
            End If
        End Set
    End Property

    Property Backcolor() As Color
        Get
            Return m_Background
        End Get
        Set(ByVal value As Color)
            m_Background = value
            Me.myDataGrid.BackColor = value
        End Set
    End Property

    Property BorderStyle() As BorderStyle
        Get
            Return m_BorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            m_BorderStyle = value
            Me.myDataGrid.BorderStyle = value
        End Set
    End Property


    ''' <summary>
    ''' The data source used by RemoteCall, which creates a new clsDmsData here if none has been
    ''' assigned.
    ''' </summary>
    Private WithEvents m_DmsControl As clsDmsData
    <ComponentModel.Browsable(False)> _
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(ByVal value As clsDmsData)
            ' Assigning Nothing is ignored and the previous control is kept, so isDataConnected is
            ' raised only for a real connection.
            If Not IsNothing(value) Then
                m_DmsControl = value
                RaiseEvent isDataConnected()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting the current count again clears only the items and resets m_Rows, keeping the
    ''' headers, widths and alignment. A different count calls ListView.Clear, which removes both
    ''' the items and the columns, and then rebuilds them.
    ''' </summary>
    Property Cols() As Integer
        Get
            Return m_NoCols
        End Get
        Set(ByVal value As Integer)
            Dim i As Integer

            If m_NoCols = value Then
                myDataGrid.Items.Clear()
                m_Rows = 0
                Exit Property
            Else
                m_NoCols = value
            End If

            ReDim lstsub(value - 1)

            myDataGrid.Clear()
            m_Rows = 0

            ' Column 0 is the index column, so data column n sits at ListView column n. That is
            ' why ColHeaderDesc, ColWidth, ColJustification and the subitem accessors are all
            ' 1-based for data.
            myDataGrid.Columns.Add("Index", 0 + (m_TableChecked * 100), HorizontalAlignment.Left)

            For i = 1 To m_NoCols
                ' New data columns start 150 pixels wide; resizeTable later scales them to fit
                ' when ColumnAutoSize is on.
                myDataGrid.Columns.Add("col" & i, 150, HorizontalAlignment.Left)
            Next
        End Set
    End Property

    ''' <summary>
    ''' ColNo is the ListView column index, so 1 to Cols addresses data columns and 0 the index
    ''' column. An out-of-range read returns an empty result and an out-of-range write does nothing.
    ''' </summary>
    Default Property ColHeaderDesc(ByVal ColNo As Integer) As String
        Get
            Try
                Return Me.myDataGrid.Columns(ColNo).Text
            Catch
                Return ""
            End Try
        End Get
        Set(ByVal value As String)
            Try
                Me.myDataGrid.Columns(ColNo).Text = value
            Catch
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Wraps BeginUpdate and EndUpdate, so callers should set True before a bulk change and False
    ''' afterwards to let the grid repaint.
    ''' </summary>
    Property NoRefresh() As Boolean
        Get
            Return m_NoRefresh
        End Get
        Set(ByVal value As Boolean)
            m_NoRefresh = value
            If value Then
                myDataGrid.BeginUpdate()
            Else
                myDataGrid.EndUpdate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Errors are logged rather than thrown; a failed read reports Left.
    ''' </summary>
    Property ColJustification(ByVal ColNo As Integer) As HorizontalAlignment
        Get
            Try
                Return Me.myDataGrid.Columns(ColNo).TextAlign
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_ColJustification - Error: " & ex.Message)
                Return HorizontalAlignment.Left
            End Try

        End Get
        Set(ByVal value As HorizontalAlignment)
            Try
                Me.myDataGrid.Columns(ColNo).TextAlign = value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_ColJustification - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Errors are logged rather than thrown; a failed read returns 0.
    ''' </summary>
    Property ColWidth(ByVal ColNo As Integer) As Integer
        Get
            Try
                Return Me.myDataGrid.Columns(ColNo).Width
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_ColWidth - Error: " & ex.Message)
                Return 0
            End Try
        End Get
        Set(ByVal value As Integer)
            Try
                Me.myDataGrid.Columns(ColNo).Width = value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_ColWidth - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Feeds the strings, in order, to DynamicArray.Replace with position -1, then delegates to the
    ''' DynamicArray overload. Element k is therefore meant to become data column k.
    ''' </summary>
    Public Sub AddRow(ByVal RowData() As String, Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)

        Try

            Dim da As New DynamicArray
            For Each s As String In RowData
                da.Replace(-1, s)
            Next
            AddRow(da, Highlight, Bold)

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_AddRow - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub AddRow(ByVal RowData As DynamicArray, Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)

        Dim i, j As Integer
        Dim subrows As Integer
        Dim c As Color
        Dim h As Boolean
        Dim mr As Integer

        Try
            m_Rows += 1

            ' This test is true for even row numbers. For row 4, Int(2) = 2, giving a LightBlue
            ' background (LightSteelBlue if highlighted). For row 3, 1 differs from 1.5, giving
            ' White (LightBlue if highlighted).
            If Int(m_Rows / 2) = (m_Rows / 2) Then
                h = True
                If Highlight Then
                    c = System.Drawing.Color.LightSteelBlue
                Else
                    c = System.Drawing.Color.LightBlue
                End If
            Else
                h = False
                If Highlight Then
                    c = System.Drawing.Color.LightBlue
                Else
                    c = System.Drawing.Color.White
                End If
            End If

            ' mr becomes the largest value count across all columns. If every column is empty, mr
            ' stays 0 and the ReDim yields an empty array, so no line is added although m_Rows has
            ' already advanced.
            For i = 1 To m_NoCols
                subrows = RowData.DCount(i)
                If subrows > mr Then
                    mr = subrows
                End If
            Next

            ReDim m_TextCol(0 To mr - 1)

            For i = 1 To m_NoCols
                For j = 1 To mr
                    ' Lines are created only while the first column is processed. Later columns
                    ' append one subitem to each existing line, so line j receives columns 1 to n
                    ' in order as SubItems 1 to n.
                    If i = 1 Then

                        m_TextCol(j - 1) = New ListViewItem(" ")
                        With m_TextCol(j - 1)
                            .Tag = m_Rows
                            If m_Style = Style.Banded Then
                                .BackColor = c
                            Else
                                If h Then
                                    .ForeColor = Color.DarkBlue
                                End If
                            End If
                        End With
                    End If

                    With m_TextCol(j - 1)
                        .Tag = m_Rows
                        .SubItems.Add(RowData.Extract(i, j))
                    End With

                Next
            Next

            ' All lines of the row are added in one call, so they stay adjacent and DeleteRow and
            ' the Click handler can treat them as a block.
            myDataGrid.Items.AddRange(m_TextCol)

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_AddRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The three delegates and their targets are used by AddMultiRow and RemoteCall.
    ''' Delegate.Invoke calls the target synchronously on the current thread.
    ''' </summary>
    Public Delegate Sub delegateUpdateGrid(lv As ListViewItem())
    Private Sub UpdateGrid(lv As ListViewItem())
        myDataGrid.Items.AddRange(lv)
    End Sub


    Public Delegate Sub SetupProgressBar(min As Integer, max As Integer, visible As Boolean)
    Private Sub ProgBar(min As Integer, max As Integer, visible As Boolean)

        ProgressBar1.Minimum = min
        ProgressBar1.Maximum = max
        ProgressBar1.Visible = visible

    End Sub

    Public Delegate Sub IncProgressbar()
    Private Sub IncBar()

        ProgressBar1.Increment(1)

    End Sub


    ''' <summary>
    ''' Adds all data rows of a RemoteCall result at once. Attributes 1 and 2 hold the headings and
    ''' width specs, so row r is attribute r + 2, each column is a value of it and each extra line
    ''' is a subvalue. This differs from AddRow, where columns are attributes and lines are values.
    ''' </summary>
    Public Sub AddMultiRow(ByVal RowData As DynamicArray, Optional ByVal Highlight As Boolean = False, Optional ByVal Bold As Boolean = False)

        Dim i, j As Integer
        Dim subrows As Integer
        Dim c As Color
        Dim h As Boolean
        Dim mr As Integer
        Dim maxRows As Integer


        Try

            ' RemoteCall only calls this when RowData has at least three attributes, so maxRows is
            ' at least 1.
            maxRows = RowData.DCount - 2
            Dim ColumnRows(0 To maxRows - 1) As Integer
            Dim TotalItems As Integer

            Dim del As New SetupProgressBar(AddressOf ProgBar)
            Dim incdel As New IncProgressbar(AddressOf IncBar)
            Dim updel As New delegateUpdateGrid(AddressOf UpdateGrid)

            ' In this first pass, each row's line count is the largest subvalue count across its
            ' columns. These counts are summed so that one array can hold every line. For example,
            ' rows needing 1, 2 and 1 lines give TotalItems = 4.
            For i = 1 To maxRows
                mr = 0
                For j = 1 To m_NoCols
                    subrows = RowData.DCount(i + 2, j)
                    If subrows > mr Then
                        mr = subrows
                    End If
                Next
                ColumnRows(i - 1) = mr
                TotalItems += mr
            Next

            ' The progress bar appears only for more than 20 rows, ranging from 1 to maxRows and
            ' advancing once per row.
            If maxRows > 20 Then
                If ProgressBar1.InvokeRequired Then
                    del.Invoke(1, maxRows, True)
                Else
                    With ProgressBar1
                        .Minimum = 1
                        .Maximum = maxRows
                        .Visible = True
                    End With
                End If
            Else
                If ProgressBar1.InvokeRequired Then
                    del.Invoke(1, 100, False)
                Else
                    ProgressBar1.Visible = False
                End If
            End If

            ' subi is reused for every line, but each slot receives a new ListViewSubItem before
            ' AddRange, so no two lines share a subitem.
            Dim fullitems(TotalItems - 1) As ListViewItem
            Dim subi(m_NoCols - 1) As ListViewItem.ListViewSubItem

            mr = 0
            mr = 0
            ' m_Rows serves as the loop counter, so rows are tagged 1 to maxRows whatever is
            ' already in the grid. The method therefore belongs on a cleared table, which is how
            ' RemoteCall uses it.
            For m_Rows = 1 To maxRows
                If Int(m_Rows / 2) = (m_Rows / 2) Then
                    h = True
                    If Highlight Then
                        c = System.Drawing.Color.LightSteelBlue
                    Else
                        c = System.Drawing.Color.LightBlue
                    End If
                Else
                    h = False
                    If Highlight Then
                        c = System.Drawing.Color.LightBlue
                    Else
                        c = System.Drawing.Color.White
                    End If
                End If

                ' Produces one line per subvalue i. A column with fewer subvalues than the row's
                ' line count shows whatever Extract returns for the missing position.
                For i = 1 To ColumnRows(m_Rows - 1)

                    Try

                        mr += 1
                        fullitems(mr - 1) = New ListViewItem()
                        With fullitems(mr - 1)
                            .Tag = m_Rows

                            If m_Style = Style.Banded Then
                                .BackColor = c
                            Else
                                If h Then
                                    .ForeColor = Color.DarkBlue
                                End If
                            End If
                        End With

                        For j = 1 To m_NoCols
                            Try

                                subi(j - 1) = New ListViewItem.ListViewSubItem
                                ' If Extract throws, the subitem created just above is kept with
                                ' no text, so the line still has one cell per column.
                                subi(j - 1).Text = RowData.Extract(m_Rows + 2, j, i)

                            Catch ex As Exception
                                Dim errText As String = ex.Message
                            End Try
                        Next

                        fullitems(mr - 1).SubItems.AddRange(subi)

                    Catch ex As Exception
                        Dim errText As String = ex.Message
                    End Try

                Next

                If ProgressBar1.InvokeRequired Then
                    incdel.Invoke()
                Else
                    Me.ProgressBar1.Increment(1)
                End If

            Next

            ' Every line is added in a single AddRange after the loop, rather than row by row, and
            ' the progress bar is hidden.
            If ProgressBar1.InvokeRequired Then
                del.Invoke(1, 100, False)
                updel.Invoke(fullitems)
            Else
                myDataGrid.Items.AddRange(fullitems)
                Me.ProgressBar1.Visible = False
            End If

            ' Restores m_Rows to the number of data rows, which RowCount and the keyboard handler
            ' rely on.
            m_Rows = RowData.DCount - 2

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_AddMultiRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Finds the first line tagged rowno, then removes lines while the next one carries the same
    ''' Tag, so every line of a multi-line row goes. An unknown row number makes Items(i) run past
    ''' the end, which is logged before the method exits. Later rows keep their numbers and m_Rows
    ''' is unchanged.
    ''' </summary>
    Public Sub DeleteRow(ByVal rowno As Integer)
        'Find the row number 

        Dim i As Integer

        i = 0

        Try
            While myDataGrid.Items(i).Tag <> rowno
                i = i + 1
            End While
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_DeleteRow - Error: " & ex.Message)
            Exit Sub
        End Try

        Try
            While myDataGrid.Items(i).Tag = rowno
                myDataGrid.Items().RemoveAt(i)
            End While
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_DeleteRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' rowno is matched against the Tag, colno is the ListView column, and offset picks the line
    ''' within the row, counting from 1. For example, data(3, 2, 2) finds the first line tagged 3 at
    ''' index i and reads Items(i + 1).SubItems(2). colno 0 returns the row number itself.
    ''' </summary>
    Public Property data(ByVal rowno As Integer, ByVal colno As Integer, Optional ByVal offset As Integer = 1) As String
        Get
            Dim i As Integer

            i = 0
            Try
                While myDataGrid.Items(i).Tag <> rowno
                    i = i + 1
                End While
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_data - Error: " & ex.Message)
                Return ""
            End Try

            If colno = 0 Then
                Return rowno
            End If

            Try
                ' The offset is not checked against the row's line count; an index past the end is
                ' caught here and returns an empty result.
                data = myDataGrid.Items(i + offset - 1).SubItems.Item(colno).Text
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_data - Error: " & ex.Message)
                data = ""
            End Try

        End Get
        Set(ByVal value As String)
            Dim i As Integer

            i = 0

            Try
                While myDataGrid.Items(i).Tag <> rowno
                    i = i + 1
                End While
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_data - Error: " & ex.Message)
                Exit Property
            End Try

            Try
                Dim tmpsub As ListViewItem.ListViewSubItem

                ' Uses the same lookup as the getter, then updates the cell's text in place; a row
                ' that is not found leaves the table unchanged.
                tmpsub = myDataGrid.Items(i + offset - 1).SubItems.Item(colno)
                tmpsub.Text = value
                myDataGrid.Items(i + offset - 1).SubItems.Item(colno) = tmpsub
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTabletTablet_data - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Private Sub DmsTableTabletTablet_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize


        Try
            resizeTable()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTabletTablet_DmsTableTabletTablet_Resize - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Scales the data columns proportionally so that together they fill the grid width minus 25
    ''' pixels. For example, two 150-pixel columns in a 625-pixel grid give 600 / 300 = 2, so each
    ''' becomes Int(150 * 2 + 0.5) = 300. RemoteCall relies on this to turn its width specs into
    ''' relative weights.
    ''' </summary>
    Sub resizeTable()

        Dim i As Integer
        Dim tablewidth As Integer
        Dim widthchange As Decimal

        Try

            If Not m_ColumnAutosize Then
                Exit Sub
            End If

            For i = 1 To m_NoCols
                tablewidth = tablewidth + myDataGrid.Columns().Item(i).Width
            Next
            ' In checked mode the index column is fixed at 25 pixels and included in the total
            ' being scaled.
            If Checked Then
                tablewidth = tablewidth + 25
                Try
                    myDataGrid.Columns().Item(0).Width = 25
                Catch
                End Try
            End If

            Try
                i = myDataGrid.Width - 25
                ' When the data columns total zero width, the quotient cannot be stored in the
                ' Decimal. The resulting exception leads to the exit below, leaving the widths
                ' unchanged.
                widthchange = i / tablewidth
            Catch
                Exit Sub
            End Try

            'Avoid execution when form is minimised.. Cannot work out the reason for the error, but it causes chaos when execution is stopped.
            Try
                ' A control without a parent form throws here; that is ignored and resizing
                ' continues.
                If Me.ParentForm.WindowState = FormWindowState.Minimized Then
                    Exit Sub
                End If
            Catch
            End Try

            myDataGrid.Height = Me.Height
            m_width = myDataGrid.Width
            m_height = Me.Height

            myDataGrid.BeginUpdate()

            For i = 1 To m_NoCols
                Try
                    myDataGrid.Columns().Item(i).Width = Int(myDataGrid.Columns().Item(i).Width * widthchange + 0.5)
                Catch
                End Try
            Next

            myDataGrid.EndUpdate()

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_resizeTable - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the items but keeps the columns, and restarts row numbering at 0.
    ''' </summary>
    Public Sub ClearTable()

        Try
            myDataGrid.Items.Clear()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_ClearTable - Error: " & ex.Message)
        End Try
        m_Rows = 0

    End Sub

    ''' <summary>
    ''' Relies on m_CurRowSel having been set by the Click handler. In checked mode it reports the
    ''' checkbox state of that line as a selection or a deselection.
    ''' </summary>
    Private Sub myDataGrid_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myDataGrid.DoubleClick

        'Fires when double clicked on a cell containing a control

        Try

            'If Checked box has been clicked, throw a selected event
            If Checked Then
                If Not myDataGrid.Items(m_CurRowSel).Checked Then
                    RaiseEvent RowDeselected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowDeselected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                Else
                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                End If
                'if an non Checked table then fire off a click event
            Else
                Try

                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                Catch
                End Try

            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_DoubleClick - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the Tag of every selected line, so a row whose lines are all selected appears once
    ''' per line. With nothing selected, it returns an empty array.
    ''' </summary>
    Public Function RowsSelected() As Integer()

        Dim rows() As Integer
        Try
            ReDim rows(myDataGrid.SelectedItems.Count - 1)
            Dim c As Integer

            c = 0
            For Each lvi As ListViewItem In myDataGrid.SelectedItems
                rows(c) = lvi.Tag
                c += 1
            Next

            Return rows

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_RowsSelected - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Walks the column widths from the grid's Left edge to find the column under the pointer, and
    ''' reads that cell's text into a local variable.
    ''' </summary>
    Private Sub myDataGrid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles myDataGrid.MouseMove

        Dim lvi As ListViewItem
        Dim i As Integer
        Dim offset As Integer

        Try
            lvi = myDataGrid.GetItemAt(e.X, e.Y)
        Catch
            lvi = Nothing
        End Try

        If Not IsNothing(lvi) Then
            Try
                offset = myDataGrid.Left
                For i = 0 To m_NoCols
                    If offset + myDataGrid.Columns(i).Width > e.X Then
                        Dim coltext As String
                        coltext = lvi.SubItems(i).Text
                        Exit For
                    Else
                        offset = offset + myDataGrid.Columns(i).Width
                    End If
                Next

            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_myDataGrid_MouseMove - Error: " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Maps a click on any line to the first line of its row. For example, with Tags [1, 2, 2, 2,
    ''' 3] and index 3 clicked, rn = 2 and the backward walk stops at index 0. m_CurRowSel then
    ''' becomes 1, and indexes 1 to 3 are selected.
    ''' </summary>
    Private Sub myDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles myDataGrid.Click

        Dim i As Integer
        Dim rn As Integer

        Try

            If m_AllowMultiSelect Then
                Try
                    ' Get the last selected highlighted row
                    ' Loop from here up until current ID number has gone
                    i = myDataGrid.SelectedItems(myDataGrid.SelectedItems.Count - 1).Index
                    rn = myDataGrid.Items.Item(i).Tag

                    Do
                        i = i - 1
                    Loop While i >= 0 AndAlso Not myDataGrid.Items.Item(i).Tag <> rn

                    m_CurRowSel = i + 1
                    RaiseEvent RowClick(myDataGrid.Items(m_CurRowSel).Tag)

                    Exit Sub
                Catch
                    Exit Sub
                End Try
            End If

            If myDataGrid.SelectedItems.Count = 0 Then
                Exit Sub
            End If

            myDataGrid.BeginUpdate()

            i = myDataGrid.SelectedItems.Item(0).Index
            rn = myDataGrid.Items.Item(i).Tag
            ' In single-select mode the selection is cleared first, so that exactly the lines of
            ' the clicked row end up selected.
            myDataGrid.SelectedItems.Clear()
            Do
                i = i - 1
            Loop While i >= 0 AndAlso Not myDataGrid.Items.Item(i).Tag <> rn
            m_CurRowSel = i + 1

            i = m_CurRowSel

            Do
                myDataGrid.Items.Item(i).Selected = True
                i = i + 1
            Loop While i < myDataGrid.Items.Count AndAlso Not myDataGrid.Items.Item(i).Tag <> rn

            myDataGrid.EndUpdate()

            RaiseEvent RowClick(myDataGrid.Items(m_CurRowSel).Tag)

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns a ListView item index, the first line of the chosen row, not the row number. Use the
    ''' item's Tag to get the row number.
    ''' </summary>
    ReadOnly Property CurrentSelectedRow() As Integer
        Get
            Try
                Return m_CurRowSel
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_CurrentSelectedRow - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Raises the control's own parameterless Click event whenever focus enters the control.
    ''' </summary>
    Private Sub DmsTableTablet_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Enter

        Try
            RaiseEvent Click()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_DmsTableTablet_Enter - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Raises this class's parameterless DoubleClick event instead of calling MyBase.OnDoubleClick.
    ''' </summary>
    Protected Overrides Sub OnDoubleClick(ByVal e As System.EventArgs)

        Try
            RaiseEvent DoubleClick()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_OnDoubleClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DmsTableTablet_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick

        Try
            RaiseEvent DoubleClick()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_DmsTableTablet_DoubleClick - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Shades the lines of the given row in the darker shade of its band (every second row is
    ''' banded).
    ''' </summary>
    Public Sub HighlightRow(ByVal RowNo As Integer)

        ' Every line tagged RowNo is coloured. CInt(RowNo / 2) equals RowNo / 2 only for even
        ' numbers, so row 6 gets LightSteelBlue and row 5 gets LightBlue.
        Try
            For Each item As ListViewItem In myDataGrid.Items
                If item.Tag = RowNo Then
                    If CInt(RowNo / 2) = RowNo / 2 Then
                        item.BackColor = System.Drawing.Color.LightSteelBlue
                    Else
                        item.BackColor = System.Drawing.Color.LightBlue
                    End If
                End If
            Next
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_HighlightRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' rowno is used as a 1-based item position, not matched against a Tag. Subitems 0 to Cols - 1
    ''' receive a new bold copy of the control's default font.
    ''' </summary>
    Public Sub BoldRow(ByVal rowno As Integer)
        Dim f As System.Drawing.Font
        Dim i As Integer

        Try
            f = Me.DefaultFont
            f = New Font(f, FontStyle.Bold)

            For i = 0 To Cols - 1
                myDataGrid.Items(rowno - 1).SubItems.Item(i).Font = f
            Next

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_BoldRow - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds up column ColNo over every line, so each value of a multi-line row counts. Unchecked
    ''' lines are skipped in checked mode, and text that CDec cannot convert is skipped. For
    ''' example, "1.5", "abc" and "2" give 3.5, formatted with "F".
    ''' </summary>
    Public Function SumColumn(ByVal ColNo As Integer) As String

        Dim i As Integer
        Dim tot As Decimal

        Try
            For i = 0 To myDataGrid.Items.Count - 1
                If m_TableChecked And Not myDataGrid.Items(i).Checked Then
                    tot += 0
                Else

                    Try
                        tot += CDec(myDataGrid.Items(i).SubItems(ColNo).Text)
                    Catch

                    End Try
                End If
            Next

            Return Format(tot, "F")

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_SumColumn - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Clicking the current sort column flips its direction; clicking another column starts an
    ''' ascending sort on it.
    ''' </summary>
    Private Sub myDataGrid_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles myDataGrid.ColumnClick

        Try
            If m_AllowManualSort Then
                ' Determine whether the column is the same as the last column clicked.
                If e.Column = lvwColumnSorter.SortColumn Then
                    ' Reverse the current sort direction for this column.
                    If lvwColumnSorter.Order = SortOrder.Ascending Then
                        lvwColumnSorter.Order = SortOrder.Descending
                    Else
                        lvwColumnSorter.Order = SortOrder.Ascending
                    End If
                Else
                    ' Set the column number that is to be sorted; default to ascending.
                    lvwColumnSorter.SortColumn = e.Column
                    lvwColumnSorter.Order = SortOrder.Ascending
                End If

                lvwColumnSorter.SortType = TableSorterTablet.TypeofSort._Default
                ' Perform the sort with these new sort options.
                Me.myDataGrid.Sort()
                ' Sorting moves lines, so ReHighlight recomputes the banding from the new order.
                ReHighlight()
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_ColumnClick - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' ColNo and Order are applied directly to the shared sorter, replacing any order set by header
    ''' clicks.
    ''' </summary>
    Public Sub SortColumn(ByVal ColNo As Integer, ByVal Order As SortOrder)

        'Sub to manually order the column that is passed from the forms method
        'Particularly useful for using outside the app

        Try
            lvwColumnSorter.Order = Order
            ' ColNo is the ListView column index, as header clicks pass it; column 0 is the
            ' index column.
            lvwColumnSorter.SortColumn = ColNo
            lvwColumnSorter.SortType = TableSorterTablet.TypeofSort._Default
            ' Perform the sort with these new sort options.
            Me.myDataGrid.Sort()
            Me.ReHighlight()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_SortColumn - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Re-bands lines in their current display order. The band number advances whenever a line's
    ''' Tag differs from the previous line's Tag, so all lines of a row share one band. A subitem
    ''' already LightSteelBlue or LightBlue counts as highlighted and takes the darker shade of its
    ''' new band.
    ''' </summary>
    Public Sub ReHighlight()

        Dim i As Integer
        Dim j As Integer
        Dim strSelectedStrsave As String = String.Empty
        Dim c As Color
        Dim h As Boolean
        Dim bl As Boolean = False
        Dim bandNo As Integer = 0

        Try
            With myDataGrid
                Dim rowItems As Integer = .Items.Count
                ' The subitem count is taken from the first line; an empty grid throws here, and
                ' the error is logged.
                Dim subCount As Integer = .Items.Item(0).SubItems.Count

                For i = 0 To rowItems - 1
                    If .Items.Item(i).Tag <> strSelectedStrsave Then
                        bandNo += 1
                        strSelectedStrsave = .Items(i).Tag
                    End If
                    For j = 0 To subCount - 1
                        With Me.myDataGrid.Items.Item(i).SubItems.Item(j)
                            If .BackColor.ToString = System.Drawing.Color.LightSteelBlue.ToString Or
                                .BackColor.ToString = System.Drawing.Color.LightBlue.ToString Then
                                bl = True
                            Else
                                bl = False
                            End If

                            ' Uses the same even test as HighlightRow: even bands get the darker
                            ' pair of colours and odd bands the lighter pair.
                            If CInt(bandNo / 2) = bandNo / 2 Then
                                h = True
                                If bl Then
                                    c = System.Drawing.Color.LightSteelBlue
                                Else
                                    c = System.Drawing.Color.LightBlue
                                End If
                            Else
                                h = False
                                If bl Then
                                    c = System.Drawing.Color.LightBlue
                                Else
                                    c = System.Drawing.Color.White
                                End If
                            End If
                            If m_Style = Style.Banded Then
                                .BackColor = c
                            Else
                                ' Because the last assignments win, even bands in the non-banded
                                ' style end up in the grid's fore colour and a regular font.
                                If h = True Then
                                    .ForeColor = Color.DarkBlue
                                    .ForeColor = myDataGrid.ForeColor
                                    .Font = New Font(.Font.FontFamily, .Font.Size, FontStyle.Regular, .Font.Unit)
                                End If


                            End If

                        End With
                    Next

                Next

            End With
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_ReHighlight - Error: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' A new PrintDocument is wired to PrintPage on each call. Cancelling the print dialog returns
    ''' without printing; otherwise the heading is stored in m_HeaderText for PrintPage to draw.
    ''' </summary>
    Sub Print(ByVal Heading As String, Optional ByVal Landscape As Boolean = False)
        Try
            Dim pd As New Printing.PrintDocument

            AddHandler pd.PrintPage, AddressOf PrintPage
            pd.DefaultPageSettings.Landscape = Landscape
            Me.PrintDialog.Document = pd
            If Me.PrintDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            pd.DocumentName = Heading
            m_HeaderText = Heading
            pd.Print()
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_Print - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page each time the PrintDocument asks. CurrItem is Static, so it carries the next
    ''' item index from one page to the next. Each page shows a heading, a footer with the page
    ''' number and print time, a grey column header row, and then as many data lines as fit.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim CurrRow As Integer
        Dim printrows As Single
        Dim printFont, HeadFont As Drawing.Font
        Dim yline As Single
        Dim xcol As Single
        Dim ColWidth As Single
        Dim i As Integer
        Dim outstr As String
        Dim ystart As Single
        Dim xstart As Single
        Dim tableWidth As Single
        Dim strformat As StringFormat
        Dim rectf As RectangleF

        Try
            Static CurrItem As Object = 0

            CurrRow = 0

            printFont = myDataGrid.Font
            HeadFont = New Drawing.Font(myDataGrid.Font.FontFamily, myDataGrid.Font.Size * 2, FontStyle.Bold, myDataGrid.Font.Unit, myDataGrid.Font.GdiCharSet)
            printrows = 0
            yline = 0
            xcol = 0
            i = 0
            ColWidth = 0
            xstart = ev.MarginBounds.Left
            ystart = ev.MarginBounds.Top + HeadFont.GetHeight(ev.Graphics)
            tableWidth = ev.MarginBounds.Width

            strformat = New StringFormat()
            rectf = New RectangleF()

            ' Lines per page are the margin height less two heading heights, divided by the line
            ' height, minus 4. For example, (1000 - 2 * 40) / 20 - 4 = 42.
            printrows = ((ev.MarginBounds.Height - HeadFont.GetHeight(ev.Graphics) * 2) / printFont.GetHeight(ev.Graphics)) - 4

            strformat.FormatFlags = StringFormatFlags.NoWrap
            strformat.Alignment = StringAlignment.Center
            strformat.LineAlignment = StringAlignment.Center
            strformat.FormatFlags = StringFormatFlags.NoWrap

            'Report header
            rectf.Width = ev.MarginBounds.Width
            rectf.Height = HeadFont.GetHeight(ev.Graphics)
            rectf.Location = New PointF(xstart, ev.MarginBounds.Top)
            ev.Graphics.DrawString(m_HeaderText, HeadFont, Brushes.Black, rectf, strformat)

            'Horizontal line at foot of page
            ev.Graphics.DrawLine(New Pen(System.Drawing.Color.Black), xstart, ev.MarginBounds.Bottom - printFont.GetHeight(ev.Graphics), ev.MarginBounds.Right, ev.MarginBounds.Bottom - printFont.GetHeight(ev.Graphics))

            'Report footer
            outstr = "Page " & Int((CurrItem / printrows) + 1)

            If myDataGrid.Items.Count > printrows Then
                ' The total appears only when the items exceed one page's lines. For example, 100
                ' items at 42 per page gives Int(2.38 + 1) = 3.
                outstr = outstr & " of " & Int((myDataGrid.Items.Count / printrows) + 1)
            End If

            rectf.Width = ev.Graphics.MeasureString(outstr, printFont).Width
            rectf.Location = New PointF(ev.MarginBounds.Right - rectf.Width, ev.MarginBounds.Bottom - printFont.GetHeight(ev.Graphics))
            strformat.Alignment = StringAlignment.Far
            strformat.LineAlignment = StringAlignment.Far
            ev.Graphics.DrawString(outstr, printFont, Brushes.Black, rectf, strformat)

            rectf.Location = New PointF(ev.MarginBounds.Left, ev.MarginBounds.Bottom - printFont.GetHeight(ev.Graphics))
            outstr = Now.ToLongTimeString & " " & Now.ToLongDateString
            rectf.Width = ev.Graphics.MeasureString(outstr, printFont).Width
            ev.Graphics.DrawString(outstr, printFont, Brushes.Black, rectf, strformat)

            'Column Headers
            yline = ystart + printFont.GetHeight(ev.Graphics)
            xcol = xstart

            For i = 0 To m_NoCols
                outstr = myDataGrid.Columns(i).Text
                ' Screen widths are scaled to the printable width. For example, a 150-pixel column
                ' in a 600-pixel grid printed 800 units wide gets 200, and the next column starts
                ' 5 units further along.
                ColWidth = Int(myDataGrid.Columns(i).Width * tableWidth / myDataGrid.Width + 0.5)
                ' Characters are dropped from the end until the text fits the column; an empty
                ' string measures zero wide, which ends the loop.
                While ev.Graphics.MeasureString(outstr, printFont).Width > ColWidth
                    outstr = outstr.Substring(0, outstr.Length - 1)
                End While

                Select Case myDataGrid.Columns(i).TextAlign
                    Case HorizontalAlignment.Right
                        strformat.Alignment = StringAlignment.Far
                        strformat.LineAlignment = StringAlignment.Far
                    Case HorizontalAlignment.Left
                        strformat.Alignment = StringAlignment.Near
                        strformat.LineAlignment = StringAlignment.Near
                    Case HorizontalAlignment.Center
                        strformat.Alignment = StringAlignment.Center
                        strformat.LineAlignment = StringAlignment.Center
                End Select

                strformat.FormatFlags = StringFormatFlags.NoWrap
                rectf.Width = ColWidth
                rectf.Height = printFont.GetHeight(ev.Graphics)
                rectf.Location = New PointF(xcol, yline)
                ev.Graphics.FillRectangle(Brushes.DarkGray, rectf)
                ev.Graphics.DrawString(outstr, printFont, Brushes.Black, rectf, strformat)
                xcol += Int(myDataGrid.Columns(i).Width * tableWidth / myDataGrid.Width + 0.5 + 5)

            Next

            'Data rows
            While CurrItem < myDataGrid.Items.Count And CurrRow <= printrows
                yline = ystart + ((CurrRow + 2) * printFont.GetHeight(ev.Graphics))
                xcol = xstart
                For i = 0 To m_NoCols
                    outstr = myDataGrid.Items.Item(CurrItem).SubItems.Item(i).Text
                    ColWidth = Int(myDataGrid.Columns(i).Width * tableWidth / myDataGrid.Width + 0.5)

                    While ev.Graphics.MeasureString(outstr, printFont).Width > ColWidth
                        outstr = outstr.Substring(0, outstr.Length - 1)
                    End While

                    Select Case myDataGrid.Columns(i).TextAlign
                        Case HorizontalAlignment.Right
                            strformat.Alignment = StringAlignment.Far
                            strformat.LineAlignment = StringAlignment.Far
                        Case HorizontalAlignment.Left
                            strformat.Alignment = StringAlignment.Near
                            strformat.LineAlignment = StringAlignment.Near
                        Case HorizontalAlignment.Center
                            strformat.Alignment = StringAlignment.Center
                            strformat.LineAlignment = StringAlignment.Center
                    End Select

                    strformat.FormatFlags = StringFormatFlags.NoWrap
                    rectf.Width = ColWidth
                    rectf.Height = printFont.GetHeight(ev.Graphics)
                    rectf.Location = New PointF(xcol, yline)
                    ev.Graphics.DrawString(outstr, printFont, Brushes.Black, rectf, strformat)
                    xcol += Int(myDataGrid.Columns(i).Width * tableWidth / myDataGrid.Width + 0.5 + 5)
                Next

                CurrItem += 1
                CurrRow += 1
            End While

            ' Asking for another page makes the PrintDocument call this method again, resuming at
            ' the Static CurrItem.
            If CurrItem < myDataGrid.Items.Count Then
                ev.HasMorePages = True
            Else
                ev.HasMorePages = False
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_PrintPage - Error: " & ex.Message)
        End Try

    End Sub


    Public Event Populated()

    ''' <summary>
    ''' PopulateParams and PopulateProgname are written before RemoteCall runs and read by it.
    ''' CallThread is the worker started by PopulateCall, and CallInProgress blocks a second
    ''' RemoteCall from starting while one is running.
    ''' </summary>
    Dim PopulateParams As DynamicArray
    Dim PopulateProgname As String
    Private CallThread As Threading.Thread
    Dim _Callqueued As Boolean
    Public CallInProgress As Boolean = False


    ''' <summary>
    ''' Starts RemoteCall on a worker thread and returns at once. If an earlier worker is still
    ''' alive, it stores the new arguments and returns without starting another thread. A stopped or
    ''' aborted worker is discarded before a new one is created.
    ''' </summary>
    Public Sub PopulateCall(ByVal ProgName As String, ByVal Parameters As DynamicArray)


        AppendDiagnostics("DorleVo.DmsTableTablet.PopulateCall Start:")
        AppendDiagnostics("-- Program=" & ProgName)
        AppendDiagnostics("-- Params=" & Parameters.StringVal)

        PopulateParams = Parameters
        PopulateProgname = ProgName

        Try
            If Not IsNothing(CallThread) Then
                If CallThread.IsAlive Then
                    Exit Sub
                Else
                    If CallThread.ThreadState = System.Threading.ThreadState.Stopped Or CallThread.ThreadState = System.Threading.ThreadState.Aborted Then
                        CallThread = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            AppendDiagnostics("DmsTableTablet.PopulateCall() Error: " & ex.Message)
        End Try

        Try
            ' Cleared just before the thread starts so that the guard at the top of RemoteCall
            ' lets the new call through.
            CallInProgress = False
            CallThread = New Threading.Thread(AddressOf RemoteCall)
            CallThread.Start()
        Catch ex As Exception
            AppendDiagnostics("DmsTableTablet.PopulateCall() Error Starting Thread: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs RemoteCall on the calling thread, so the grid is filled by the time it returns, unless
    ''' another call is in progress and the guard refuses it.
    ''' </summary>
    Public Sub PopulateCallWaiting(ByVal ProgName As String, ByVal Parameters As DynamicArray)

        PopulateParams = Parameters
        PopulateProgname = ProgName

        RemoteCall()

    End Sub


    ''' <summary>
    ''' Fetches a DynamicArray from CallProg and rebuilds the grid from it. Attribute 1 supplies one
    ''' heading per column and attribute 2 one width spec per column; attributes 3 onward are the
    ''' rows given to AddMultiRow. It finishes by raising Populated and FullPopulated.
    ''' </summary>
    Private Sub RemoteCall()


        Dim d As DynamicArray, i, fixcol As Integer

        If CallInProgress Then
            clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - Call In Progress, leaving sub...")
            Exit Sub
        Else
            CallInProgress = True
        End If

        Dim srt As SortOrder
        ' The sort order is saved here and turned off during loading, then restored once the rows
        ' are in.
        srt = myDataGrid.Sorting()

        Dim del As New SetupProgressBar(AddressOf ProgBar)

        Try

            del.Invoke(0, 100, True)

            Me.Cursor = Cursors.WaitCursor
            If IsNothing(m_DmsControl) Then
                clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - Creating New DMS object")
                m_DmsControl = New clsDmsData
            End If
            ' Uses the program name and parameters stored by PopulateCall or PopulateCallWaiting.
            d = m_DmsControl.CallProg(PopulateProgname, PopulateParams)

            myDataGrid.BeginUpdate()

            clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - clearing grid...")
            ClearTable()

            ' The number of values in attribute 1 sets the column count; setting Cols clears the
            ' items and rebuilds the columns when the count changes.
            Cols = d.DCount(1)
            clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - column count=" & Cols.ToString)

            Dim head As String

            For i = 1 To Cols
                ColHeaderDesc(i) = d.Extract(1, i)
                head = d.Extract(2, i)

                'If first char of head is R then set alignment to right and remove it
                Try
                    ' A spec starting with "R" right-aligns the column, and the letter is removed
                    ' before the width is read. An empty spec makes Substring throw, and that
                    ' error is ignored.
                    If head.Substring(0, 1) = "R" Then
                        ColJustification(i) = HorizontalAlignment.Right
                        head = head.Remove(0, 1)
                        d.Replace(2, i, head)
                    End If
                Catch
                End Try
                Try
                    ' A leading "H" or "T" is stripped without any other effect on the column.
                    If head.Substring(0, 1) = "H" Or head.Substring(0, 1) = "T" Then
                        'Remove it
                        head = head.Remove(0, 1)
                        d.Replace(2, i, head)
                    End If
                Catch
                End Try


                Try
                    ' The remaining spec becomes the width, and resizeTable later scales it. For
                    ' example, specs "1" and "3" in a 425-pixel grid become 100 and 300. A spec
                    ' that does not convert gives width 0.
                    ColWidth(i) = d.Extract(2, i)
                Catch
                    ColWidth(i) = 0
                End Try

                Try
                    If fixcol = 0 And Not d.Extract(2, i) = 0 Then
                        fixcol = i
                    End If
                Catch
                End Try
            Next

            clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - resizing table...")
            resizeTable()

            ' Check how many rows are needed
            Dim maxRows As Integer
            maxRows = d.DCount


            myDataGrid.Sorting = SortOrder.None

            ' With fewer than three attributes only the headers are shown. The update, the
            ' completion events and the guard are ended here because the code below is skipped.
            If maxRows < 3 Then
                myDataGrid.EndUpdate()
                clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - raising Populated event...")
                RaiseEvent Populated()
                RaiseEvent FullPopulated(Me)
                Me.Cursor = Cursors.Default
                CallInProgress = False
                Exit Sub
            Else

                Dim t(0 To maxRows - 3) As DynamicArray

                clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - calling AddMultiRow...")
                AddMultiRow(d)
            End If

            ' The saved sort order is reapplied once the rows are in, and Sort runs only if a sort
            ' was active.
            myDataGrid.Sorting = srt
            If Not srt = SortOrder.None Then
                myDataGrid.Sort()
            End If

            del.Invoke(0, 100, False)

        Catch ex As Exception
            del.Invoke(0, 100, False)
            clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - Error: " & ex.Message)
        Finally
            ' The progress bar is hidden in the Finally block, so it is hidden whether loading
            ' succeeded or failed.
            del.Invoke(0, 100, False)
        End Try

        ' Pairs with the BeginUpdate before ClearTable, so the grid repaints once with the new
        ' rows.
        myDataGrid.EndUpdate()

        Me.Cursor = Cursors.Default
        clsDmsData.LogError("DorleVo.DmsTableTablet.RemoteCall() - Raising Populate Event...")

        RaiseEvent Populated()
        RaiseEvent FullPopulated(Me)

        ' Cleared only after the events. A Populated handler that calls PopulateCallWaiting
        ' therefore meets the guard, and one that calls PopulateCall finds the worker still alive.
        CallInProgress = False

    End Sub


    ''' <summary>
    ''' Shows or hides the check boxes and fixes the index column at 25 pixels when columns exist.
    ''' </summary>
    Property Checked() As Boolean
        Get
            Return m_TableChecked
        End Get
        Set(ByVal value As Boolean)
            m_TableChecked = value
            myDataGrid.CheckBoxes = m_TableChecked

            Try
                If myDataGrid.Columns.Count > 0 Then
                    myDataGrid.Columns.Item(0).Width = 25
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_Checked - Error: " & ex.Message)
            End Try

        End Set
    End Property


    ''' <summary>
    ''' The getter returns the Checked state of the first line tagged rowno. Reads past the end
    ''' throw inside the loop and are ignored until i exceeds the item count, at which point it
    ''' returns False.
    ''' </summary>
    Property RowChecked(ByVal rowno) As Boolean
        Get
            Dim i As Integer

            Try
                i = 0
                While True
                    Try
                        If myDataGrid.Items(i).Tag = rowno Then
                            Return myDataGrid.Items(i).Checked
                        End If
                    Catch
                    End Try
                    i += 1
                    If i > myDataGrid.Items.Count Then
                        Return False
                    End If
                End While

            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_RowChecked - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer

            i = 0

            Try
                ' The setter advances while Tags are below rowno, so it assumes lines are in
                ' ascending row order, as they are when added, and ticks the first line whose Tag
                ' reaches rowno.
                While CInt(myDataGrid.Items(i).Tag) < rowno
                    i = i + 1
                End While

                m_noevents = True
                myDataGrid.Items(i).Checked = value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_RowChecked - Error: " & ex.Message)
            End Try

            m_noevents = False
        End Set
    End Property

    Private Sub myDataGrid_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles myDataGrid.ItemCheck

        Try
            If Not m_noevents Then
                ' e.CurrentValue is the state before the change, so a line that is currently
                ' checked is being unchecked and reports a deselection.
                If e.CurrentValue = CheckState.Checked Then
                    RaiseEvent RowDeselected(myDataGrid.Items(e.Index).Tag)
                    RaiseEvent FullRowDeselected(Me, myDataGrid.Items(e.Index).Tag)
                Else
                    RaiseEvent RowSelected(myDataGrid.Items(e.Index).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(e.Index).Tag)
                End If
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_ItemCheck - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the context menu's items with one item per string, all routed to MenuItem_Click.
    ''' Each item's Index is its position in MenuOptions, which MenuClick then reports.
    ''' </summary>
    Sub CreateMenu(ByVal MenuOptions() As String)

        Dim mi As MenuItem
        Dim strEvent As String

        Try
            Menu.MenuItems.Clear()

            For Each strEvent In MenuOptions
                mi = New MenuItem
                mi.Text = strEvent
                Menu.MenuItems.Add(mi)
                AddHandler Menu.MenuItems(mi.Index).Click, AddressOf MenuItem_Click
            Next

            myDataGrid.ContextMenu = Menu

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_CreateMenu - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'catches all menuitems and throws clicked event
        Dim mi As MenuItem

        Try
            mi = sender
            ' Reports the row at m_CurRowSel, the row last clicked, together with the index of the
            ' chosen menu item.
            RaiseEvent MenuClick(myDataGrid.Items(m_CurRowSel).Tag, mi.Index)
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_MenuItem_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns m_Rows, the number of rows added. DeleteRow does not change it.
    ''' </summary>
    ReadOnly Property RowCount() As Integer
        Get
            'Returns the number of rows in the table
            Try
                Return m_Rows
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_RowCount - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    Private Sub myDataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myDataGrid.KeyDown

        Try
            If e.KeyData = Keys.LineFeed Or e.KeyData = Keys.Enter Then
                ' An m_CurRowSel of 0 counts as no selection, so Enter raises nothing until a row
                ' after the first has been chosen.
                If m_CurRowSel = 0 Then
                    'do nowt !!
                Else
                    RaiseEvent RowSelected(myDataGrid.Items(m_CurRowSel).Tag)
                    RaiseEvent FullRowSelected(Me, myDataGrid.Items(m_CurRowSel).Tag)
                End If
            End If

            If e.KeyData = Keys.Up Then
                ' Arrow keys move m_CurRowSel by one line and clamp it between 1 and m_Rows.
                m_CurRowSel = m_CurRowSel - 1
                If m_CurRowSel < 1 Then
                    m_CurRowSel = 1
                End If
            End If

            If e.KeyData = Keys.Down Then
                m_CurRowSel = m_CurRowSel + 1
                If m_CurRowSel > m_Rows Then
                    m_CurRowSel = m_Rows
                End If
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_KeyDown - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub myDataGrid_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles myDataGrid.ItemDrag

        Dim selectedRow As ListViewItem
        Try
            selectedRow = e.Item
            ' Starts a copy drag whose data is the text of the line's first subitem, the index
            ' cell.
            DoDragDrop(selectedRow.SubItems(0).Text, DragDropEffects.Copy)
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_myDataGrid_ItemDrag - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Asks the user for a .csv file name and exports only if the save dialog returns OK.
    ''' </summary>
    Sub ExportCsv()

        Try
            SaveFileDialog1.Filter = "CSV File (*.csv)|*.csv"
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ExportCsv(SaveFileDialog1.FileName)
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_ExportCsv - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the data column headings, then one line per row number from 1 to RowCount, reading
    ''' cells through data. Only the first line of a multi-line row is exported. Embedded quotes in
    ''' cells are doubled, and every field is quoted.
    ''' </summary>
    Sub ExportCsv(ByVal FileName As String)

        Try
            If File.Exists(FileName) Then
                Try
                    ' A failed delete is ignored, and the CreateText call below creates the file
                    ' afresh.
                    File.Delete(FileName)
                Catch ex As Exception
                End Try
            End If

            Dim writer As TextWriter = File.CreateText(FileName)

            Dim row As String
            Dim col As Integer

            'Column headings
            row = ""

            For col = 1 To Cols
                Try
                    row += """" & myDataGrid.Columns().Item(col).Text & """"
                Catch
                End Try
                If col <> Cols Then
                    row = row & ","
                End If
            Next
            writer.WriteLine(row)

            For r As Integer = 1 To RowCount
                'Data rows

                row = ""
                For col = 1 To Cols
                    Try
                        row += """" & data(r, col).Replace("""", """""") & """"
                    Catch
                    End Try
                    If col <> Cols Then
                        row = row & ","
                    End If
                Next
                writer.WriteLine(row)

            Next

            writer.Close()
            ' Opens the written file with the application associated with its extension.
            System.Diagnostics.Process.Start(FileName)
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_ExportCsv - Error: " & ex.Message)
        End Try
    End Sub

End Class
