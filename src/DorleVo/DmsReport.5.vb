' Hosts a report grid and two tile card views on a DevExpress user control, and turns tabular
' string data into a DataTable for them. GetDataSet reads a header row of names, then a row of
' per-column type codes, then data rows. SetColumnTypes reads the same two header rows into column
' settings, using ContainsFlag to test letter codes. Grid events are passed outward as RowClicked
' and FetchRowStyle, with the focused handle kept in _rowSelected. The filter string is saved in
' _activeFilterString so ApplySavedFilter can restore it, and the tile customize handlers colour
' cards and hide icon elements from row values.
Imports System.Runtime.InteropServices
Imports DevExpress.LookAndFeel
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports Core.Common.Classes

Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl
    Public Event RowClicked As RowClickedEventHandler
    Public Event FetchRowStyle As FetchRowStyleEventHandler

    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        Try
            ' The focused handle is a view position, so it is converted to the bound data's row
            ' index before being raised; listeners then get the same index whatever sort or filter
            ' is active. Any error is swallowed, so no event is raised in that case.
            _rowSelected = GridView1.FocusedRowHandle
            RaiseEvent RowClicked(GridView1.GetDataSourceRowIndex(_rowSelected))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView1.RowStyle
        Try
            ' Styling is suppressed while _BuildingTable is set, and negative handles are skipped
            ' because they denote group and other non-data rows.
            If _BuildingTable Then Exit Sub
            If e.RowHandle < 0 Then Exit Sub
            RaiseEvent FetchRowStyle(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        Try
            ' Selection changes raise the same RowClicked event as a click, so listeners see
            ' keyboard and programmatic moves too.
            _rowSelected = GridView1.FocusedRowHandle
            RaiseEvent RowClicked(GridView1.GetDataSourceRowIndex(_rowSelected))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridView1_StartSorting(sender As Object, e As EventArgs) Handles GridView1.StartSorting
        Try
            GridView1.UnselectRow(_currRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    Protected Overloads Sub Dispose()
        Try
            ' Each launched thread is aborted in its own Try, so one failure does not stop the
            ' remaining threads from being aborted; base disposal runs after the loop even if the
            ' loop throws.
            For Each T In _threadsLaunched
                Try
                    T.Abort()
                    T = Nothing
                Catch ex As Exception
                End Try
            Next
            _threadsLaunched = Nothing
        Catch ex As Exception
        End Try
        MyBase.Dispose()
    End Sub
    Public Sub ClearReport()
        Try
            GridView1.Columns.Clear()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnCopyCell_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyCell.ItemClick
        CopyCell()
    End Sub
    ''' <summary>
    ''' btnCopyRow2 is also handled by btnCopyRow2_ItemClick further down, so one click runs both
    ''' CopyRow and CopyRowToClipboard.
    ''' </summary>
    Private Sub btnCopyRow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyRow2.ItemClick
        CopyRow()
    End Sub
    Private Sub CopyRow()
        ' GetFocusedDataRow returns Nothing when no row is focused, and then nothing is copied.
        Dim focusedRow = GridView1.GetFocusedDataRow
        If focusedRow Is Nothing Then Exit Sub
        ' Raw underlying values are joined with tabs, not the grid's formatted display text.
        Dim rowText As String = String.Join(vbTab, focusedRow.ItemArray)
        If rowText <> "" Then Clipboard.SetText(rowText)
    End Sub
    Private Sub CopyRowToClipboard()
        Try
            Dim _gridView = CType(GridControl1.FocusedView, GridView)
            Dim currStr As String = String.Empty
            ' Columns come from the focused view while the cell text is read from GridView1. Empty
            ' cells are skipped entirely and the rest are joined with "]", so "A", "", "C" gives
            ' "A]C".
            For c As Integer = 0 To _gridView.Columns.Count - 1
                Dim str = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, _gridView.Columns(c))
                If str <> "" Then
                    If currStr <> "" Then currStr = currStr & "]"
                    currStr = currStr & str
                End If
            Next
            If currStr <> "" Then Clipboard.SetText(currStr)
        Catch ex As Exception
            Dim errormessage As String = ex.Message
        End Try
    End Sub
    Private Sub CopyCell()
        Dim cellText As String = GridView1.GetFocusedDisplayText
        If cellText <> "" Then Clipboard.SetText(cellText)
    End Sub
    Private Sub CopyCellToClipboard()

    End Sub
    Private Sub CopyRowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

        Try
            ' The clipboard work runs on its own STA thread because the WinForms Clipboard needs a
            ' single-threaded apartment. Marking it background keeps it from holding the process
            ' open.
            Dim thdClipboard As New Threading.Thread(AddressOf CopyRowToClipboard)
            thdClipboard.IsBackground = True
            thdClipboard.SetApartmentState(Threading.ApartmentState.STA)
            thdClipboard.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CopyGridToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim thdClipboard As New Threading.Thread(AddressOf CopyGridToClipboard)
            thdClipboard.IsBackground = True
            thdClipboard.SetApartmentState(Threading.ApartmentState.STA)
            thdClipboard.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CopyGridToClipboard()
        Try
            ' Only the control's current client size is drawn, so rows scrolled out of view are
            ' not in the copied image.
            Dim image As New Bitmap(GridControl1.Width, GridControl1.Height)
            GridControl1.DrawToBitmap(image, New Rectangle(0, 0, GridControl1.Width, GridControl1.Height))
            Clipboard.SetImage(image)
        Catch ex As Exception
            Dim errormessage As String = ex.Message
        End Try
    End Sub
    Private Sub btnExportCsv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportCsv.ItemClick
        ExportCsv()
    End Sub
    Private Sub btnExporttoExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExporttoExcel.ItemClick
        ExportXlsx()
    End Sub
    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Print("")
    End Sub
    Private Sub btnCopyRow2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyRow2.ItemClick
        CopyRowToClipboard()
    End Sub
    Private Sub btnPrint2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint2.ItemClick
        Print("")
    End Sub
    Private Sub TechTcard_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TechTcard.ItemClick
        RaiseEvent TCardClicked(sender, e)
    End Sub
    Private Sub TcardView_ItemCustomize(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs) Handles TcardView.ItemCustomize
        Dim _view As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)
        Try
            ' StatusCode of 2 or less greys the whole card first. The Colour-empty branch below
            ' may overwrite that grey.
            Dim collectionStatus = _view.GetRowCellValue(e.RowHandle, "StatusCode")
            If collectionStatus <= 2 Then
                e.Item.AppearanceItem.Normal.BackColor = Color.LightGray
            End If

            ' The Date text is parsed as the due time in both date-based colour paths below.
            Dim colEta = _view.GetRowCellValue(e.RowHandle, "Date").ToString
            If _view.GetRowCellValue(e.RowHandle, "Job No").ToString = "11670" Then
                _view.GetRowCellValue(e.RowHandle, "Job No").ToString()
            End If
            ' With no Colour value, the whole card background is set. With a Colour, the card
            ' takes that HTML colour and element 11 gets the time or due-date colour instead.
            If _view.GetRowCellValue(e.RowHandle, "Colour") = "" Then
                If TimeAwareColouring Then
                    ''parse collection date and time
                    Dim dateOut = _view.GetRowCellValue(e.RowHandle, "Date Out").ToString
                    Dim timeOut = _view.GetRowCellValue(e.RowHandle, "Time Out").ToString
                    ' Time-aware mode colours by the collection time built from "Date Out" and
                    ' "Time Out". If either is blank or non-numeric, the card falls back to
                    ' PaleGreen.
                    Dim collectionTime = ParseCollectionTime(dateOut, timeOut)
                    ''allocated time in minutes
                    If collectionTime > Nothing Then
                        Dim totalTime = _view.GetRowCellValue(e.RowHandle, "Total Time").ToString
                        Dim totalTimeMinutes = ParseTotalTimeToMinutes(totalTime)
                        e.Item.AppearanceItem.Normal.BackColor = GetTimeAwareColour(collectionTime, totalTimeMinutes)
                    Else
                        e.Item.AppearanceItem.Normal.BackColor = Color.PaleGreen
                    End If
                Else
                    Dim colEtaout As DateTime
                    If DateTime.TryParse(colEta, colEtaout) Then
                        ' A negative second count means the due date has passed, giving Salmon. A
                        ' future date leaves the colour already set.
                        Dim mins = DateDiff(DateInterval.Second, Now, colEtaout)
                        If mins < 0 Then
                            e.Item.AppearanceItem.Normal.BackColor = Color.Salmon
                        End If
                    Else
                        e.Item.AppearanceItem.Normal.BackColor = Color.PaleGreen
                    End If
                End If

            Else
                Dim Backcolour As Color = ColorTranslator.FromHtml(_view.GetRowCellValue(e.RowHandle, "Colour"))
                e.Item.AppearanceItem.Normal.BackColor = Backcolour

                ''Override the status colour when job has arrived
                If TimeAwareColouring AndAlso collectionStatus > 2 Then
                    Dim dateOut = _view.GetRowCellValue(e.RowHandle, "Date Out").ToString
                    Dim timeOut = _view.GetRowCellValue(e.RowHandle, "Time Out").ToString
                    Dim collectionTime = ParseCollectionTime(dateOut, timeOut)
                    If collectionTime > Nothing Then
                        Dim totalTime = _view.GetRowCellValue(e.RowHandle, "Total Time").ToString
                        Dim totalTimeMinutes = ParseTotalTimeToMinutes(totalTime)
                        e.Item.Elements(11).Appearance.Normal.BackColor = GetTimeAwareColour(collectionTime, totalTimeMinutes)
                    Else
                        e.Item.Elements(11).Appearance.Normal.BackColor = Color.PaleGreen
                    End If
                Else
                    Dim colEtaout As DateTime
                    If DateTime.TryParse(colEta, colEtaout) Then
                        Dim mins = DateDiff(DateInterval.Second, Now, colEtaout)
                        If mins < 0 Then
                            e.Item.Elements(11).Appearance.Normal.BackColor = Color.Salmon
                        End If

                    Else
                        e.Item.Elements(11).Appearance.Normal.BackColor = Color.PaleGreen
                    End If
                End If
            End If
            ' Icon elements 4, 5 and 3 keep their images only when Warranty, Waiting? or Loan is
            ' "1".
            If _view.GetRowCellValue(e.RowHandle, "Warranty") <> "1" Then

                e.Item.Elements(4).Image = Nothing

            End If

            If _view.GetRowCellValue(e.RowHandle, "Waiting?") <> "1" Then

                e.Item.Elements(5).Image = Nothing

            End If
            If _view.GetRowCellValue(e.RowHandle, "Loan") <> "1" Then

                e.Item.Elements(3).Image = Nothing

            End If

            Dim BumperStatus = CStr(_view.GetRowCellValue(e.RowHandle, "BumperStatus"))
            ' A blank status is treated as "0", so the Pending icon stays.
            If BumperStatus = "" Then
                BumperStatus = 0
            End If

            ' CheckBumperStatus compares the string against numbers, so a non-numeric value
            ' throws. The outer Catch then ends customization, and the VhcStatus step is skipped.
            CheckBumperStatus(BumperStatus, e)

            ''===VhcStatus
            Select Case _view.GetRowCellValue(e.RowHandle, "VhcStatus")
                Case "1"
                    e.Item.Elements(7).Appearance.Normal.BackColor = Color.Orange
                Case "2"
                    e.Item.Elements(7).Appearance.Normal.BackColor = Color.Red
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Shared Function GetTimeAwareColour(collectionTime As DateTime, totalTimeMinutes As Integer) As Color
        ' A zero or unparsable allocated time always gives Red.
        If totalTimeMinutes <= 0 Then Return Color.Red

        ' Whole minutes until collection, compared with the allocated minutes. With 90 allocated:
        ' 200 minutes left gives LightGreen (≥150), 120 gives Orange, and 60 gives Red.
        Dim seconds = DateDiff(DateInterval.Minute, Now, collectionTime)
        ''minutes until collection
        If seconds >= totalTimeMinutes + 60 Then
            Return Color.LightGreen
        ElseIf seconds >= totalTimeMinutes Then
            Return Color.Orange
        Else
            Return Color.Red
        End If
    End Function

    Private Shared Function ParseTotalTimeToMinutes(totalTimeStr As String) As Integer
        Dim totalTime As Double
        If Double.TryParse(totalTimeStr, totalTime) Then

            ' The total time is in hundredths of an hour. "150" gives 1.5 × 60 = 90 minutes. The
            ' Double result is rounded to the nearest integer on assignment.
            Dim totalTimeMinutes As Integer = ((totalTime / 100) * 60)
            Return totalTimeMinutes
        End If
        Return 0
    End Function

    Private Shared Function ParseCollectionTime(dateStr As String, timeStr As String) As Date
        If String.IsNullOrWhiteSpace(dateStr) OrElse String.IsNullOrWhiteSpace(timeStr) Then
            Return Nothing
        Else
            Try
                ' Parse DateOut as days since the epoch date
                Dim dateValue As Integer
                Dim timeValue As Integer ' Parse TimeOut as seconds past midnight
                ' The date part is a day count and the time part a second count, both added to a
                ' fixed base date. "10" and "3600" give the base date plus ten days and one hour.
                ' Any non-integer text returns Nothing.
                If Integer.TryParse(dateStr, dateValue) = False OrElse Integer.TryParse(timeStr, timeValue) = False Then
                    Return Nothing
                End If
                Dim combinedDateTime As New DateTime(1967, 12, 31)
                combinedDateTime = combinedDateTime.AddDays(dateValue).AddSeconds(timeValue)
                Return combinedDateTime

            Catch
                ' An overflow from AddDays or AddSeconds also returns Nothing rather than
                ' throwing.
                Return Nothing
            End Try
        End If
    End Function

    Private Sub CheckBumperStatus(status As String, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs)
        '0 - Pending
        '1 - Started
        '2 - Completed
        Select Case status
            Case 0
                e.Item.Elements(9).Image = Nothing
                e.Item.Elements(10).Image = Nothing
            Case 1
                e.Item.Elements(8).Image = Nothing
                e.Item.Elements(10).Image = Nothing
            Case 2
                e.Item.Elements(8).Image = Nothing
                e.Item.Elements(9).Image = Nothing
            Case Else
                e.Item.Elements(8).Image = Nothing
                e.Item.Elements(9).Image = Nothing
                e.Item.Elements(10).Image = Nothing
        End Select
    End Sub

    Private Sub TechTcard_ItemCustomize(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs) Handles TechTcard.ItemCustomize
        Dim _view As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)
        Dim jobNo As String = String.Empty
        Dim timeIn As String = String.Empty
        Dim technicianIn As Boolean = False
        Dim pageEntry As String = String.Empty
        Dim pageEntry2 As String = String.Empty
        ' The technicianIn path greys the card and empties element 1.
        If _view.GetRowCellValue(e.RowHandle, False) Or _view.GetRowCellValue(e.RowHandle, "Time in") = "NOT IN" Then
            technicianIn = True
        Else
            technicianIn = False
            ' A numeric current job shows job number, start time and taken/allocated time.
            ' Non-numeric text is shown as-is in element 1 on a LightSalmon card.
            If IsNumeric(_view.GetRowCellValue(e.RowHandle, "Current job")) Then
                jobNo = _view.GetRowCellValue(e.RowHandle, "Current job")
                timeIn = _view.GetRowCellValue(e.RowHandle, "Time on")
                pageEntry = "Time : " & _view.GetRowCellValue(e.RowHandle, "Time Taken") & "/" & _view.GetRowCellValue(e.RowHandle, "Time Allocated")
            Else
                pageEntry2 = _view.GetRowCellValue(e.RowHandle, "Current job")
            End If
        End If
        Dim sub_stat As String = _view.GetRowCellValue(e.RowHandle, "Sub Status")
        Dim techIn As String = _view.GetRowCellValue(e.RowHandle, "IsTechIn")
        If jobNo <> "" Then
            e.Item.Elements(1).Text = "Job :" & jobNo & ", Started : " & timeIn
            e.Item.Elements(2).Text = pageEntry
            ' Sub Status picks the colour: 2 gives MistyRose, 1 gives Yellow, and anything else
            ' gives LightGreen. Exit Sub keeps the job text in element 1 from being overwritten
            ' below.
            Select Case sub_stat
                Case 2
                    e.Item.AppearanceItem.Normal.BackColor = Color.MistyRose
                Case 1
                    ''Amber
                    e.Item.AppearanceItem.Normal.BackColor = Color.Yellow
                Case Else
                    e.Item.AppearanceItem.Normal.BackColor = Color.LightGreen
            End Select
            Exit Sub
        ElseIf technicianIn = True Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightGray
            e.Item.Elements(1).Text = ""
        Else
            e.Item.AppearanceItem.Normal.BackColor = Color.LightSalmon
        End If
        ' On the non-job paths pageEntry2 is the card's only line. It is empty for the
        ' technicianIn path.
        e.Item.Elements(1).Text = pageEntry2
    End Sub

    Public Sub UpdateTotalSummary()
        GridView1.UpdateTotalSummary()
    End Sub

    Private Sub GridView1_ColumnFilterChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnFilterChanged
        Try
            ' The latest filter is saved on each change so ApplySavedFilter can put it back after
            ' the grid is rebuilt.
            _activeFilterString = GridView1.ActiveFilterString
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ApplySavedFilter()
        Try
            ' With no saved filter the current one is left untouched.
            If _activeFilterString.IsNullOrEmpty Then Exit Sub
            GridView1.ActiveFilterString = _activeFilterString
        Catch ex As Exception

        End Try
    End Sub
    Public Function GetColCount()
        Return GridView1.Columns.Count
    End Function
    Private Sub GridControl1_Resize(sender As Object, e As EventArgs) Handles GridControl1.Resize
        Return
    End Sub

    Private Sub DmsReport_FontChangedScale(sender As Object, e As EventArgs) Handles Me.FontChanged
        Dim Swidth As Integer = Screen.PrimaryScreen.Bounds.Width
        ' Only screens wider than 1920 pixels rescale. For example, a 2560-wide screen with an
        ' 8.25 pt font gives 8.25 × 2560 / 1366 ≈ 15.46 pt. Style is always reset to Regular, and
        ' only rows, selected rows and headers change.
        If Swidth > 1920 Then
            Dim i As Single = CDbl(Font.Size) * (Swidth / 1366)
            Dim newFont As New Font(Font.FontFamily, i, FontStyle.Regular)
            GridView1.Appearance.Row.Font = newFont
            GridView1.Appearance.SelectedRow.Font = newFont
            GridView1.Appearance.HeaderPanel.Font = newFont
        End If
    End Sub

    Private Sub SetColumnTypes(nameRow As String(), typeRow As String())
        ' The list is rebuilt on every call, so earlier settings are discarded.
        _colTypeList = New List(Of ReportColumn)

        For i = 0 To nameRow.Length - 1
            Dim name As String = nameRow(i)
            ' Columns beyond the end of the type row get an empty code and so keep every default
            ' setting.
            Dim colT As String = If(i < typeRow.Length, typeRow(i), String.Empty)

            Dim dxCol As New ReportColumn With {.Name = name}

            ApplySortSettings(dxCol, colT)          ' S, s
            ApplyTotalSettings(dxCol, colT)         ' T<n>, t<n>
            ApplyDisplayType(dxCol, colT)           ' D<n>[,R]

            dxCol.Hidden = ContainsFlag(colT, "H")
            dxCol.MultiLine = ContainsFlag(colT, "M")
            dxCol.AllowEdit = colT.IndexOf("E") >= 1
            If ContainsFlag(colT, "LU") Then
                dxCol.DisplayTy = ReportColumn.DisplayType.Lookup
            End If

            _colTypeList.Add(dxCol)
        Next
    End Sub

    Public Function GetDataSet(rows As String()()) As DataSet
        Dim ds As New DataSet()
        Dim dt = New DataTable() With {.TableName = "Data"}

        ' With fewer than two rows there are no column definitions, and an empty table named
        ' "Data" is returned.
        If rows.Length < 2 Then
            ''No data or no headers
            ds.Tables.Add(dt)
            Return ds
        End If

        Dim nameRow As String() = rows(0)
        Dim typeRow As String() = rows(1)

        Dim colCt As Integer = nameRow.Length
        Dim colTypes(colCt - 1) As Type

        For i = 0 To colCt - 1
            Dim colName As String = nameRow(i)
            ' An empty or unrecognised code from ResolveColumnType falls back to String for that
            ' column.
            Dim t As Type = ResolveColumnType(If(i < typeRow.Length, typeRow(i), String.Empty))

            Dim dataCol As New DataColumn(colName) With
            {
            .Caption = colName,
            .DataType = If(t, GetType(String))
            }
            colTypes(i) = dataCol.DataType
            ' A duplicate name in the header row makes Columns.Add throw, and that is not caught
            ' here.
            dt.Columns.Add(dataCol)
        Next

        ' One buffer is reused for every row, because Rows.Add builds a new DataRow from the
        ' array's values.
        Dim rowBuf(colCt - 1) As Object

        ' BeginLoadData suspends notifications, index upkeep and constraints until EndLoadData,
        ' which speeds up bulk loading.
        dt.BeginLoadData()

        For r = 2 To rows.Length - 1
            Dim inRow As String() = rows(r)

            Try
                For c = 0 To colCt - 1
                    ' Short data rows are padded with empty strings, and extra cells beyond the
                    ' header width are ignored.
                    Dim inCell As String = If(c < inRow.Length, inRow(c), String.Empty)
                    rowBuf(c) = ConvertCellValue(inCell, colTypes(c))
                Next

                ' A conversion or add failure drops only that row; later rows still load.
                dt.Rows.Add(rowBuf)
            Catch ex As Exception
                ' skip row on error
                Continue For
            End Try
        Next
        dt.EndLoadData()

        ds.Tables.Add(dt)
        Return ds
    End Function

    Private Shared Function ContainsFlag(colT As String, flag As String) As Boolean
        ' Digits are stripped before an ordinal, case-sensitive search, so "T2S" becomes "TS" and
        ' contains "S", while "s" is a different flag.
        Return Regex.Replace(colT, "\d+", "").IndexOf(flag, StringComparison.Ordinal) >= 0
    End Function

    ' --- helpers ---
    Private Shared Sub ApplySortSettings(dxCol As ReportColumn, colT As String)
        ' Upper-case S is checked first, so a code holding both S and s sorts ascending.
        If ContainsFlag(colT, "S") Then
            dxCol.Sorted = True : dxCol.Sort = ReportColumn.SortType.Ascending
        ElseIf ContainsFlag(colT, "s") Then
            dxCol.Sorted = True : dxCol.Sort = ReportColumn.SortType.Descending
        End If
    End Sub
End Class
