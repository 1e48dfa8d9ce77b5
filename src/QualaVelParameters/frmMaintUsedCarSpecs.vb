' Maintains a list of used-car specifications, each a description and a short code kept as two
' parallel value lists in the dms record named "Specs". Load reads the record and fills the grid.
' Clicking a row, pressing New or deleting points both text boxes at one value position through
' Vmc, then calls dms.RefreshControls so the boxes show that position. An edit in either box fires
' DmsUpdated, which rebuilds the grid. The only WriteRecord call is in btnClose, so changes are
' saved when the form is closed with that button.
Imports TalvoTia.frmDmsBase

Public Class frmMaintUsedCarSpecs

    ''' <summary>
    ''' Value position of the selected entry. 0 means nothing is selected, and btnDelete checks for
    ''' this before deleting.
    ''' </summary>
    Dim _currentRow As Integer = 0

    Private Sub frmMaintUsedCarSpecs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Reads the whole record under "PARAMETERS" and "USED.CAR.SPECS" into the "Specs"
            ' handle that every other method reads and changes.
            dms.createrecord("Specs", "PARAMETERS", "USED.CAR.SPECS", DorleVo.clsDmsData.ReadAction.dmAllRecord)

            With tblSpecs
                .Cols = 2
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Short Code"
                .ColWidth(2) = 80
                .resizeTable()
            End With

            populateData()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.frmMaintUsedCarSpecs_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateData()
        Try
            ' Grid row N is built from value position N of fields 1 and 2, so grid row numbers can
            ' be used directly as Vmc values.
            Dim lastRecord As Integer = dms.Dcount("Specs")

            ' Clearing first lets this run again after each edit or delete without duplicating
            ' rows.
            tblSpecs.ClearTable()
            For ctr As Integer = 1 To lastRecord
                tblSpecs.AddRow(New String() {dms.data("Specs", 1, ctr), dms.data("Specs", 2, ctr)})
            Next
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.populateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            ' Points one past the last entry. With 4 entries, both boxes point at position 5, so
            ' typing into them adds a fifth entry.
            Dim lastRecord As Integer = dms.Dcount("Specs") + 1

            With DmsTextBox1
                .Vmc = lastRecord
            End With
            With DmsTextBox2
                .Vmc = lastRecord
            End With

            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.btnNew_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.createrecord("Specs2", "PARAMETERS", "USED.CAR.SPECS", DorleVo.clsDmsData.ReadAction.dmAllRecord)
            ' Copies the edited "Specs" contents into a freshly read handle for the same key, then
            ' writes that handle.
            dms.record("Specs2") = dms.record("Specs")
            dms.WriteRecord("Specs2")
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.btnClose_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both boxes, so an edit to either field refreshes the grid.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated, DmsTextBox2.DmsUpdated
        Try
            populateData()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblSpecs_RowClick(ByVal RowNo As Integer) Handles tblSpecs.RowClick
        Try
            _currentRow = RowNo
            ' Both boxes get the same position so the description and short code stay on one
            ' entry.
            DmsTextBox1.Vmc = RowNo
            DmsTextBox2.Vmc = RowNo

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.tblSpecs_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If _currentRow <= 0 Then
                DorleVo.clsDmsData.DmsMsgbox("Please select a row to delete.")
                Exit Sub
            End If

            Dim vbResult As MsgBoxResult
            vbResult = DorleVo.clsDmsData.DmsMsgbox("Are you sure you want to delete?", MsgBoxStyle.YesNo)

            Select Case vbResult
                Case MsgBoxResult.Yes
                    ' Delete the currently selected row
                    dms.Delete("Specs", 1, _currentRow)
                    ' Both fields are deleted at the same position to keep the two value lists
                    ' aligned. Deleting only one would pair descriptions with the wrong codes.
                    dms.Delete("Specs", 2, _currentRow)

                    populateData()

                    Dim lastRecord As Integer = dms.Dcount("Specs")

                    If lastRecord = 0 Then
                        ' No records left, clear the fields completely
                        _currentRow = 0
                        ' Position 0 leaves the boxes on no entry.
                        DmsTextBox1.Vmc = 0
                        DmsTextBox2.Vmc = 0
                    Else
                        ' Adjust current row if necessary
                        If _currentRow > lastRecord Then
                            ' Moves the selection back when the last entry was deleted. With 3
                            ' entries and row 3 deleted, Dcount is 2, so the selection becomes 2.
                            _currentRow = lastRecord
                        End If

                        ' Update textboxes to show the new current row data
                        DmsTextBox1.Vmc = _currentRow
                        DmsTextBox2.Vmc = _currentRow
                    End If

                    dms.RefreshControls()

                Case MsgBoxResult.No
                    ' Do nothing
            End Select

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub


End Class
