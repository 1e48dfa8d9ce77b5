' Event handlers for a clock card form that delete a clocking line, show a pay analysis dialog,
' and add clockings for each of seven days. All of them read from the shared dms record store,
' mainly the "ClockCardDetails" record. The delete handler relies on the _CurrentDay and
' _CurrentClockLine selection state. It builds a "ClockUpdate" record, sends it to the server
' program WIN.WORKS.UPDATE.CLOCK.LINE, and repopulates the form only when the call succeeds. Every
' handler catches its own exceptions and writes them to diagnostics without rethrowing.
Imports DorleVo.clsDmsData
Partial Public Class frmClockCard
  Inherits TalvoTia.frmDmsBase

#Region "00_0_Declarations"
#End Region 'DECLARATIONS

#Region "33_Menu Button Actions"
  Private Sub btnDeleteLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLine.Click
    Try
      ' The type comes from the selected grid row. The date comes from the day's position 0 in
      ' ClockCardDetails, and the times come from the selected line of that day.
      Dim _nType As String = tableClockings.data(_CurrentClockLine, 1, 1)
      Dim _dClockDate As String = dms.data("ClockCardDetails", 3, _CurrentDay, 0)
      Dim _nTime As String = dms.data("ClockCardDetails", 11, _CurrentDay, _CurrentClockLine)
      Dim _nTimeOff As String = dms.data("ClockCardDetails", 12, _CurrentDay, _CurrentClockLine)
      Dim _nTme2 As String = dms.data("ClockCardDetails", 37, _CurrentDay, _CurrentClockLine)

      ' A type whose first character is not a digit is treated as a code and replaced with what
      ' Locate returns from NON.PRODUCTIVE.CODES. An empty type makes Substring throw, and the
      ' Catch below logs it.
      If Not IsNumeric(_nType.Substring(0, 1)) Then
        dms.CreateRecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", clsDmsData.ReadAction.ReadOnly)
        _nType = CStr(dms.Locate("Np", _nType, 1, 0))
      End If

      ' Fields 4 to 6 all receive the same time-off value, field 8 is left unset, and field 10 is
      ' always "1".
      dms.CreateRecordOnly("ClockUpdate")
      dms.data("ClockUpdate", 1, 0, 0) = _nType
      dms.data("ClockUpdate", 2, 0, 0) = _dClockDate
      dms.data("ClockUpdate", 3, 0, 0) = _nTime
      dms.data("ClockUpdate", 4, 0, 0) = _nTimeOff
      dms.data("ClockUpdate", 5, 0, 0) = _nTimeOff
      dms.data("ClockUpdate", 6, 0, 0) = _nTimeOff
      dms.data("ClockUpdate", 7, 0, 0) = dms.data("ClockCardDetails", 1, 0, 0)
      dms.data("ClockUpdate", 9, 0, 0) = _nTme2
      dms.data("ClockUpdate", 10, 0, 0) = CStr(1)

      dms.CreateRecordOnly("Result")
      ' The reply replaces the whole Result record. A "0" in field 1 means failure, so field 2's
      ' text is shown and the form is not refreshed.
      dms.record("Result") = dms.CallProg("WIN.WORKS.UPDATE.CLOCK.LINE", dms.record("ClockUpdate"))
      If dms.data("Result", 1, 0, 0) = "0" Then
        DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Add/Update Clocking")
        Exit Sub
      End If

    ' Refreshes the form, then rebuilds the clockings for the day still selected.
    Call populate()
      PopulateClockings(_CurrentDay)
    Catch ex As Exception
      WriteDiagnostics("frmClockCard.vb_btnDeleteLine_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub btnViewBonus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewBonus.Click
    Try
      ' Passes field 1 of ClockCardDetails and field 2 of ClockCard. The dialog is disposed once
      ' it closes.
      Dim _FormAnalysis As New frmTechniciansPayAnalysis(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCard", 2, 0, 0))
      _FormAnalysis.ShowDialog()
      _FormAnalysis.Dispose()
    Catch ex As Exception
      WriteDiagnostics("frmClockCard.vb_btnViewBonus_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

#End Region

#Region "55_Methods_Events_and_Functions"
  ''' <summary>
  ''' The date is read from value 1 of field 3, and fields 4 and 5 are read at one past the grid's
  ''' row count. For example, with 3 rows in tblDay1 it reads position 4, the slot after the last
  ''' shown line.
  ''' </summary>
  Private Sub BtnAddClocking1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking1.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 1, 0), dms.data("ClockCardDetails", 4, 1, tblDay1.RowCount + 1), dms.data("ClockCardDetails", 5, 1, tblDay1.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      ' Repopulates after the dialog closes, whether or not anything was added.
      Call populate()
    Catch ex As Exception
      ' All seven add handlers log the same message, so the log does not show which day failed.
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  ''' <summary>
  ''' Same as the day 1 handler, using day 2 and tblDay2.
  ''' </summary>
  Private Sub BtnAddClocking2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking2.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 2, 0), dms.data("ClockCardDetails", 4, 2, tblDay2.RowCount + 1), dms.data("ClockCardDetails", 5, 2, tblDay2.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub BtnAddClocking3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking3.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 3, 0), dms.data("ClockCardDetails", 4, 3, tblDay3.RowCount + 1), dms.data("ClockCardDetails", 5, 3, tblDay3.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub BtnAddClocking4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking4.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 4, 0), dms.data("ClockCardDetails", 4, 4, tblDay4.RowCount + 1), dms.data("ClockCardDetails", 5, 4, tblDay4.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub BtnAddClocking5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking5.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 5, 0), dms.data("ClockCardDetails", 4, 5, tblDay5.RowCount + 1), dms.data("ClockCardDetails", 5, 5, tblDay5.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub BtnAddClocking6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking6.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 6, 0), dms.data("ClockCardDetails", 4, 6, tblDay6.RowCount + 1), dms.data("ClockCardDetails", 5, 6, tblDay6.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  ''' <summary>
  ''' Same pattern for day 7, using tblDay7 for the row count.
  ''' </summary>
  Private Sub BtnAddClocking7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddClocking7.Click
    Try
      Dim frm As New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, 7, 0), dms.data("ClockCardDetails", 4, 7, tblDay7.RowCount + 1), dms.data("ClockCardDetails", 5, 7, tblDay7.RowCount + 1))
      frm.ShowDialog()
      frm.Dispose()
      Call populate()
    Catch ex As Exception
      Call WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
    End Try
  End Sub
#End Region 'Methods_ Events_ CONTROLS_ and Functions

End Class
