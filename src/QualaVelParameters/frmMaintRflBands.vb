''' <summary>
''' Maintains a list of bands held in the "Bands" record, where each element has a band plus the
''' "&gt;= Co2" and "&lt; Co2" values, shown in a grid and edited through three bound text boxes.
''' Load reads the record and fills the grid. Picking a row or pressing Add points the text boxes at
''' one element number, and any edit in them rebuilds the grid. Delete drops that element from all
''' three fields, and Close writes the record back, so changes stay in memory until then.
''' </summary>
Public Class frmMaintRflBands

    ''' <summary>
    ''' One-based element number used by the text boxes and Delete; it is set by a row click or Add.
    ''' </summary>
    Private _CurrentRow As Integer

    Private Sub frmMaintRflBands_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' The record must be read before Populate, because the grid is built from its
            ' in-memory data.
            dms.createrecord("Bands", "PROFILE.TABLES", "RFL.BANDS", DorleVo.clsDmsData.ReadAction.READ)
            Me.Populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.frmMaintRflBands_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Populate()
        Try
            With DmsTable1
                Dim intElement As Integer
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Band"
                .ColHeaderDesc(2) = ">= Co2"
                .ColHeaderDesc(3) = "< Co2"
                .ColWidth(1) = 20
                .ColWidth(2) = 20
                .ColWidth(3) = 20
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(3) = HorizontalAlignment.Right
                .ColJustification(1) = HorizontalAlignment.Center
                .resizeTable()

                ' The row count comes from field 1 alone, and fields 2 and 3 are read at the same
                ' element numbers, so all three fields must keep equal counts.
                For intElement = 1 To dms.Dcount("Bands", 1)
                    .AddRow(New String() {dms.data("Bands", 1, intElement), dms.data("Bands", 2, intElement), dms.data("Bands", 3, intElement)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.Populate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            _CurrentRow = RowNo
            ' Grid row n maps to element n only because Populate adds the elements in order.
            DmsTextBox1.Vmc = RowNo
            DmsTextBox2.Vmc = RowNo
            DmsTextBox3.Vmc = RowNo
            dms.RefreshControls()
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated, DmsTextBox2.DmsUpdated, DmsTextBox3.DmsUpdated
        Try
            ' Rebuilding after each edit keeps the grid in step with the record.
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim intElement As Integer
            ' The element is removed from all three fields so the columns stay aligned.
            For intElement = 1 To 3
                dms.Delete("Bands", intElement, _CurrentRow)
            Next
            Populate()
            ' Deleting shifts or removes elements, so _CurrentRow may no longer name the selected
            ' band.
            btnDelete.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try

            ' Only this handler writes the record back before the form closes.
            dms.WriteRecord("Bands")
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.btnClose_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The new element goes one past the last; for example, 3 bands gives 4, so typing into
            ' the text boxes extends the record.
            _CurrentRow = dms.Dcount("Bands", 1) + 1
            DmsTextBox1.Vmc = _CurrentRow
            DmsTextBox2.Vmc = _CurrentRow
            DmsTextBox3.Vmc = _CurrentRow
            dms.RefreshControls()
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRflBands.btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
