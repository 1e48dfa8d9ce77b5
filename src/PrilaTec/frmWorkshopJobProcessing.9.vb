' Loads a workshop job card from the server into the "Jobcard" record and keeps a "JobcardBak"
' copy. CloseJob later compares the two to decide whether anything needs writing back.
' realReloadData fetches the job, takes that snapshot, sets buttons and labels from job card
' fields, and ends by calling PopulateParts. SetVhc and PopulateServiceHistory prepare the VHC
' tab, the _klarnaGlobalEnabled flag and the service history. CloseJob writes any changes, saves
' VHC edits when _vhcEdited is set, and re-shows the form if any step fails.
Imports System.Web.UI.WebControls
Imports Calendar
Imports DevExpress.Utils.Extensions.Internal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports GalnoTra.Func
Imports JalriTo.Func
Imports EvlaTo.AddressWizard
Imports EvlaTo.MMJCard
Imports MinoZa
Imports MinoZa.Func
Imports DmsManufacturerInterfaces
Imports DorleVo
Imports DmsObjects
Imports DmsObjects.Func
Imports PrideRel
Imports DmsPurchaseOrder.Func
Imports QualaVel.Func
Imports Extensions
Imports Modules
Imports Navigator.Common
Imports Navigator.Core.CallProgBase
Imports Navigator.Core.Common
Imports Signable.Api
Imports Modules.MarkingActiveJobcard
Imports DmsObject
Imports DorleVo.DmsTableLayoutPanel
Imports DmsMachineInterface.Events2
Imports PrideRel.StockFunctions
Imports Modules.SharedWorkshopMethods
Imports DorleVo.DmsInternalSetting
Imports JalriTo.clsJobcardNotes
Imports DmsPheonix.API
Imports DmsMachineInterface
Imports GalnoTra
Imports PrilaTec.Klarna

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Contains no Await, so it runs to completion synchronously; Or evaluates both licence checks,
    ''' and either one enables the VHC tab.
    ''' </summary>
    Private Async Function SetVhc() As Task
        If (dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC")) Then
            dms.CreateRecordOnly("vhcSaveResult")
            TbpVhc.PageEnabled = True
        End If

        ' Settings are read per branch, and the flag is true only when field 1 is exactly "1".
        dms.createrecord("KlarnaSettings", "PARAMETERS", "KLARNA.SETTINGS." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)
        _klarnaGlobalEnabled = dms.get_data("KlarnaSettings", 1, 0, 0) = "1"

        If Not dms.get_data("JobCard", 227, 0, 0).IsNullOrEmpty() Then
            BtnViewVhc.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Function

    Private Async Sub PopulateServiceHistory()
        ' The flag is set before the work starts, so a call that fails is not retried on later
        ' calls.
        If (Not _populatedServiceHistory) Then
            _populatedServiceHistory = True
        Else
            Exit Sub
            'Already done it
        End If

        Try


            dms.CreateRecordOnly("tmpServHist")
            ' In order to keep consistency between FCA and VL service histories, make VL the 'parent'
            If dms.get_data("Jobcard", 3, 0, 0) <> "" Then
                ' Only the part before the first dot is kept, so a field 3 value of "12345.2"
                ' gives the key "VL.12345".
                dms.set_data("tmpServHist", 1, 0, 0, "VL." & dms.get_data("JobCard", 3, 0, 0).Split(New Char() {"."c})(0))
                dms.set_data("tmpServHist", 2, 0, 0, "VL")
            Else
                dms.set_data("tmpServHist", 1, 0, 0, dms.get_data("Jobcard", 1, 0, 0))
                dms.set_data("tmpServHist", 2, 0, 0, dms.get_data("Jobcard", 2, 0, 0))
            End If

            ' Being an Async Sub, callers cannot await this load; errors are only logged.
            Await VehicleHistoryReport.PopulateCallAsync("WIN.GET.SERVICE.HISTORY", dms.get_record("tmpServHist"), False)


        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_PopulateServiceHistory - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Async Sub CloseJob()

        ' The form is hidden first, and every path that aborts shows it again.
        Me.Hide()

        Try
            ' When field 231 value 1 is "2", answering No leaves the job unsaved and the form
            ' open.
            If (String.Equals(dms.get_data("JobCard", 231, 1, 0), "2")) Then
                Dim confirmation = clsDmsData.DmsMsgbox("Confirm Finance Approval dealt with?", MsgBoxStyle.YesNo, "")
                If (confirmation = vbNo) Then
                    Me.Show()
                    Exit Sub
                End If
            End If

            ' The whole record is compared as a string against the snapshot from load, so WriteJob
            ' runs only on a change; it runs before the VHC save, so a VHC failure still leaves
            ' the job written.
            If Not dms.get_record("Jobcard").StringVal = dms.get_record("JobcardBak").StringVal Then WriteJob()

            If (_vhcEdited) Then
                Dim r As OperationResult = Await SaveVhcRecord()

                If Not r.Success Then
                    XtraMessageBox.Show($"Got an error while saving the vhc changes:{vbCrLf}{r.Message}", "Oops!", MessageBoxButtons.OK)
                    Me.Show()
                    Exit Sub
                End If
            End If

            ' Set only after the job and VHC saves have both succeeded.
            saved = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_CloseJob - Error: " & ex.Message, Nothing)
            XtraMessageBox.Show($"Got an error while closing the job:{vbCrLf}{ex.Message}", "Oops!", MessageBoxButtons.OK)
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces Jobcard without refreshing JobcardBak, so CloseJob will treat any difference from
    ''' the older snapshot as an edit.
    ''' </summary>
    Private Async Function ReadDataAsync() As Task

        ' Grab the selected job
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, _jobNo)
        dms.set_data("tmp", 2, 0, 0, EncodeServerName(dms.ServerName))
        dms.set_record("Jobcard", Await dms.CallProgAsync("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp")))

    End Function
    Private Async Function ReloadDataAsync() As Task(Of Task())
        Await realReloadData()
    End Function
    Private Async Function realReloadData(Optional Asynchronous As Boolean = True) As Task(Of Task())
        Try
            ' Grab the selected job
            dms.NoEvents = True
            dms.createrecord("Jobcard", "PARAMETERS", Int(_jobNo), clsDmsData.ReadAction.UseKey)
            dms.createrecord("Temp", "PARAMETERS", "JUNK", clsDmsData.ReadAction.UseKey)
            dms.CreateRecordOnly("JobcardBak")
            dms.set_data("Temp", 1, 0, 0, _jobNo)
            dms.set_data("Temp", 2, 0, 0, EncodeServerName(dms.ServerName))
            ' Passing False uses the blocking CallProg instead of awaiting the call.
            If Asynchronous Then
                dms.set_record("Jobcard", Await dms.CallProgAsync("WIN.WORKS.SCREEN.DATA", dms.get_record("Temp")))
            Else
                dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("Temp")))
            End If
            ' The snapshot that CloseJob compares against to detect edits.
            dms.set_record("JobcardBak", dms.get_record("Jobcard"))
            oldWanted = dms.get_data("jobcard", 18, 0, 0)
            If dms.get_data("Jobcard", 224, 0, 0) <> "" Then btnPrintTabletJobCard.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            If dms.get_data("Jobcard", 51, 1, 0) <> "Appointment" Then btnChangeCustomer.Visible = False
            ' Field 51 value 2 "5" with an empty field 3 shows the button; a non-numeric value
            ' makes CDbl throw into the Catch.
            btnChangeVehicle.Visible = CDbl(dms.get_data("Jobcard", 51, 2, 0)) < 10 AndAlso dms.get_data("Jobcard", 3, 0, 0) = ""

            dms.set_data("Temp", 3, 0, 0, dms.get_data("Jobcard", 14, 2, 0) & " " & dms.get_data("Jobcard", 14, 3, 0) & " " & dms.get_data("Jobcard", 14, 4, 0))
            Text = "Job Processing - Job : " & Int(_jobNo)
            ' Written to both records so that stamping the staff number does not count as an edit.
            dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)
            dms.set_data("JobcardBak", 37, 0, 0, dmsuser.StaffNo)
            dms.NoEvents = False
            If dms.RecordExists("Jobcardbak") = False Then
                dms.NoEvents = True
                dms.set_record("Jobcardbak", dms.get_record("Jobcard"))
                dms.NoEvents = False
            End If
            ' The loan label appears only when field 14 value 1 is set, with values 24 and 23 as
            ' the date and time when present.
            If dms.get_data("JobCard", 14, 1, 0) <> "" Then
                If dms.get_data("JobCard", 14, 23, 0) <> String.Empty Then
                    lblLoanCarInfo.Text = "Loan car available until: " & dms.get_data("JobCard", 14, 24, 0) & " " & dms.get_data("JobCard", 14, 23, 0)
                Else
                    lblLoanCarInfo.Text = "Loan car available until: [Indefinitely]"
                End If
            Else
                lblLoanCarInfo.Text = String.Empty
                btnReturnCar.Enabled = False
            End If
            ' Cleared so that PopulateParts loads the parts again after a reload.
            _populatedParts = False
            If (dmsuser.HasPrivilege("480")) Then
                BtnCreateSpOrder.Enabled = True
                BtnCreateSpOrder.Visible = True
            End If

            dms.NoEvents = False
            PopulateParts()
        Catch ex As Exception
            dms.NoEvents = False
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ReloadData - Error:  " & ex.Message, Nothing)
        End Try
    End Function

    Private Async Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' CloseJob is not awaited, so the handler returns before closing finishes.
        CloseJob()
    End Sub

    ''' <summary>
    ''' The Shown handler currently performs no work.
    ''' </summary>
    Private Async Sub frmWorkshopJobProcessing_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

        Catch ex As Exception

        End Try

    End Sub
End Class
