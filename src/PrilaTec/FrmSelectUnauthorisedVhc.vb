' A dialog that lists a vehicle's outstanding VHC lines and lets the user build a selection from
' them. On load it sends the registration and branch to a backend program, reads the reply into
' _lines and binds it to a report. Clicking a report row adds that line to a pending pick list,
' and clicking a row in the selected table removes it; both rebuild that table. Complete copies
' the pick list into SelectedLines and returns OK, while Cancel returns Cancel and leaves
' SelectedLines unchanged.
Imports DorleVo

Public Class FrmSelectUnauthorisedVhc

    Private ReadOnly _regNo As String
    Private ReadOnly _branchNo As String
    Private ReadOnly _excludeJobNo As String
    Private ReadOnly _lines As New List(Of VhcOutstandingLine)
    ''' <summary>
    ''' Kept apart from SelectedLines, which is filled only on Complete, so a cancelled dialog
    ''' publishes nothing.
    ''' </summary>
    Private ReadOnly _pickedLines As New List(Of VhcOutstandingLine)   ' pending selection

    ''' <summary>Contains the lines selected by the user</summary>
    Public ReadOnly Property SelectedLines As List(Of VhcOutstandingLine) = New List(Of VhcOutstandingLine)

    Public Sub New(regNo As String, branchNo As String, Optional excludeJobNo As String = "")
        InitializeComponent()
        _regNo = regNo
        _branchNo = branchNo
        _excludeJobNo = excludeJobNo
    End Sub

    Private Sub PopulateReport()
        Dim vhcDt As New DataTable("vhcOutstanding")
        vhcDt.Columns.Add("Job No", GetType(String))
        vhcDt.Columns.Add("Description", GetType(String))
        vhcDt.Columns.Add("Comment", GetType(String))
        vhcDt.Columns.Add("Status", GetType(String))

        ' Bulk-loading suspends notifications while rows are added, and AcceptChanges marks them
        ' unchanged before binding.
        vhcDt.BeginLoadData()
        For Each s In _lines
            vhcDt.Rows.Add(s.JobNo, s.Description, s.Comment, s.Colour)
        Next
        vhcDt.AcceptChanges()
        vhcDt.EndLoadData()
        RptVhcLines.DataSource = vhcDt.DefaultView
        RptVhcLines.AutoWidthColumn()

        LblNoResults.Visible = _lines.Count = 0
        RptVhcLines.Visible = _lines.Count > 0
    End Sub

    Private Sub RptVhcLines_RowSelected(rowNo As Integer) Handles RptVhcLines.RowSelected
        ' rowNo is used as a zero-based index into _lines, relying on rows having been added in
        ' _lines order; out-of-range values are ignored.
        If rowNo >= 0 AndAlso rowNo < _lines.Count Then
            Dim newLine As VhcOutstandingLine = _lines(rowNo)

            For Each s In _pickedLines
                If s.JobNo = newLine.JobNo AndAlso s.LineIndex = newLine.LineIndex Then ' ignore duplicates
                    Return
                End If
            Next
            _pickedLines.Add(newLine)
            RebuildSelectedTable()
        End If
    End Sub

    Private Sub TblSelectedLines_RowSelected(rowTag As Integer) Handles TblSelectedLines.RowSelected
        ' This table reports one-based tags in _pickedLines order, so tag 1 removes
        ' _pickedLines(0).
        If rowTag >= 1 AndAlso rowTag <= _pickedLines.Count Then
            _pickedLines.RemoveAt(rowTag - 1)
            RebuildSelectedTable()
        End If
    End Sub

    Private Sub RebuildSelectedTable()
        With TblSelectedLines
            ' Columns are redefined on every rebuild so the table always mirrors _pickedLines
            ' exactly.
            .ClearTable()
            .Cols = 4
            .ColHeaderDesc(1) = "Job No" : .ColWidth(1) = 15
            .ColHeaderDesc(2) = "Description" : .ColWidth(2) = 45
            .ColHeaderDesc(3) = "Comment" : .ColWidth(3) = 30
            .ColHeaderDesc(4) = "Status" : .ColWidth(4) = 10

            For Each s In _pickedLines
                .AddRow(New String() {s.JobNo, s.Description, s.Comment, s.Colour}, False, False)
            Next

            .resizeTable()
        End With
    End Sub


    Private Sub BtnComplete_Click(sender As Object, e As EventArgs) Handles BtnComplete.Click
        ' Clearing first means a repeated Complete replaces rather than appends.
        SelectedLines.Clear()
        SelectedLines.AddRange(_pickedLines)
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Async Sub FrmSelectUnauthorisedVhc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' PopulateOutstandingVhcLines catches every exception itself, so nothing escapes this
        ' Async Sub handler.
        Await PopulateOutstandingVhcLines()
    End Sub

    Private Async Function PopulateOutstandingVhcLines() As Task
        Try
            ' The wait message is cleared in Finally, so it goes away even when the call fails.
            dms.PleaseWait("Checking previous VHC history")
            dms.CreateRecordOnly("vhcOutstanding")
            ' Request field 1 holds the registration and field 2 the branch; the reply replaces
            ' the whole record.
            dms.data("vhcOutstanding", 1, 0, 0) = _regNo
            dms.data("vhcOutstanding", 2, 0, 0) = _branchNo
            dms.record("vhcOutstanding") = Await dms.CallProgAsync("WIN.WORKS.LIST.VHC.OUTSTANDING", dms.record("vhcOutstanding"))
            _lines.Clear()
            ' Reply fields 1 to 5 are parallel multi-values (job, description, comment, colour,
            ' line index), counted by the values in field 1.
            For i As Integer = 1 To dms.Dcount("vhcOutstanding", 1, 0)
                Dim jobNo As String = dms.data("vhcOutstanding", 1, i, 0)
                If jobNo <> "" AndAlso jobNo <> _excludeJobNo Then
                    _lines.Add(New VhcOutstandingLine With {
                        .JobNo = jobNo,
                        .Description = dms.data("vhcOutstanding", 2, i, 0),
                        .Comment = dms.data("vhcOutstanding", 3, i, 0),
                        .Colour = dms.data("vhcOutstanding", 4, i, 0),
                        .LineIndex = CInt(Val(dms.data("vhcOutstanding", 5, i, 0)))
                    })
                End If
            Next
            PopulateReport()
        Catch ex As Exception
            ' On failure the error is logged and shown to the user, and PopulateReport is skipped, so
            ' neither the report nor the no-results label is refreshed.
            WriteDiagnostics("FrmSelectUnauthorisedVhc.vb_PopulateOutstandingVhcLines - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Unable to check previous VHC history: " & ex.Message, MsgBoxStyle.Critical, Text)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Function

End Class
