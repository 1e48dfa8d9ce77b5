' Handles the vehicle health check (VHC) for a workshop job, working on a single shared multivalue
' record, dms.record("vhc"), which is read by job number. The grid handlers, the labour and
' comment dialogs, the checkbox handler and the authorise-all handler all change that record in
' memory and then send the whole record through SaveVhcRecord. Each of them redraws the grid with
' PopulateVhcTable only when the save succeeds. _vhcEdited marks changes that still need saving,
' and _vhcIndex maps grid rows to value positions in the record.
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraReports.Web.ClientControls
Imports DevExpress.XtraScheduler.Events
Imports TalvoTia.TalvoTia
Imports JalriTo
Imports JalriTo.JalriTo
Imports MinoZa
Imports MinoZa.MinoZa
Imports PrideRel
Imports PrideRel.oaPickUtilities
Imports PrideRel.PickUtilities
Imports DmsPurchaseOrder
Imports Navigator.Common
Imports Signable.Api
Imports DorleVo
Imports TalvoTia
Imports Stimulsoft.Base.Serializing

Partial Public Class frmWorkshopJobProcessing
    Inherits Global.TalvoTia.frmDmsBase

#Region "Vehicle Health Check Tab"

    Private Async Sub BtnViewVhc_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnViewVhc.ItemClick
        ' Pending edits are saved before viewing; a failed save shows the server's message and
        ' stops, so nothing is viewed.
        If Me._vhcEdited = True Then

            Dim saveResult = Await Me.SaveVhcRecord()

            If Not saveResult.Success Then
                XtraMessageBox.Show(
                          $"Got an error while saving the vhc changes:{vbCrLf}{saveResult.Message}",
                          "Oops!", MessageBoxButtons.OK)
                Exit Sub
            End If

        End If

        ' The licence check picks which viewer opens; without it the check is printed instead.
        If dms.hasLicence("NAVIGATORVHC") Then
            ShowNavVehicleHealthCheck()
        Else
            PrintVehicleHealthCheck()
        End If

    End Sub

    Private Async Function ReadVhcRecord() As Task
        Await dms.ReadRecordAsync("vhc", "VEHICLE.HEALTH.CHECK", _jobNo)

        ' The table is filled only when attribute 5 holds at least one value, so an empty record
        ' leaves the grid as it was.
        If dms.Dcount("vhc", 5) > 0 Then
            PopulateVhcTable()
        End If
    End Function

    Private Async Sub DeleteVhcLabour(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            Dim view = TryCast(RptVhc.GridControl1.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
            If view Is Nothing Then Exit Sub

            Dim reqNo As Integer = Convert.ToInt32(view.GetFocusedRowCellValue("Request Number"))
            Dim labDesc = Convert.ToString(view.GetFocusedRowCellValue("Description"))
            Dim labTime = Convert.ToString(view.GetFocusedRowCellValue("Time"))

            ' Attributes 28 to 38 are parallel value lists per request; this count sets how many
            ' labour entries are scanned.
            Dim noLabours As Integer = dms.Dcount("vhc", 28, reqNo)

            Dim labNo As Integer = 0

            ' The first entry whose attribute 38 equals the row's description and whose attribute
            ' 33 equals its time is chosen; if entries 2 and 3 both match, labNo is 2, so
            ' duplicates are removed one at a time.
            For i = 1 To noLabours

                If dms.data("vhc", 38, reqNo, i) = labDesc AndAlso dms.data("vhc", 33, reqNo, i) = labTime Then
                    labNo = i
                    Exit For
                End If

            Next i

            ' No match means nothing is deleted or saved.
            If labNo = 0 Then Exit Sub

            ' The same value position is removed from every attribute from 28 to 38 so the
            ' parallel lists stay aligned.
            For i = 28 To 38
                dms.Delete("vhc", i, reqNo, labNo)
            Next i

            Dim savedack = Await SaveVhcRecord()

            If Not savedack.Success Then Exit Sub

            PopulateVhcTable()
        Catch ex As Exception
            ' Failures here are only written to diagnostics; the user sees no message.
            WriteDiagnostics($"frmWorkshopJobProcessing.DeleteVhcLabour - Error: {ex.Message}")

        End Try

    End Sub
    Private Async Sub RptVhc_RowSelected(ByVal rowNo As Integer) Handles RptVhc.RowSelected
        Dim index As Integer
        Dim result As DialogResult
        ' Grid rows are zero-based while _vhcIndex keys start at 1, so row 0 looks up key 1;
        ' unmapped rows do nothing.
        If rowNo >= 0 AndAlso _vhcIndex.TryGetValue(rowNo + 1, index) Then
            _selectedVhcItem = index
            ' Items with values in attribute 32 open the labours dialog, others the comment
            ' editor; each dialog gets the current record, and its copy replaces the shared one
            ' only on OK.
            If dms.Dcount("vhc", 32, index) > 0 Then
                Using frmLab As New FrmVhcViewLabours(_jobNo, index) With {
                     .VhcRecord = dms.record("vhc")
                    }
                    result = frmLab.ShowDialog()
                    If result = DialogResult.OK Then
                        dms.record("vhc") = frmLab.VhcRecord
                    End If
                End Using
            Else
                Using frmVc As New FrmVhcEditComment(index) With {
                    .VhcRecord = dms.record("vhc")
                }
                    result = frmVc.ShowDialog()
                    If result = DialogResult.OK Then
                        dms.record("vhc") = frmVc.VhcRecord
                    End If
                End Using
            End If

            ' Only an OK result marks the record edited and triggers a save and redraw.
            If result = DialogResult.OK Then
                _vhcEdited = True
                Dim saveResult = Await SaveVhcRecord()
                If Not saveResult.Success Then
                    XtraMessageBox.Show(
                          $"Got an error while saving the vhc changes:{vbCrLf}{saveResult.Message}",
                          "Oops!", MessageBoxButtons.OK)
                    Exit Sub
                End If
                PopulateVhcTable()
            End If

        End If

    End Sub


    Private Async Function SaveVhcRecord() As Task(Of OperationResult)

        ' The reply is kept in "vhcSaveResult"; Success is true only when attribute 1 is exactly
        ' "1", and attribute 2 carries the message.
        dms.record("vhcSaveResult") = Await dms.CallProgAsync("WIN.AUTOVHC.RECORD.SET", dms.record("vhc"))


        Return New OperationResult() With
            {
                .Success = dms.data("vhcSaveResult", 1) = "1",
                .Message = dms.data("vhcSaveResult", 2)
            }
    End Function

    Private Async Sub chkKlarnaAllow_CheckedChanged(sender As Object, e As EventArgs) Handles chkKlarnaAllow.CheckedChanged
        ' Changes made while _loadingKlarnaCheck is set, or before a record with attribute 2 has
        ' been read, are not saved.
        If _loadingKlarnaCheck OrElse dms.data("vhc", 2).IsNullOrEmpty() Then
            Exit Sub
        End If
        dms.data("vhc", 60) = If(chkKlarnaAllow.Checked, "1", "0")

        _vhcEdited = True
        Dim saveResult = Await Me.SaveVhcRecord()
        If Not saveResult.Success Then
            XtraMessageBox.Show(
                      $"Got an error while saving the vhc changes:{vbCrLf}{saveResult.Message}",
                      "Oops!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Async Sub btnAuthoriseAllVhc_Click(sender As Object, e As EventArgs) Handles btnAuthoriseAllVhc.Click
        ' The checkbox state is stored and saved first, and authorisation is requested only if
        ' that save succeeds.
        dms.data("vhc", 60) = If(chkKlarnaAllow.Checked, "1", "0")
        Dim saved = Await Me.SaveVhcRecord
        If Not saved.Success Then Exit Sub

        dms.CreateRecordOnly("authVHC")
        dms.data("authVHC", 1) = _jobNo
        ' The request carries the job number, the record's attribute 9, a fixed "1" flag, and the
        ' current staff and branch numbers.
        dms.data("authVHC", 2) = dms.data("vhc", 9)
        dms.data("authVHC", 3) = "1"
        dms.data("authVHC", 4) = dmsuser.StaffNo
        dms.data("authVHC", 5) = dmsuser.BranchNo

        dms.record("authVHCRes") = Await dms.CallProgAsync("WIN.WORKS.AUTHO.VHC", dms.record("authVHC"))

        ' The grid is refreshed only after a successful authorisation; on failure the reply's
        ' attribute 2 is shown instead.
        If dms.data("authVHCRes", 1) = "1" Then
            clsDmsData.DmsMsgbox($"Authorised successfully. {AuthoriseOutcome()}", MsgBoxStyle.Information, "Success")
        Else
            clsDmsData.DmsMsgbox($"Authorisation failed {dms.data("authVHCRes", 2)}", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        Me.PopulateVhcTable()
    End Sub

#End Region


End Class
