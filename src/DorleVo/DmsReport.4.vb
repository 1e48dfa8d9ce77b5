' Hosts a DevExpress grid in a user control that shows report data, exports it to XML or CSV,
' previews it for printing, and passes grid events on to the host. The constructor sets the view's
' behaviour and styling. CustomDrawCell then paints pill-shaped labels in columns that
' _colTypeList marks as Pill, matching them by caption. Focus, double-click and style handlers
' turn grid row handles into data source row indexes before raising their events, and the key and
' mouse handlers record the modifier keys and the last clicked column. RemoteCall fills a
' temporary record through the server program WIN.REPORT.POPULATE and reads the report name and
' page count from it.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting

Partial Public Class DmsReport
    Inherits XtraUserControl
    Private _threadsLaunched As List(Of Thread) = New List(Of Thread)
    Dim _sortedRowZero As Integer = -1
    Dim _currRowHandle As Integer = -1
    ''' <summary>
    ''' Data source row index of the last double-clicked row. It is set by GridView1_DoubleClick.
    ''' </summary>
    Private _rowSelected As Integer = 0
    ''' <summary>
    ''' Visible index of the last cell clicked, set in GridView1_MouseUp. It follows the on-screen
    ''' column order, not the absolute column index.
    ''' </summary>
    Private _colSelected As Integer = 0
    ''' <summary>
    ''' RemoteCall joins this with PopulateProgName to build the server call parameters, so it must
    ''' be assigned before RemoteCall runs. If it is not, the access throws and the error is only
    ''' logged.
    ''' </summary>
    Private PopulateParams As PrideRel.DynamicArray
    Private PopulateProgName As String = String.Empty
    ''' <summary>
    ''' Filled by RemoteCall from field 1 of the temporary record that the server call returns.
    ''' </summary>
    Private _ReportName As String = String.Empty
    Private _SortColumn As String = String.Empty
    ''' <summary>
    ''' Filled by RemoteCall from field 2 of the same temporary record.
    ''' </summary>
    Private _PageCount As Integer = 0
    ''' <summary>
    ''' When True, a right click outside a data cell no longer opens RadialMenu1.
    ''' </summary>
    Private _DisableDefaultRightClick As Boolean = False
    ''' <summary>
    ''' Both modifier flags are overwritten on every key down and key up in the grid, so they
    ''' reflect the state at the last key event.
    ''' </summary>
    Private CtrlPressed As Boolean
    Private ShiftPressed As Boolean

    Private _showFilter As Boolean = False
    Private _showGroup As Boolean = False
    Private _allowSort As Boolean = False
    Private _allowColMove As Boolean = False
    Private _scrollTrack As Boolean = False
    Private _editable As Boolean = False
    Private _alternatingRows As Boolean = False
    Private _multiSelectRows As Boolean = False
    ''' <summary>
    ''' Per-column display settings used by CustomDrawCell. While this is Nothing, no custom drawing
    ''' happens.
    ''' </summary>
    Private _colTypeList As IList(Of ReportColumn)
    Private _activeFilterString As String = ""
    ''' <summary>
    ''' Set in the constructor from Name as it is at that moment. RemoteCall builds its record name
    ''' from Name again at call time.
    ''' </summary>
    Private TmpRecordName As Object = ""
    Private _numericSortColumns As New HashSet(Of Integer)

    Private _BuildingTable As Boolean = False

    ''' <summary>
    ''' Overwrites FileName with the XML of the grid's data source. Any failure, including one from
    ''' File.CreateText, is shown to the user rather than thrown.
    ''' </summary>
    Public Sub ExportXml(ByVal FileName As String)
        Try
            Using xmlFile As StreamWriter = File.CreateText(FileName)
                ' GetXml is resolved at run time on the data source, so the source must expose it, as
                ' a DataSet does. Any other source throws, and the catch below reports it.
                xmlFile.Write(GridView1.DataSource.GetXml())
            End Using
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Public Sub ExportCsv(ByVal FileName As String, Optional ByVal NoView As Boolean = False)
        Try

            ' The ExportInProgress flag stays set while the two CSV writes run.
            ExportInProgress = True
            ' Loads the current user's staff record into the "Staff" record. If the locate call on
            ' it returns a positive result, the export ends with the access message and no file is
            ' written.
            dms.createrecord("Staff", "STAFF", Extensions.[Global].DmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
            Dim r = dms.locate("Staff", "3535", 54, 0)
            If r > 0 Then
                clsDmsData.DmsMsgbox("You currently do not have sufficient access rights or privileges to export this report, please consult your systems administrator for further assistance.", MsgBoxStyle.Exclamation, "Login")
                Exit Sub
            End If
            Dim options = New DevExpress.XtraPrinting.CsvExportOptions
            ' Values that contain the separator are quoted, so each one stays a single CSV field.
            options.QuoteStringsWithSeparators = True
            GridView1.ExportToCsv(FileName, options)
            GridView1.ExportToCsv(FileName, options)
            ExportInProgress = False

            ' By default the finished file is opened with the program associated with its
            ' extension. If that fails, only a message is shown and the exported file stays in
            ' place.
            If NoView = False Then
                Try

                    System.Diagnostics.Process.Start(FileName)

                Catch
                    clsDmsData.DmsMsgbox("Error: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try

            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new link and printing system on every call and prints the component landscape on
    ''' A4. The margins are in hundredths of an inch, so 19 is about 0.19 in left and right, and 47
    ''' is about 0.47 in top and bottom. ShowRibbonPreview opens the preview window themed with the
    ''' given look and feel.
    ''' </summary>
    Private Sub PreviewPrintableComponent(ByVal component As IPrintable, ByVal lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel)


        Dim link = New DevExpress.XtraPrinting.PrintableComponentLink()
        link.PrintingSystemBase = New DevExpress.XtraPrinting.PrintingSystem()
        link.Component = component
        link.Landscape = True
        link.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        link.VerticalContentSplitting = VerticalContentSplitting.Smart
        link.Margins = (New System.Drawing.Printing.Margins(19, 19, 47, 47))
        link.ShowRibbonPreview(lookAndFeel)
    End Sub

    Public Sub Print(Optional ByVal name As String = "")
        Try

            ' Columns print at their grid widths instead of being shrunk to fit the page. With the
            ' landscape and smart splitting settings, wide reports continue onto extra pages.
            GridView1.OptionsPrint.AutoWidth = False
            ' IsPrintingAvailable is False when the DevExpress printing library cannot be loaded.
            ' In that case the user gets a message instead of a preview.
            If Not (Me.GridControl1.IsPrintingAvailable) Then

                MessageBox.Show("The 'DevExpress.XtraPrinting' Library is not found", "Error")
                Exit Sub
            End If

            ' Opens the Preview window.
            PreviewPrintableComponent(Me.GridControl1, Me.GridControl1.LookAndFeel)
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Wraps the column at position ColumnNo in the view's Columns collection, together with the
    ''' view and row, in a Column object. If the index is out of range or construction throws, it
    ''' returns Nothing.
    ''' </summary>
    Public Function Columns(ColumnNo As Integer, rowNo As Integer) As Column

        Try
            Dim Col = GridView1.Columns.Item(ColumnNo)
            Return New Column(Col, GridView1, rowNo)

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same as the index overload, but the column is found by name. rowNo defaults to -1, which is
    ''' passed straight to Column.
    ''' </summary>
    Public Function Columns(ColumnName As String, Optional rowNo As Integer = -1) As Column
        Try
            Dim Col = GridView1.Columns.Item(ColumnName)
            Return New Column(Col, GridView1, rowNo)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the raw GridColumn instead of the Column wrapper. It returns Nothing if the lookup
    ''' throws.
    ''' </summary>
    Public Function Columns2(ColumnName As String) As DevExpress.XtraGrid.Columns.GridColumn
        Try
            Dim v = GridView1.Columns.Item(ColumnName)
            Return GridView1.Columns.Item(ColumnName)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Gives every appearance object of the view a new Arial font of the given size. BestFitColumns
    ''' then recalculates column widths for the new text size.
    ''' </summary>
    Public Sub changefontsize(ByVal size As Single)
        For Each c As DevExpress.Utils.AppearanceObject In GridView1.Appearance
            c.Font = New System.Drawing.Font("Arial", size)
        Next
        GridView1.BestFitColumns()
    End Sub
    ''' <summary>
    ''' RowNo is a list source index, not a row handle, so sorting or filtering the view does not
    ''' change which record is read. ColNo is a position in the view's Columns collection.
    ''' </summary>
    Function GetRowCellValue(RowNo As Integer, ColNo As Integer) As Object
        Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns.Item(ColNo)
        Return GridView1.GetListSourceRowCellValue(RowNo, col)
    End Function

    Public Sub New()
        InitializeComponent()
        dms = New clsDmsData
        ' Double-clicks on the whole control also go to GridControl1_MouseDoubleClick, not only
        ' double-clicks on rows.
        AddHandler GridControl1.MouseDoubleClick, AddressOf GridControl1_MouseDoubleClick
        ' Turns off the DevExpress check that throws when the bound data is changed from a thread
        ' other than the UI thread.
        DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True
        Try
            ' The filter panel is hidden unless the FilterBar property is True when the control is
            ' built.
            If Not FilterBar Then
                DirectCast(GridControl1.MainView, GridView).OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            End If
            ' The public properties set the starting behaviour: columns can be moved and sorted,
            ' while editing, alternating rows and multi-select are off.
            AllowColumnMove = True
            AllowSort = True
            AllowUpdate = False
            AlternatingRows = False
            MultiSelect = False
            ' Columns keep their own widths instead of being squeezed to the control width, and
            ' the horizontal scroll bar appears when they overflow.
            GridView1.OptionsView.ColumnAutoWidth = False
            GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto


            GridView1.OptionsView.ShowFooter = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowAutoFilterRow = True

            GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
            GridView1.OptionsMenu.ShowConditionalFormattingItem = True
            ' Best-fit sizing looks at no more than 200 rows, which keeps it fast on large
            ' reports.
            GridView1.OptionsView.BestFitMaxRowCount = 200

            TmpRecordName = $"Temp_{Name}"

            GridView1.Appearance.HeaderPanel.ForeColor = Color.MidnightBlue
            ' The grid starts hidden. An error in this inner block is swallowed so the styling
            ' below still runs.
            Try
                Me.GridControl1.MainView = Me.GridView1
                DirectCast(Me.GridControl1.MainView, GridView).OptionsView.ShowGroupPanel = False
                Me.GridControl1.Visible = False
            Catch ex As Exception

            End Try

            GridView1.OptionsView.ShowGroupPanel = False

            GridView1.OptionsView.ShowIndicator = False


            GridView1.OptionsView.ColumnAutoWidth = False
            GridView1.OptionsBehavior.Editable = False
            GridView1.OptionsView.ShowHorizontalLines = False
            GridView1.OptionsView.ShowVerticalLines = False

            ' Modern alternating row colors
            GridView1.OptionsView.EnableAppearanceEvenRow = True
            GridView1.OptionsView.EnableAppearanceOddRow = True

            ' Header styling
            With GridView1.Appearance.HeaderPanel
                .BackColor = Color.FromArgb(245, 247, 250)  ' Light gray background
                .BackColor2 = .BackColor
                .ForeColor = Color.FromArgb(51, 51, 51)     ' Dark gray text
                .Font = New Font("Segoe UI", 9, FontStyle.Bold)
                .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                .Options.UseBackColor = True
                .Options.UseForeColor = True
                .Options.UseFont = True
                .Options.UseTextOptions = True
            End With

            ' Row styling
            With GridView1.Appearance.Row
                .BackColor = Color.White
                .BackColor2 = Color.White
                .ForeColor = Color.FromArgb(34, 34, 34)     ' Almost black
                .Font = New Font("Segoe UI", 9, FontStyle.Regular)
                .Options.UseBackColor = True
                .Options.UseForeColor = True
                .Options.UseFont = True
            End With

            ' Alternating rows - EVEN rows get slight gray
            With GridView1.Appearance.EvenRow
                .BackColor = Color.FromArgb(252, 252, 252)  ' Very light gray
                .BackColor2 = .BackColor
                .Options.UseBackColor = True
            End With

            ' ODD rows stay white
            With GridView1.Appearance.OddRow
                .BackColor = Color.White
                .BackColor2 = Color.White
                .Options.UseBackColor = True
            End With

            ' Focused row (light blue like Superhuman)
            With GridView1.Appearance.FocusedRow
                .BackColor = Color.FromArgb(230, 240, 255)  ' Soft blue highlight
                .BackColor2 = .BackColor
                .ForeColor = Color.FromArgb(34, 34, 34)
                .Options.UseBackColor = True
                .Options.UseForeColor = True
            End With

            ' Selected row
            With GridView1.Appearance.SelectedRow
                .BackColor = Color.FromArgb(220, 235, 252)
                .BackColor2 = .BackColor
                .ForeColor = Color.FromArgb(34, 34, 34)
                .Options.UseBackColor = True
                .Options.UseForeColor = True
            End With

            ' Minimal cell selection
            With GridView1.Appearance.FocusedCell
                .BorderColor = Color.FromArgb(180, 210, 255)
                .Options.UseBorderColor = True
            End With

            ' Remove heavy focus rectangle from cells
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = False

            ' Comfortable row height (like Superhuman)
            GridView1.RowHeight = 25

            ' Subtle hover effect (modern UIs have hover states)
            GridView1.OptionsSelection.EnableAppearanceHotTrackedRow = True
            With GridView1.Appearance.HotTrackedRow
                .BackColor = Color.FromArgb(245, 249, 255)  ' Very light blue
                .BackColor2 = .BackColor
                .Options.UseBackColor = True
            End With

            ' Remove harsh grid lines - very subtle separators only
            GridView1.Appearance.HorzLine.BackColor = Color.FromArgb(230, 230, 230)
            GridView1.Appearance.HorzLine.Options.UseBackColor = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Asks the server to populate the report, then copies the report name and page count out of
    ''' the reply record.
    ''' </summary>
    Private Sub RemoteCall()
        Dim Parameters As New PrideRel.DynamicArray

        Try
            If IsNothing(dms) Then dms = New clsDmsData

            dms.CreateRecordOnly("temp_" & Name)
            ' The parameter string is the program name, the þ separator, and then the existing
            ' parameter string.
            Parameters.StringVal = PopulateProgName & "þ" & PopulateParams.StringVal
            ' The value returned by WIN.REPORT.POPULATE becomes the content of the temporary
            ' record. The following get_data calls read fields 1 and 2 from it.
            dms.set_record("Temp_" & Name, dms.CallProg("WIN.REPORT.POPULATE", Parameters))
            _ReportName = dms.get_data("Temp_" & Name, 1, 0, 0)
            _PageCount = dms.get_datanumeric("Temp_" & Name, 2, 0, 0)
            dms.Delete("Temp_" & Name, 1, 0, 0)
            dms.Delete("Temp_" & Name, 1, 0, 0)
        Catch ex As Exception
            ' Errors are only logged. _ReportName and _PageCount then keep their earlier values.
            clsDmsData.LogError("DmsReport_RemoteCall - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Host handlers run inside this Try, so any exception they throw is swallowed here. The same
    ''' applies to the other forwarding handlers below.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            RaiseEvent CellValueChanged(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Draws the cell text as a rounded pill for Pill columns. Every other column falls through to
    ''' the grid's normal painting.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

        Try
            If _colTypeList Is Nothing Then Return

            Dim column = _colTypeList.FirstOrDefault(Function(c) c.ColumnCaption = e.Column.Caption)    ' Column Name doesn't fully work because it may contain duplicate names
            If column Is Nothing OrElse column.DisplayTy <> ReportColumn.DisplayType.Pill Then Return

            ' A value that is not a String counts as empty. Such a cell is marked handled with
            ' nothing drawn, so it appears blank.
            Dim value As String = If(TryCast(e.CellValue, String), String.Empty)
            If String.IsNullOrWhiteSpace(value) Then
                e.Handled = True    ' If the cell is empty, don't draw a pill
                Return
            End If

            e.DefaultDraw()         ' Required call for proper selection, focus rectangles etc.
            e.Handled = True        ' Prevent default painting of the cell

            ' Get back color of the cell.
            ' This needs to be obtained from the Appearance object because the grid leaves it to the Appearance object to blend colors, e.g., alternate row colors, selection and focus cell colors.
            Using backBrush As New SolidBrush(e.Appearance.GetBackColor())
                ' Painting the blended background over the default drawing hides the plain text
                ' but keeps the row, selection and focus colour.
                e.Graphics.FillRectangle(backBrush, e.Bounds)
            End Using

            ' The pill colour depends on the cell text, and the text colour is derived from the
            ' pill colour.
            Dim pillColor As Color = GetPillColour(value)
            Dim textColor As Color = GetPillTextColour(pillColor)

            ' Get pill dimensions
            Dim r As Rectangle = e.Bounds
            Dim stringFormat = New StringFormat() With {
            .Alignment = StringAlignment.Center,
            .LineAlignment = StringAlignment.Center,
                    .FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.NoClip,  ' Prevent text wrapping and clipping
            .Trimming = StringTrimming.EllipsisCharacter  ' Add "..." if text is too long
        }

            Using stringFormat
                ' Measure text with some padding
                Dim textSize As SizeF = e.Graphics.MeasureString(value, e.Appearance.Font)

                ' Calculate pill dimensions with padding
                Dim paddingHorizontal = 10  ' Increased for larger pills
                Dim paddingVertical = 3     ' Increased slightly
                ' Example: text measuring 40 by 15 in a cell 100 by 25 gives a pill of 60 by 21.
                ' That fits within 94 by 21, so it is placed 20 pixels in and 2 pixels down from
                ' the cell's corner.
                Dim pillWidth As Integer = CInt(textSize.Width) + paddingHorizontal * 2
                Dim pillHeight As Integer = CInt(textSize.Height) + paddingVertical * 2

                ' Ensure pill doesn't exceed cell bounds
                pillWidth = Math.Max(10, Math.Min(pillWidth, r.Width - 6))
                pillHeight = Math.Max(6, Math.Min(pillHeight, r.Height - 4))
                ' Center the pill
                Dim x As Integer = r.X + (r.Width - pillWidth) \ 2
                Dim y As Integer = r.Y + (r.Height - pillHeight) \ 2
                Dim pillRect = New Rectangle(x, y, pillWidth, pillHeight)

                ' Draw pill
                Dim cornerRadius As Integer = Math.Min(pillHeight \ 2, pillWidth \ 2)
                ' Draw rounded rectangle
                e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                Using brush As New SolidBrush(pillColor)
                    DrawRoundedRectangle(e.Graphics, brush, pillRect, cornerRadius)
                End Using

                ' Draw text centered in pill
                Using textBrush As New SolidBrush(textColor)
                    e.Graphics.DrawString(value, e.Appearance.Font, textBrush,
                                RectangleF.FromLTRB(
                                    pillRect.Left, pillRect.Top, pillRect.Right, pillRect.Bottom), stringFormat)
                End Using
            End Using
        Catch
            ' Ignore
        End Try

    End Sub

    ''' <summary>
    ''' rowHandle is a view row handle, not a data source index. A failed set is silently ignored.
    ''' </summary>
    Public Sub SetRowCellValue(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, _value As Object)
        Try
            GridView1.SetRowCellValue(rowHandle, column, _value)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub gridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
        Try
            RaiseEvent CustomRowCellEdit(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub gridView1_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Try
            RaiseEvent CustomUnboundColumnData(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Takes a row handle and returns its visible position. It returns -1 if the call throws.
    ''' </summary>
    Public Function GetVisibleRowIndex(ByVal DataIndex As Integer) As Integer
        Dim Result As Integer = -1
        Try
            Result = GridView1.GetVisibleIndex(DataIndex)
        Catch ex As Exception

        End Try
        Return Result
    End Function

    <Obsolete("This method is now obsolete, use RowSelected2")>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            Dim Res As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            _rowSelected = Res
            RaiseEvent RowSelected(Res)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridView1_DragObjectStart(sender As Object, e As DevExpress.XtraGrid.Views.Base.DragObjectStartEventArgs) Handles GridView1.DragObjectStart
    End Sub
    Private Sub GridView1_EndSorting(sender As Object, e As EventArgs) Handles GridView1.EndSorting
        Try
            ' After each sort, focus moves to row handle 0, the top row in the new order.
            GridView1.FocusedRowHandle = 0


        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged

        Try
            ' Nothing is raised when there was no previous column, as on first focus.
            If IsNothing(e.PrevFocusedColumn) Then Exit Sub
            Dim PrevColNo As Integer = e.PrevFocusedColumn.AbsoluteIndex
            Dim RowNO = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            ' The event carries the previous column's absolute index and the current data source
            ' row.
            RaiseEvent RowColChange(sender, New RowColChangeEventArgs(PrevColNo, RowNO))

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Last data source row reported by FocusedRowChanged. It is -1 until the first change.
    ''' </summary>
    Private prevIn As Integer = -1
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            Dim PrevRowNo As Integer = prevIn
            Dim RowNO = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            prevIn = RowNO
            ' Example: moving from data row 3 to data row 7 raises (3, 7). The first change after
            ' load raises (-1, n).
            RaiseEvent RowColChange(sender, New RowColChangeEventArgs(PrevRowNo, RowNO))

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        Try
            CtrlPressed = e.Control
            ShiftPressed = e.Shift


            ' Passes the grid's key event to the user control's own KeyDown, so subscribers on the
            ' control see keys pressed inside the grid.
            MyBase.OnKeyDown(e)

        Catch ex As Exception
            clsDmsData.LogError("DmsReport_GridView1_KeyDown - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub GridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles GridView1.KeyUp
        Try
            ' On key up, e.Control and e.Shift give the state after release, so releasing Ctrl
            ' clears CtrlPressed.
            CtrlPressed = e.Control
            ShiftPressed = e.Shift


            MyBase.OnKeyUp(e)

        Catch ex As Exception
            clsDmsData.LogError("DmsReport_GridView1_KeyUp - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub GridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles GridView1.MouseUp

        Try
            Dim hitPoint As Point
            Dim convertedHitPoint As Point
            Dim v = TryCast(sender, GridView)
            hitPoint = New Point(e.X, e.Y)

            ' The hit test uses the current cursor position converted to grid coordinates, not the
            ' event's X and Y.
            convertedHitPoint = v.GridControl.PointToClient(Control.MousePosition)
            Dim hitInfo As GridHitInfo = DirectCast(sender, GridView).CalcHitInfo(convertedHitPoint)

            If hitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell Then
                _colSelected = hitInfo.Column.VisibleIndex
            End If

            Try
                ' A right click anywhere except a data cell, such as a header or empty space,
                ' opens the radial menu. It appears 200 pixels left of and 100 pixels above the
                ' cursor.
                If e.Button = MouseButtons.Right And Not hitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell And Not _DisableDefaultRightClick Then
                    Dim menuPosition As New System.Drawing.Point(MousePosition.X - 200, Control.MousePosition.Y - 100)
                    RadialMenu1.ShowPopup(menuPosition)
                    RadialMenu1.Expand()
                End If
            Catch ex2 As Exception
            End Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView1.RowCellStyle

        Try

            Dim v = TryCast(sender, GridView)
            ' The column is looked up again by field name, so with duplicate field names the first
            ' match supplies the display text. The host's FetchCellStyle handler can then change
            ' e.Appearance based on that text.
            Dim ColVal As String = v.GetRowCellDisplayText(e.RowHandle, v.Columns.Item(e.Column.FieldName))
            RaiseEvent FetchCellStyle(sender, e, ColVal)

        Catch ex As Exception

        End Try


    End Sub



    Private Sub DmsReport_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged
        ' The control's new font is applied to the main view, and columns are refitted to the new
        ' text size.
        Me.GridControl1.MainView.Font = Me.Font
        Me.GridView1.BestFitColumns()


    End Sub


End Class
