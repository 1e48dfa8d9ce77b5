''' <summary>
''' Lists vehicle bonus types in the report grid and opens frmBonus modally to add or edit one.
''' Populate builds an empty "Pars" record for the report call and reloads the "Bonus" table record.
''' Populate runs again after each dialog closes, so the grid and the value btnAdd_Click passes to
''' frmBonus reflect any change.
''' </summary>
Public Class frmMaintBonuses
#Region "Form"
  Private Sub frmMaintBonuses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try
      Populate()         ' Populate datatables

    Catch ex As System.Exception
      WriteDiagnostics("QualaVelParameters.frmMaintBonuses.frmMaintBonuses_Load - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub Populate()
    Try
      dms.CreateRecordOnly("Pars")                                                                       ' Create Record
      rptBonus.PopulateCallAsync("WIN.VEHICLE.BONUS.TYPES.GET", dms.record("Pars"), False)               ' Populate Report
      rptBonus.AutoWidthColumn()
      ' This reloads on every Populate call, so btnAdd_Click reads the table as it stands after
      ' the latest dialog.
      dms.createrecord("Bonus", "PROFILE.TABLES", "VEHICLES.BONUS.TYPES", DorleVo.clsDmsData.ReadAction.TABLE_RECORD)
    Catch ex As Exception
      WriteDiagnostics("QualaVelParameters.frmMaintBonuses.Populate - Error: " & ex.Message, Nothing)
    End Try
  End Sub
#End Region
#Region "Button Events"
  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Try
      Me.Close()
    Catch ex As System.Exception
      WriteDiagnostics("QualaVelParameters.frmMaintBonuses.btnClose_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
    Try
      ' frmBonus gets one more than dms.Dcount on the "Bonus" record, so a value of 5 opens it
      ' with 6.
      Dim frm As New frmBonus(dms.Dcount("Bonus", 1, 0) + 1)
      frm.ShowDialog()
      Populate()
    Catch ex As Exception
      WriteDiagnostics("QualaVelParameters.frmMaintBonuses.btnAdd_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub rptBonus_RowSelected(RowNo As Integer) Handles rptBonus.RowSelected
    Dim frm As frmBonus
    Try
      ' The report's row index is offset by one before frmBonus receives it, so row 0 opens number
      ' 1.
      frm = New frmBonus(RowNo + 1)
      frm.ShowDialog()
      Populate()
    Catch ex As Exception
      WriteDiagnostics("QualaVelParameters.frmMaintBonuses.rptBonus_RowSelected - Error: " & ex.Message, Nothing)
    End Try
  End Sub
#End Region
End Class
