' A popup grid lists ten fixed data fields, each with a free-text Contains value and Is Blank and
' Is Not Blank checkboxes. While rows are drawn, the RowStyle handler colours any row that mixes
' options and records a YES or NO for it in the Validation list. The OK click checks that list
' and, only if every row is YES, builds FilterParams and closes. Cancel clears FilterParams and
' sets Cancelled. The caller reads those two public fields once the form has closed.
Imports DevExpress.XtraGrid.Views.Grid
Imports TalvoTia
Imports DorleVo

''' <summary>
''' A popup form, used by the New Campaigns feature to allow users to specify Server Side Filters to further refine the search
''' </summary>
Public Class frmServerSideFilter


#Region "Declarations"

    ''' <summary>
    ''' Prefix for every diagnostics message written by this form.
    ''' </summary>
    Private Const _FRMID As String = "JalriTo.Marketing.NewCampaigns.frmServerSideFilter.vb"

    ''' <summary>
    ''' Stays False unless Cancel is clicked, so callers must check it before using FilterParams.
    ''' </summary>
    Public Cancelled As Boolean = False
    Public FilterParams As String = String.Empty
    ''' <summary>
    ''' Holds one "YES" or "NO" per grid row, indexed by row handle, so its count is also the number
    ''' of rows BuildCriteria reads.
    ''' </summary>
    Private Validation As New List(Of String)

#End Region

    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        SetupTable()
    End Sub

    Private Sub SetupTable()
        Dim _ds As New DataSet
        Dim _dt As New DataTable

        _dt.TableName = "Data"

        Dim _fields As String = "Data Field,Contains,Is Blank,Is Not Blank"
        Dim _fieldnames() As String = _fields.Split(CChar(","))

        Dim _namesArray() As String = "Title,Forename,Surname,Address,Tel No,Mobile No,Email Address,Reg,Make,Model".Split(CChar(","))

        Try
            With GridView1
                .Columns.Clear()
                .OptionsView.ShowAutoFilterRow = False
                .OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True

                For _i As Integer = 0 To _fieldnames.Length - 1
                    Dim _dc As New DataColumn(_fieldnames(_i))
                    _dc.Caption = _fieldnames(_i)

                    ' Columns 0 and 1 (Data Field, Contains) hold text, while columns 2 and 3 hold
                    ' the two checkbox flags.
                    If (_i > 1) Then
                        _dc.DataType = System.Type.GetType("System.Boolean")
                    Else
                        _dc.DataType = System.Type.GetType("System.String")
                    End If

                    _dt.Columns.Add(_dc)
                Next

                For _i As Integer = 1 To _namesArray.Length
                    ' Each row starts with an empty Contains value and the string form of False
                    ' for both flags, so no filter is set.
                    Dim _newRow() As String = {_namesArray(_i - 1), String.Empty, CStr(False), CStr(False)}
                    _dt.Rows.Add(_newRow)
                    ' Every row starts valid, giving ten entries that match the ten rows added
                    ' here.
                    Validation.Add("YES")
                Next

                _ds.Tables.Add(_dt)

                Dim _dv As New DataView(_dt)

                GridControl1.DataSource = _dv

                GridView1.PopulateColumns()

                .OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False

                ' Pins the field-name column and makes it read-only, so the labels that
                ' BuildCriteria emits can't be edited.
                .Columns(0).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                .Columns(0).OptionsColumn.AllowEdit = False
                .OptionsView.ShowGroupPanel = False

                ' Sorting and grouping are turned off so that row handles 0 to 9 stay in the order
                ' the names were added, which the Validation index and BuildCriteria depend on.
                For Each _col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                    _col.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
                    _col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End With
        Catch _ex As Exception
            WriteDiagnostics(_FRMID & " - Error: " & _ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        Cancelled = True
        FilterParams = String.Empty

        Me.Close()
    End Sub

    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim _gv As GridView = CType(sender, GridView)
        Dim _contains As String = String.Empty
        Dim _blank As String = String.Empty
        Dim _notblank As String = String.Empty

        ' Negative handles are not data rows, and skipping them keeps the Validation index in
        ' range.
        If e.RowHandle >= 0 Then
            Dim _filtersok As Boolean = True

            _contains = _gv.GetRowCellDisplayText(e.RowHandle, _gv.Columns(1))
            _blank = _gv.GetRowCellDisplayText(e.RowHandle, _gv.Columns(2))
            _notblank = _gv.GetRowCellDisplayText(e.RowHandle, _gv.Columns(3))

            ' Together these branches flag a row when both boxes are checked, or when Contains has
            ' text and either box is checked. For example, Surname with "Smith" and Is Blank
            ' ticked becomes NO, and Surname with only "Smith" stays YES.
            If _contains <> "" And _blank = "Checked" And _notblank = "Checked" Then
                _filtersok = False
            ElseIf _contains = "" And _blank = "Checked" And _notblank = "Checked" Then
                _filtersok = False
            ElseIf _contains <> "" And (_blank = "Checked" Or _notblank = "Checked") Then
                _filtersok = False
            End If

            If Not _filtersok Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell

                ' Validation only changes when the grid restyles the row, so the list reflects the
                ' latest drawn state.
                Validation(e.RowHandle) = "NO"
            Else
                e.Appearance.BackColor = Color.White
                e.Appearance.BackColor2 = Color.White

                Validation(e.RowHandle) = "YES"
            End If
        End If
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        If CheckValidation() Then
            BuildCriteria()

            Cancelled = False
            Me.Close()
        End If
    End Sub

    Private Sub BuildCriteria()
        Try
            ' St goes between a row's four cell texts, and clsDmsData.AM goes between rows.
            Dim St As String = clsDmsData.VM

            For _row As Integer = 0 To Validation.Count - 1
                Dim _colOneResult As String = GridView1.GetRowCellDisplayText(_row, GridView1.Columns(0))
                Dim _colTwoResult As String = GridView1.GetRowCellDisplayText(_row, GridView1.Columns(1))
                Dim _colThreeResult As String = GridView1.GetRowCellDisplayText(_row, GridView1.Columns(2))
                Dim _colFourResult As String = GridView1.GetRowCellDisplayText(_row, GridView1.Columns(3))

                ' A separator goes only before the second and later rows, so there is no leading
                ' delimiter.
                If FilterParams <> String.Empty Then
                    FilterParams &= clsDmsData.AM
                End If

                ' Each row adds its field name, Contains text and the display text of both
                ' checkboxes, giving four parts for each of the ten rows.
                FilterParams &= _colOneResult & St & _colTwoResult & St & _colThreeResult & St & _colFourResult
            Next
        Catch _ex As Exception
            WriteDiagnostics(_FRMID & " - Error: " & _ex.Message, Nothing)
        End Try
    End Sub

    Private Function CheckValidation() As Boolean
        Dim _success As Boolean = False

        Try

            Dim _counter As Integer = 0
            Dim _found As Boolean = False

            ' Counts every NO entry so the message can give how many rows are wrong.
            For Each _row As String In Validation
                If _row = "NO" Then
                    _counter += 1
                    _found = True
                End If
            Next

            If _found Then
                Dim _msg As String = ""

                ' A count of one gets the singular wording, and larger counts give, for example,
                ' "There are 3 rows highlighted".
                If _counter = 1 Then
                    _msg = "There is one row highlighted, showing multiple filter options."
                Else
                    _msg = "There are " & _counter & " rows highlighted, showing multiple filter options."
                End If

                _msg &= Environment.NewLine & Environment.NewLine & "Please correct the data fields before applying the filter!"

                _success = False
                clsDmsData.DmsMsgbox(_msg, MsgBoxStyle.Exclamation, "Multiple Filter Options")
            Else
                _success = True
            End If
        Catch _ex As Exception
            WriteDiagnostics(_FRMID & " - Error: " & _ex.Message, Nothing)
        End Try

        Return _success
    End Function

End Class
