Imports DorleVo

Partial Public Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

    Private Async Sub btnUnauthorisedVhc_Click(sender As Object, e As EventArgs) Handles btnUnauthorisedVhc.Click
        Try

            ' Check if a vehicle has been selected
            Dim registration As String = dms.get_data("CustomerDetails", CInt(6), CInt(3), 0)
            ' Blank registration means no vehicle is chosen, so nothing is shown or added.
            If String.IsNullOrWhiteSpace(registration) Then
                clsDmsData.DmsMsgbox("Please select a vehicle before checking for outstanding VHC work.", MsgBoxStyle.Exclamation, "Outstanding VHC Work")
                Return
            End If

            ' Show the Select Unauthorised VHC Form for this vehicle
            Dim unauthorisedForm As New FrmSelectUnauthorisedVhc(registration, _BranchNo, "")
            Try
            unauthorisedForm.ShowDialog()

            ' If user selected some lines and clicked OK, add them as requests
            If unauthorisedForm.DialogResult = DialogResult.OK Then
                ' Lines match on JobNo plus LineIndex. Adding to _pendingVhcAuthLines inside this
                ' loop also skips repeats within the same selection.
                For Each selectedLine In unauthorisedForm.SelectedLines
                    ' Check if already added
                    Dim alreadyAdded As Boolean = False
                    For Each existingLine In _pendingVhcAuthLines
                        If existingLine.JobNo = selectedLine.JobNo AndAlso existingLine.LineIndex = selectedLine.LineIndex Then
                            alreadyAdded = True
                            Exit For
                        End If
                    Next

                    If Not alreadyAdded Then
                        AddVhcLineAsRequest(selectedLine)
                        ' The line is recorded only after its request is added, so a line whose
                        ' add throws is not marked as added.
                        _pendingVhcAuthLines.Add(selectedLine)
                    End If
                Next

                ' Refresh the appointment table to show newly added requests
                PopulateData()
                dms.RefreshControls()
            End If

            Finally
            ' Clean up the form
            Try
                ' A form shown with ShowDialog is not disposed when it closes, so it is released
                ' here.
                unauthorisedForm.Dispose()
                unauthorisedForm = Nothing
            Catch
            End Try
            End Try

        Catch ex As Exception
            WriteDiagnostics($"frmCreateAppointment.vb_btnUnauthorisedVhc_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub
End Class
