''' <summary>
''' A setup form that edits workshop and bodyshop job statuses, work types with their colours, and
''' which workshop statuses are flagged for the controller. On load it locks the parameter records,
''' refreshes the controller status list and then calls populate, which rebuilds every grid from the
''' dms data. Add, delete and tick actions change only the in-memory record data and then
''' repopulate. Nothing reaches the store until the matching Save button calls WriteRecord, except
''' the controller list, which load also writes back. The controller tick handler depends on
''' ControlStatusPosition to map a grid row back to its position in the record.
''' </summary>
Public Class frmJobStatusSetup

    Private Sub frmJobStatusSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Show bodyshop page if bodyshop license allowed
            If dms.hasLicence("Bodyshop") Then
                tbBodyshop.PageEnabled = True
                tbBodyshop.PageVisible = True
            End If
            ' All three records are read with a lock before any edits, so the later WriteRecord
            ' calls from the save buttons act on records this form holds.
            dms.CreateRecord("WorkshopJobStatus", "PARAMETERS", "JOB.STATUS.LIST", DorleVo.clsDmsData.ReadAction.Lock)
            dms.CreateRecord("BodyshopJobStatus", "PARAMETERS", "BODYSHOP.STATUS.LIST", DorleVo.clsDmsData.ReadAction.Lock)
            dms.CreateRecord("WorkshopControlStatus", "PARAMETERS", "WORKS.CONTROL.STATUSES", DorleVo.clsDmsData.ReadAction.Lock)
            dms.CreateRecordOnly("tmp")
            ' The "tmp" record is filled from WIN.LIST.JOB.STATUS and serves only as the source of
            ' the current status descriptions and their second attribute.
            dms.record("tmp") = dms.CallProg("WIN.LIST.JOB.STATUS", dms.record("tmp"))
            ' Attributes 1 and 2 are refreshed from WIN.LIST.JOB.STATUS and written back on every
            ' load, so the controller list follows the current job statuses. Attribute 3, the
            ' selected flags, is carried over to each status by its description.
            Dim oldStatus As String() = dms.data("WorkshopControlStatus", 1, 0, 0).Split(New String() {"ý"}, StringSplitOptions.None)
            Dim oldFlag As String() = dms.data("WorkshopControlStatus", 3, 0, 0).Split(New String() {"ý"}, StringSplitOptions.None)
            Dim newStatus As String() = dms.data("tmp", 1, 0, 0).Split(New String() {"ý"}, StringSplitOptions.None)
            ' newFlag has one slot per current status, so the flag list always ends up the same
            ' length as attribute 1.
            Dim newFlag(newStatus.Length - 1) As String
            For i As Integer = 0 To newStatus.Length - 1
                ' IndexOf returns the first match, so if a description appears twice in the old
                ' list, only the first old position's flag is reused.
                Dim j As Integer = Array.IndexOf(oldStatus, newStatus(i))
                ' A status that is new, or whose old position has no flag, gets an empty flag;
                ' populate later turns it into "0". For example, old "A","B" with flags "1","0"
                ' and new "B","C" give "0","".
                newFlag(i) = If(j >= 0 AndAlso j < oldFlag.Length, oldFlag(j), "")
            Next
            ' The flags must be rebuilt before attribute 1 is overwritten on the next line,
            ' because the lookup above reads the old descriptions.
            dms.data("WorkshopControlStatus", 3, 0, 0) = String.Join("ý", newFlag)
            dms.data("WorkshopControlStatus", 1, 0, 0) = dms.data("tmp", 1, 0, 0)
            dms.data("WorkshopControlStatus", 2, 0, 0) = dms.data("tmp", 2, 0, 0)
            ' The refreshed controller list is written back straight away, so the stored list
            ' follows the job statuses even if the user never presses Save.
            dms.WriteRecord("WorkshopControlStatus")
            Me.populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_frmJobStatusSetup_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds all four displays from the current record data, each in its own Try, so a failure
    ''' in one section still lets the others refresh. The controller section also fills in missing
    ''' flags in memory.
    ''' </summary>
    Private Sub populate()
        Try
            ' WorkType is re-read with a lock on every call. Any changes saved by frmWorkType are
            ' then picked up before the work type report is rebuilt.
            dms.CreateRecord("WorkType", "PARAMETERS", "WORK.TYPE.LIST", DorleVo.clsDmsData.ReadAction.Lock)

            'Workshop Jobstatus
            With dgvWorkshopStatus
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 20
                .resizeTable()
                ' Grid rows follow record positions 1..Dcount in order, so grid row n is record
                ' position n+1. The delete and work type handlers depend on this.
                For irow = 1 To dms.Dcount("WorkshopJobStatus", 1, 0)
                    .AddRow(New String() {dms.data("WorkshopJobStatus", 1, irow, 0)})
                Next irow
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_populate_dgvWorkshopStatus - Error: " & ex.Message)
        End Try

        Try
            'Bodyshop Jobstatus
            With dgvBodyshopStatus
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 20
                .resizeTable()

                For iRow = 1 To dms.Dcount("BodyshopJobStatus", 1, 0)
                    .AddRow(New String() {dms.data("BodyshopJobStatus", 1, iRow, 0)})
                Next iRow
            End With

        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_populate_dgvBodyshopStatus - Error: " & ex.Message)
        End Try

        Try
            'Get and display Work Types and colours
            ' Create a DataTable object with a Colour column
            Dim dt As New DataTable()
            dt.Columns.Add("Description", GetType(String))
            dt.Columns.Add("Colour", GetType(Color))

            ' Loop through the existing data and add it to the DataTable
            For i As Integer = 1 To dms.Dcount("WorkType", 1, 0)
                Dim desc As String = dms.data("WorkType", 1, i, 0)
                ' FromHtml parses the stored colour text. A value it cannot parse throws, which
                ' skips the DataSource assignment below, so the report keeps its previous
                ' contents.
                Dim col As Color = ColorTranslator.FromHtml(dms.data("WorkType", 2, i, 0))
                dt.Rows.Add(desc, col)
            Next

            ' Create a DataView from the DataTable
            Dim dv As New DataView(dt)

            ' Create and set the DataSource for your DexReportTable
            rptWorkType.DataSource = dv

            ' Auto sizses the controllers report
            rptWorkType.AutoWidthColumn()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_populate_rptWorkType - Error: " & ex.Message)
        End Try

        'Controller Status
        Try
            ' Create a DataTable to store the case records
            Dim statusDT As New DataTable()
            statusDT.Columns.Add("Status", GetType(String))
            ' The Boolean column drives the tick box shown for each controller status.
            statusDT.Columns.Add("Selected", GetType(Boolean))

            ' Split the WorkshopControlStatus data using the "ý" delimiter
            Dim workshopControlData As String = If(dms.data("WorkshopControlStatus", 1, 0, 0) Is Nothing, String.Empty, dms.data("WorkshopControlStatus", 1, 0, 0))
            ' An empty or missing list yields no rows rather than one row with a blank status.
            Dim statusArray As String() = If(String.IsNullOrEmpty(workshopControlData), New String() {}, workshopControlData.Split(New String() {"ý"}, StringSplitOptions.None))

            ' Loop through each element of the statusArray
            For statusIndex As Integer = 0 To statusArray.Length - 1

                ' Record positions are 1-based while the split array is 0-based.
                Dim currentWorksStatusIndex As Integer = statusIndex + 1
                ' Access the current status element
                Dim currentStatus As String = statusArray(statusIndex)

                ' Make sure currentStatus is not empty
                If Not String.IsNullOrEmpty(currentStatus) Then

                    ' Create a new row in statusDT and add currentStatus
                    If dms.data("WorkshopControlStatus", 3, currentWorksStatusIndex, 0) = Nothing Then
                        'Default selected to false for statuses without a setting.
                        dms.data("WorkshopControlStatus", 3, currentWorksStatusIndex, 0) = "0"
                    End If

                    ' In VB, comparing an empty string with Nothing is True, so empty flags were
                    ' also set to "0" above. CBool then maps "0" to False and "1" to True.
                    Dim isTrue As Boolean = CBool(dms.data("WorkshopControlStatus", 3, currentWorksStatusIndex, 0))
                    ' Empty statuses are skipped, so grid rows can drift from record positions.
                    ' For example, "A","","B" shows B in grid row 1 while B sits at position 3.
                    statusDT.Rows.Add(currentStatus, isTrue)

                End If
            Next

            ' Create a DataView from the DataTable
            Dim dv As New DataView(statusDT)

            ' Create and set the DataSource for your DexReportTable
            rptControllerStatus.DataSource = dv

            ' Auto sizses the controllers report
            rptControllerStatus.AutoWidthColumn()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_populate_rptControllerStatus - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Close buttons only close the form. Unsaved changes in the record data are not written.
    ''' </summary>
    Private Sub btnWorkshopClose_Click(sender As Object, e As EventArgs) Handles btnWorkshopClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnWorkshopClose_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnBodyshopClose_Click(sender As Object, e As EventArgs) Handles btnBodyshopClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnBodyshopClose_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnTypeClose_Click(sender As Object, e As EventArgs) Handles btnTypeClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnTypeClose_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The new status goes into memory only; it stays unsaved until btnWorkshopSave writes the
    ''' record.
    ''' </summary>
    Private Sub btnWorkshopAdd_Click(sender As Object, e As EventArgs) Handles btnWorkshopAdd.Click
        Try
            Dim description As String = dms.InputBox("Status Description", "Status")
            ' A cancelled or empty input adds nothing.
            If String.IsNullOrEmpty(description) Then Exit Sub
            Dim iCount As Integer = dms.Dcount("WorkshopJobStatus", 1, 0) + 1
            dms.data("WorkshopJobStatus", 1, iCount, 0) = description
            ' The second attribute is "5.9" followed by the new position, so a fourth status gets
            ' "5.94".
            dms.data("WorkshopJobStatus", 2, iCount, 0) = "5.9" & iCount
            Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnWorkshopAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the workshop add, but on the bodyshop record.
    ''' </summary>
    Private Sub btnBodyshopAdd_Click(sender As Object, e As EventArgs) Handles btnBodyshopAdd.Click
        Try
            Dim description As String = dms.InputBox("Status Description", "Status")
            If String.IsNullOrEmpty(description) Then Exit Sub
            Dim iCount As Integer = dms.Dcount("BodyshopJobStatus", 1, 0) + 1
            dms.data("BodyshopJobStatus", 1, iCount, 0) = description
            dms.data("BodyshopJobStatus", 2, iCount, 0) = "5.9" & iCount
            Populate()

        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnWorkshopAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnTypeAdd_Click(sender As Object, e As EventArgs) Handles btnTypeAdd.Click
        ' The first argument True and position 0 open frmWorkType for a new entry. On OK, populate
        ' re-reads WorkType to show it.
        Using frm As New frmWorkType(True, 0, "", "")
            If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Call populate()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Opens the selected work type for editing and refreshes the report when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub rptWorkType_RowSelected2(rowNo As Integer) Handles rptWorkType.RowSelected2
        If Not rowNo < 0 Then
            ' Converts the 0-based grid row to the 1-based record position. This holds because
            ' populate adds rows in record order to an unsorted DataView.
            Dim rowItem As Integer = rowNo + 1

            Dim description As String = rptWorkType.Item(rowNo, 0)
            ' The colour is taken as stored text from the record rather than from the grid's Color
            ' value.
            Dim colour As String = dms.data("WorkType", 2, rowItem, 0)

            Using frm As New frmWorkType(False, rowItem, description, colour)
                If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Call populate()
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited workshop list, confirms the save, then redraws from the data.
    ''' </summary>
    Private Sub btnWorkshopSave_Click(sender As Object, e As EventArgs) Handles btnWorkshopSave.Click
        Try
            dms.WriteRecord("WorkshopJobStatus")
            DorleVo.clsDmsData.DmsMsgbox("Workshop Status Saved", MsgBoxStyle.Information, "Saved!")
            Call Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnWorkshopSave_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnBodyshopSave_Click(sender As Object, e As EventArgs) Handles btnBodyshopSave.Click
        Try
            dms.WriteRecord("BodyshopJobStatus")
            DorleVo.clsDmsData.DmsMsgbox("Bodyshop Status Saved", MsgBoxStyle.Information, "Saved!")
            Call Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnBodyshopSave_Click - Error: " & ex.Message)
        End Try
    End Sub

    'Select tick box in the controllers grid
    Private Sub rptControllerStatus_RowSelected2(rowNo As Integer) Handles rptControllerStatus.RowSelected2
        ' Negative handles, such as group or invalid rows, are ignored.
        Dim rowIndex As Integer = rptControllerStatus.GridView1.GetRowHandle(rowNo)
        If rowIndex >= 0 Then
            Try
                ' The position is found by status text, not by row index, because blank statuses
                ' are left out of the grid.
                Dim flagNo As Integer = ControlStatusPosition(rowIndex)
                ' Zero means the status text was not found in attribute 1, so there is no flag to
                ' toggle.
                If flagNo < 1 Then Exit Sub
                ' Update the 'selected' column value
                If dms.data("WorkshopControlStatus", 3, flagNo, 0) = "0" Then
                    ' Any flag other than "0", including "1", toggles to the opposite value here;
                    ' only "0" becomes "1".
                    dms.data("WorkshopControlStatus", 3, flagNo, 0) = "1"
                Else
                    dms.data("WorkshopControlStatus", 3, flagNo, 0) = "0"
                End If
                'Fix bug with DMS report
                Dim selectedColumn As DevExpress.XtraGrid.Columns.GridColumn = rptControllerStatus.GridView1.Columns("Selected")
                If selectedColumn IsNot Nothing Then
                    ' The cell is flipped directly so the tick box matches the toggled flag
                    ' without a full populate.
                    Dim currentValue As Object = rptControllerStatus.GridView1.GetRowCellValue(rowIndex, selectedColumn)
                    Dim selectedValue As Boolean
                    If currentValue Is Nothing OrElse IsDBNull(currentValue) Then
                        ' Handle the case where currentValue is Nothing or DBNull.Value
                        selectedValue = dms.data("WorkshopControlStatus", 3, flagNo, 0) = "1"
                    Else
                        ' Convert currentValue to a Boolean
                        Try
                            ' The grid value is inverted. If it is missing or not convertible, the
                            ' new stored flag is used instead.
                            selectedValue = Not Convert.ToBoolean(currentValue)
                        Catch
                            ' Handle the case where the conversion fails
                            selectedValue = dms.data("WorkshopControlStatus", 3, flagNo, 0) = "1"
                        End Try
                    End If
                    ' Set the new value of the cell
                    rptControllerStatus.GridView1.SetRowCellValue(rowIndex, selectedColumn, selectedValue)
                End If
            Catch ex As Exception
                Me.WriteDiagnostics("frmJobStatusSetup.vb_rptControllerStatus_RowSelected2 - Error updating selection column: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the 1-based position of the row's status text in attribute 1, or 0 when the text is
    ''' absent, because IndexOf returns -1.
    ''' </summary>
    Private Function ControlStatusPosition(rowIndex As Integer) As Integer
        Dim status As String = Convert.ToString(rptControllerStatus.GridView1.GetRowCellValue(rowIndex, "Status"))
        Dim statusArray As String() = dms.data("WorkshopControlStatus", 1, 0, 0).Split(New String() {"ý"}, StringSplitOptions.None)
        Return Array.IndexOf(statusArray, status) + 1
    End Function

    ''' <summary>
    ''' Tick changes exist only in the record data until this write. A failure is logged and also
    ''' shown to the user.
    ''' </summary>
    Private Sub btnControllerSave_Click(sender As Object, e As EventArgs) Handles btnControllerSave.Click
        Try
            dms.WriteRecord("WorkshopControlStatus")
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnControllerSave_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox("Controller Status not saved", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub btnControllerClose_Click(sender As Object, e As EventArgs) Handles btnControllerClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnControllerClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes both attributes at the selected position. Because grid row n is position n+1, later
    ''' statuses then shift up when the grid is repopulated.
    ''' </summary>
    Private Sub btnWorkshopDelete_Click(sender As Object, e As EventArgs) Handles btnWorkshopDelete.Click
        Try
            Dim rowIndex As Integer = dgvWorkshopStatus.CurrentSelectedRow
            dms.Delete("WorkshopJobStatus", 1, rowIndex + 1, 0)
            dms.Delete("WorkshopJobStatus", 2, rowIndex + 1, 0)
            populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnWorkshopDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the workshop delete, on the bodyshop record. It also stays unsaved until
    ''' btnBodyshopSave is pressed.
    ''' </summary>
    Private Sub btnBodyshopDelete_Click(sender As Object, e As EventArgs) Handles btnBodyshopDelete.Click
        Try
            Dim rowIndex As Integer = dgvBodyshopStatus.CurrentSelectedRow
            dms.Delete("BodyshopJobStatus", 1, rowIndex + 1, 0)
            dms.Delete("BodyshopJobStatus", 2, rowIndex + 1, 0)
            populate()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJobStatusSetup.vb_btnBodyshopDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
