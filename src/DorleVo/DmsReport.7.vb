' Fills a DevExpress grid with report results from a remote program, and wraps one grid column so
' callers can read or write its cells and change its merge, width and visibility settings.
' PopulateCallAsync is the entry point. When caching is on, it first tries to restore the table
' and grid layout from files under the local application data folder. Otherwise it either hands
' off to PopulateCallPhantomAsync or calls the remote program directly. The phantom path starts a
' report, polls a check program until it finishes, then loads all pages. Both paths keep the
' focused row and top row across the reload, raise PopulateComplete, and write the cache back when
' caching is on.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports system.globalization
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid
Imports PrideRel
Imports DevExpress.XtraGrid.Views.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.Drawing
Imports System.Drawing.Printing
Imports DevExpress.Data
Imports DevExpress.Utils.DPI
Imports System.Windows.Forms

Partial Public Class DmsReport
    Inherits XtraUserControl
    Partial Public Class Column
        ''' <summary>
        ''' Reads the cell in the tracked row of the wrapped column. The getter passes
        ''' _currRowHandle straight to GetListSourceRowCellValue, while the setter first converts it
        ''' with GetRowHandle. A negative value gives an empty string. Any exception, including a
        ''' failed cast to String, gives Nothing. Setter exceptions are swallowed, so a failed write
        ''' leaves the cell unchanged without notice.
        ''' </summary>
        Public Property Value As String
            Get
                Dim result As String = String.Empty
                Try
                    If _currRowHandle >= 0 Then
                        result = CType(_gridView.GetListSourceRowCellValue(_currRowHandle, _col), String)
                    End If
                    Return result
                Catch generatedExceptionName As Exception
                    Return Nothing
                End Try
            End Get
            Set(value As String)
                Try
                    If _currRowHandle >= 0 Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch generatedExceptionName As Exception
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes the same cell as Value, with the same handling of negative values and
        ''' exceptions.
        ''' </summary>
        Public Property CellText As String
            Get
                Try
                    Dim result As String = String.Empty
                    If _currRowHandle >= 0 Then
                        result = CType(_gridView.GetListSourceRowCellValue(_currRowHandle, _col), String)
                    End If
                    Return result
                Catch generatedExceptionName As Exception
                    Return Nothing
                End Try
            End Get
            Set(value As String)
                Try
                    If _currRowHandle >= 0 Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch generatedExceptionName As Exception
                End Try
            End Set
        End Property

        Public Property Merge As Boolean
            Get
                Try
                    ' Columns are looked up by FieldName, so a field not in the view raises, and
                    ' the getter then returns False. Otherwise True is returned exactly when
                    ' AllowMerge is False.
                    If _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False Then
                        Return True
                    Else
                        Return False
                    End If
                Catch generatedExceptionName As Exception
                    Return False
                End Try
            End Get
            Set(value As Boolean)
                Try
                    If value Then
                        Try

                            ' Turning merge on enables cell merging for the whole view and allows
                            ' it in every column, then excludes this column. The inner Try stops a
                            ' failure here from reaching the outer handler.
                            _gridView.OptionsView.AllowCellMerge = True
                            For Each column In _gridView.Columns
                                column.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
                            Next
                            _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                        Catch generatedExceptionName As Exception
                        End Try

                    Else
                        ' Turning merge off disables merging for the whole view, then re-allows it
                        ' on this column.
                        _gridView.OptionsView.AllowCellMerge = False
                        _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
                    End If

                Catch generatedExceptionName As Exception
                End Try
            End Set
        End Property
        Public Property Width As Integer
            Get
                Try
                    Return _gridView.Columns(_col.FieldName).Width
                Catch generatedExceptionName As Exception
                    ' Nothing converts to 0 for an Integer, so a missing column reads as width 0.
                    Return Nothing
                End Try
            End Get

            Set(value As Integer)
                Try
                    _gridView.Columns(_col.FieldName).Width = value
                Catch e As Exception
                End Try
            End Set

        End Property
        Public Property Visible As Boolean
            Get
                Try
                    Return _gridView.Columns(_col.FieldName).Visible
                Catch generatedExceptionName As Exception
                    ' Nothing converts to False here, so a missing column reads as hidden.
                    Return Nothing
                End Try
            End Get
            Set(value As Boolean)
                Try
                    _gridView.Columns(_col.FieldName).Visible = value
                Catch
                End Try
            End Set
        End Property
        Public ReadOnly Property CellText(RowNo As Integer) As String
            Get
                Try
                    ' RowNo is a data source row index and is turned into a row handle first.
                    Dim rowHandle = _gridView.GetRowHandle(RowNo)
                    Return CType(_gridView.GetRowCellValue(rowHandle, _col), String)
                Catch generatedExceptionName As Exception
                    Return Nothing
                End Try
            End Get
        End Property

    End Class
    Public Async Function PopulateCallPhantomAsync(ProgName As String, Parameters As PrideRel.DynamicArray, Optional RefreshOnly As Boolean = False) As Task(Of Boolean)
        ' The scroll position and focused row are captured before the reload so they can be
        ' restored once the new data is in place.
        Dim topRowIndex As Integer
        Dim currRowHandle As Integer
        Dim v As String
        topRowIndex = Me.GridView1.TopRowIndex
        currRowHandle = Me.GridView1.FocusedRowHandle
        Me.SuspendLayout()
        dms.Log("[Report] Starting Report for " & ProgName)
        ' These fields are how RemoteCallPhantomAsync receives its program name and parameters, so
        ' they must be set before it is awaited.
        PopulateParams = Parameters
        PopulateProgName = ProgName
        Await RemoteCallPhantomAsync()
        ' Polling and loading happen only if the remote call left a report name set.
        If Me._ReportName <> "" Then
            dms.Log("[Report] Report Name= " & Me._ReportName)
            dms.CreateRecordOnly("request")
            dms.CreateRecordOnly("response")
            dms.data("request", 1, 0, 0) = Me._ReportName
            ' If the temp record named after this control has a second field, its contents become
            ' the response and polling is skipped.
            If dms.data("Temp_" & Me.Name, 2, 0, 0) <> "" Then
                dms.record("response").StringVal = dms.record("Temp_" & Me.Name).StringVal
            Else
                Dim cnt As Integer = 0
                Dim delay As Integer = 0
                ' The wait grows by 500 ms per pass and is capped at 15000 ms. The waits run 0,
                ' 500, 1000, 1500 ms. On the fifth pass the progress panel is shown before a 2000
                ' ms wait, about 3 seconds in. From the 31st pass on, every wait is 15000 ms. The
                ' loop ends only when field 1 of the response is "1".
                Do
                    cnt += 1
                    If cnt = 5 Then
                        ShowProgressPanel()
                    End If
                    Await Task.Delay(delay)
                    dms.resetrecord("response")
                    dms.Log("[Report] [" & Me._ReportName & "] Checking on Report")
                    dms.record("response") = Await dms.CallProgAsync("WIN.CHECK.REPORT", dms.record("request"))

                    delay += 500
                    If delay > 15000 Then delay = 15000

                Loop Until dms.data("response", 1, 0, 0) = "1"

            End If

            ' The page count comes from field 2 of the finished response and is stored before
            ' PopulateAllPagesAsync builds the data source.
            Me._PageCount = dms.data("response", 2, 0, 0)

            dms.Log("[Report] [" & Me._ReportName & "]  Report finished & " & Me._PageCount & " pages")

            Me.GridControl1.DataSource = Await PopulateAllPagesAsync()
            Me.FormatTable()

            ' Only parameter strings shorter than 100 characters are cached, which limits the
            ' length of the file names built from them.
            If CacheResults AndAlso Parameters.StringVal.Length < 100 Then
                ' Cache key is ProgName, an underscore, then the parameters with the VM and AM marks
                ' turned into "_". For example, ProgName "P" with values "A" and "B" gives
                ' "P_A_B".
                v = ProgName & "_" & Parameters.StringVal.Replace(clsDmsData.VM, "_").Replace(clsDmsData.AM, "_")
                Me.GridView1.SaveLayoutToXml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".layout")
                Me.GridControl1.DataSource.table.writexml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\dmsnavigator\cache\" & v & ".table")
            End If

        End If
        ' When the call comes from a thread other than the one that owns the control, hiding the
        ' wait indicator is marshalled to that thread.
        If pleasewait.InvokeRequired Then
            Me.pleasewait.Invoke(Sub()
                                     pleasewait.Visible = False
                                 End Sub)
        Else
            Me.pleasewait.Visible = False
        End If
        RaiseEvent PopulateComplete(Me)


        ' Focus and scroll position are restored after PopulateComplete handlers have run on the
        ' new data.
        Me.GridView1.FocusedRowHandle = currRowHandle
        Me.GridView1.TopRowIndex = topRowIndex
        Me.ResumeLayout()

        If CacheResults AndAlso Parameters.StringVal.Length < 100 Then
            v = ProgName & "_" & Parameters.StringVal.Replace(clsDmsData.VM, "_").Replace(clsDmsData.AM, "_")
            Me.GridView1.SaveLayoutToXml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".layout")
            Me.GridControl1.DataSource.table.writexml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\dmsnavigator\cache\" & v & ".table")
        End If
        Return True
    End Function
    Public Async Function PopulateCallAsync(progName As String, parameters As PrideRel.DynamicArray, Optional RefreshOnly As Boolean = False) As Task(Of Boolean)
        If CacheResults Then
            ' The cache folder is created up front so that later writes of .layout and .table
            ' files can succeed.
            If Not IO.Directory.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache") Then
                IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache")
            End If
            Dim v As String = progName & "_" & parameters.StringVal.Replace(clsDmsData.VM, "_").Replace(clsDmsData.AM, "_")
            ' A cache hit is decided by the .layout file alone. The matching .table file is then
            ' read, its first table becomes the data source, and the method returns without any
            ' remote call. The lookup applies no length limit, but files only exist for keys that
            ' were written under the limit.
            If IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".layout") Then
                Dim ds As New DataSet
                ds.ReadXml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".table")
                Dim tf As DataTable = ds.Tables(0)
                Me.GridControl1.DataSource = tf
                Me.GridView1.RestoreLayoutFromXml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".layout")
                Me.FormatTable()
                Return True
            End If
        End If
        ' The phantom report path runs only when the licence check passes and caching is off.
        If dms.hasLicence("PHANTOM.REPORT") AndAlso Not CacheResults Then
            Return (Await PopulateCallPhantomAsync(progName, parameters, RefreshOnly))
        End If

        Me.GridControl1.SuspendLayout()
        Dim topRowIndex As Integer = Me.GridView1.TopRowIndex
        Dim currentRowHandle As Integer = Me.GridView1.FocusedRowHandle
        ' The old data source and columns are cleared so that FormatTable and BestFitColumns work
        ' only on columns from the new result.
        Me.DataSource = Nothing
        Me.GridView1.Columns.Clear()
        ' The request string is the program name, the þ character, then the parameter string. The
        ' array is disposed once the remote call returns.
        Using dynamicArray As New DynamicArray() With {
            .StringVal = $"{progName}þ{parameters.StringVal}"
        }
            ' The active filter is cleared before fetching, and ApplySavedFilter reapplies the
            ' saved one after the new data and focus are restored.
            ClearFilterView()
            Me.DataSource = Await RemoteCallAsync(dynamicArray)
        End Using
        Me.FormatTable()
        Me.GridControl1.RefreshDataSource()
        Me.GridView1.BestFitColumns()
        RaiseEvent PopulateComplete(Me)
        Me.GridView1.FocusedRowHandle = currentRowHandle
        Me.GridView1.TopRowIndex = topRowIndex

        Me.ApplySavedFilter()
        If CacheResults AndAlso parameters.StringVal.Length < 100 Then
            Dim v As String = progName & "_" & parameters.StringVal.Replace(clsDmsData.VM, "_").Replace(clsDmsData.AM, "_")
            Me.GridView1.SaveLayoutToXml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & v & ".layout")
            ' DataSource is reached late-bound through a table member, so whatever RemoteCallAsync
            ' returns must expose one that supports writexml.
            Me.GridControl1.DataSource.table.writexml(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\dmsnavigator\cache\" & v & ".table")
        End If

        Me.GridControl1.ResumeLayout()
        Return True
    End Function

End Class
