' Wires this job form's buttons, menu items, table row selections and field-change events to
' actions on the job loaded in the dms record "Jobcard" (also written "JobCard") and identified by
' _jobNo. Most handlers follow one order: UpdateJob writes the form's edits first, then a modal
' form or a server program (dms.CallProg with a scratch record built field by field) does the
' work, then ReloadData pulls fresh data and Populate or a narrower populate refreshes the screen.
' Server programs report back through result records read by field position. Most failures are
' caught and written with WriteDiagnostics; only a few are also shown to the user.
Imports PrideRel
Imports JalriTo
Imports DorleVo
Imports DmsObjects
Imports Calendar
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.TextEdit

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

#Region "Declaration"
#End Region

#Region "Save Job"
    ''' <summary>
    ''' The order matters: UpdateJob saves the edits, ReloadData reads the job back, and Populate
    ''' redraws the form from the reloaded record.
    ''' </summary>
    Private Sub btnSaveJob_Click(sender As Object, e As EventArgs) Handles btnSaveJob.Click
        Try
            UpdateJob()
            ReloadData()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnSaveJob_Click - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "BigScreen Changes"
    ''' <summary>
    ''' Opens the move form for the selected parts-on-order row, passing column 0 of that row and
    ''' the whole job record. The job is then saved, reloaded and redrawn so any parts moved onto
    ''' the job appear.
    ''' </summary>
    Private Sub tablePartsOnOrder_RowSelected(RowNo As Integer) Handles tablePartsOnOrder.RowSelected2
        Try
            Using frm As New frmMovePartsOrderToJob(tablePartsOnOrder(RowNo, 0), dms.record("Jobcard"))
                frm.ShowDialog()
            End Using
            UpdateJob()
            ReloadData()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_tablePartsOnOrder_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Only to change Job Status"

    ''' <summary>
    ''' Shared by three status controls. Value 2 of field 51 is the status the user picked, and
    ''' value 3 receives a copy of it once accepted.
    ''' </summary>
    Private Sub txtStatusComplete_DmsChanged() Handles txtStatusWipBodyshop.DmsChanged, txtStatusWip.DmsChanged, txtStatusEstimates.DmsChanged
        Try
            ' Status "6" cannot be chosen by hand. The field is forced back to "5.01" and the
            ' handler exits before the copy into value 3, so the rejected status is never stored.
            If dms.data("Jobcard", 51, 2) = "6" Then
                clsDmsData.DmsMsgbox("You cannot manually set a job to complete!", MsgBoxStyle.Exclamation, "Cannot Change Status!")
                dms.data("Jobcard", 51, 2) = "5.01"
                Exit Sub
            End If
            dms.data("Jobcard", 51, 3) = dms.data("Jobcard", 51, 2)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_txtStatusComplete_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Change Servicedesk"
    Private Sub btnChangeServiceDesk_Click(sender As Object, e As EventArgs) Handles btnChangeServiceDesk.Click
        ' The service desk form edits its own copy of the job record. That copy is written back
        ' over "Jobcard" after the dialog closes, then only Populate runs, with no reload from the
        ' server.
        Dim frm As New frmJobCardUpdateServiceDesk(dms.record("Jobcard"))
        frm.ShowDialog()
        dms.record("Jobcard") = frm.Jobcard
        Try
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnChangeServiceDesk_Click - Error: " & ex.Message)
        End Try
        Populate()
    End Sub
#End Region

#Region "Main Menu "
    Private Sub btnAcceptJob_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAcceptJob.ItemClick
        AcceptJob()
    End Sub
    Private Sub btnClockTechnician_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClockTechnician.ItemClick
        ClockTechnician()
    End Sub
    Private Sub btnAllocateParts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAllocateParts.ItemClick
        AllocateParts()
    End Sub
    Private Sub btnJobComplete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnJobComplete.ItemClick
        changeStatus()
    End Sub

    Private Sub BtnCreateInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateInvoice.ItemClick
        CreateInvoice()
    End Sub

    Private Sub btnReleaseJob_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReleaseJob.ItemClick
        ReleaseJob()
    End Sub
    Private Sub btnBookSalesJob_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBookSalesJob.ItemClick
        ' A job whose status is "0.6" has its appointment confirmed. Every other status books a
        ' sales job, so the same menu item does two different things depending on status.
        If dms.data("JobCard", 51, 2) <> "0.6" Then
            BookSalesJob()
        Else
            ConfirmAppointment()
        End If
    End Sub
    Private Sub btnPrintJobCard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintJobCard.ItemClick
        PrintJobCard()
    End Sub
    Private Sub btnCustomer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCustomer.ItemClick
        viewCustomer()
    End Sub
    Private Sub btnCancelAppointment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelAppointment.ItemClick
        CancelAppointment()
    End Sub

    Private Sub btnRescheduleasNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRescheduleasNew.ItemClick
        RescheduleJob()
        ' After rescheduling, the Scheduling tab is brought to the front so the user sees the new
        ' booking.
        TabControl1.SelectedTabPage = tabScheduling
    End Sub
    Private Sub btnViewInvoices_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewInvoices.ItemClick
        ' The second argument True is passed along with the job record; the form is only shown and
        ' disposed, and nothing is read back from it.
        Dim frm As New frmCreateInvoice(dms.record("Jobcard"), True)
        frm.ShowDialog()

        Try
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnViewInvoices_ItemClick - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub PrintServHist(sender As Object, e As ItemClickEventArgs) Handles btnPrintServiceHistory.ItemClick
        Try
            ' Service history is populated before printing so the report holds this job's data;
            ' the print title adds Jobcard field 2.
            PopulateServiceHistory()
            VehicleHistoryReport.Print("Service History for Reg : " & dms.data("Jobcard", 2, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_PrintServHist - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewVehicle_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewVehicle.ItemClick
        Try
            ' Opens the vehicle only when field 3 holds a value. The vehicle class is loaded by
            ' name from the DLL at run time, and showvehicle is a late-bound call on the returned
            ' Object.
            If dms.data("Jobcard", 3, 0, 0) <> "" Then
                Dim fnc As New Functions
                Dim obj As Object = fnc.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")
                obj.showvehicle(dms.data("Jobcard", 3, 0, 0))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnViewVehicle_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAllocateJobs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAllocateJobs.ItemClick
        AllocateJobs()
    End Sub

    Private Sub btnAllocateTech_Click(sender As Object, e As EventArgs) Handles btnAllocateTech.Click
        'fix for jobs management
        If TalvoTia.frmDmsBase.dmsuser.HasLicence("CONTROLLER_TEMP") = True Then
            Using _dispatch As New frmWorkshopControllerByJob
                _dispatch.ShowDialog()
            End Using
            ReloadData()
            Return
        End If
        Try
            Dim frm As New frmChooseTechnician(_jobNo)
            frm.ShowDialog()
            ' An empty Technician means nothing was chosen, so field 154 keeps its old value. The
            ' save, reload and populate below run either way, even after an error is caught.
            If frm.Technician <> "" Then
                dms.data("JobCard", 154) = frm.Technician
            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnAllocateTech_Click - Error: " & ex.Message)
        End Try
        UpdateJob()
        ReloadData()
        Populate()
    End Sub
    Private Sub btnDocArchive_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDocArchive.ItemClick
        Dim frm As New DmsNewFileLibraryForm
        frm.FileContext = DmsNewFileLibraryForm.NavigatorFile.JobCard
        ' The library is set to job-card context and filled for this job before being hosted
        ' inside an XtraDialog.
        frm.refershList(_jobNo)
        Dim fmw As New XtraDialogArgs(Nothing, frm, "Archive Documents", {DialogResult.OK})
        ' OnShowing hides the dialog's OK button as the dialog appears.
        AddHandler fmw.Showing, AddressOf OnShowing
        XtraDialog.Show(fmw)

    End Sub
    Public Sub OnShowing(ByVal sender As Object, ByVal e As XtraMessageShowingArgs)
        ' The cast assumes the OK button is a SimpleButton; Visible is set to False rather than
        ' removing the button.
        CType(e.Buttons(DialogResult.OK), DevExpress.XtraEditors.SimpleButton).Visible = False
    End Sub

    'View other-linked job
    Private Sub btnViewOtherJob_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewOtherJob.ItemClick
        Try
            ' Field 159 holds a linked job number. When it is set, that job's progress is shown
            ' and nothing new is created.
            If Not dms.data("JobCard", 159) = "" Then
                JobCard.DisplayJobProgress(dms.data("JobCard", 159))
                Exit Sub
            End If

            ' With no link yet, field 158 decides whether a linked job can be offered: empty means
            ' none, "0" offers a Warranty job, and any other value offers a Non Warranty job.
            If dms.data("JobCard", 158) = "" Then Exit Sub

            Dim msg As String
            If dms.data("JobCard", 158) = "0" Then
                msg = "Warranty"
            Else
                msg = "Non Warranty"
            End If

            'create new linked job

            If clsDmsData.DmsMsgbox("Create " & msg & " Job Card linked to this one?", MsgBoxStyle.YesNo, "Linkes Job") = vbYes Then
                'need to create a job from this one
                UpdateJob()

                ' The server program gets this job number and the user's staff number. After the
                ' reload, field 159 is checked again, and if the server filled it the new job is
                ' opened straight away.
                dms.CreateRecordOnly("tmp99")
                dms.data("tmp99", 1, 0, 0) = _jobNo
                dms.data("tmp99", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.CallProg("WIN.WORKS.CREATE.OTHER.JOB", dms.record("tmp99"))
                ReloadData()
                If dms.data("JobCard", 159) <> "" Then
                    JobCard.DisplayJobProgress(dms.data("JobCard", 159))
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnViewOtherJob_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewJobCard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewJobCard.ItemClick
        JobCard.viewJobCard(_jobNo)
    End Sub
    Private Sub tblClockings_RowSelected(RowNo As Integer) Handles tblClockings.RowSelected
        ' Status is read as a number: 10 or above blocks edits as invoiced. For example, "10" or
        ' "12.5" is rejected, while "5.01" goes on.
        If CDbl(dms.data("Jobcard", 51, 2)) >= 10 Then
            clsDmsData.DmsMsgbox("Cannot update allocated time to an invoiced job!", MsgBoxStyle.Exclamation, "Error!")
        Else
            Try
                ' The row's value in field 72 is compared as a string with "0"; anything that
                ' sorts below it is treated as an active clocking and cannot be edited.
                If dms.datamr2("Jobcard", 72, RowNo) < "0" Then
                    clsDmsData.DmsMsgbox("Cannot modify an active clocking!", MsgBoxStyle.Exclamation, "Error!")
                Else

                    Dim frm As New frmJobAllocateTechTime(dms.record("JobCard"), RowNo)
                    frm.ShowDialog()
                    ' The allocation form's copy of the job replaces the local record before its
                    ' delete flag is checked.
                    dms.record("JobCard") = frm.JobCard
                    Try
                        If frm._toDelete = True Then
                            ' A delete request rebuilds the clock line for the server from the
                            ' selected row. It uses fields 68 and 69, field 71 copied into
                            ' parameters 4 to 6, and field 65, with parameter 9 blank and
                            ' parameter 10 set to "1".
                            dms.CreateRecordOnly("ClockUpdate")
                            dms.data("ClockUpdate", 1, 0, 0) = _jobNo
                            dms.data("ClockUpdate", 2, 0, 0) = dms.data("JobCard", 68, RowNo)
                            dms.data("ClockUpdate", 3, 0, 0) = dms.data("JobCard", 69, RowNo)
                            dms.data("ClockUpdate", 4, 0, 0) = dms.data("JobCard", 71, RowNo) 'start time
                            dms.data("ClockUpdate", 5, 0, 0) = dms.data("JobCard", 71, RowNo) 'start time
                            dms.data("ClockUpdate", 6, 0, 0) = dms.data("JobCard", 71, RowNo) 'start time
                            dms.data("ClockUpdate", 7, 0, 0) = dms.data("JobCard", 65, RowNo)
                            dms.data("ClockUpdate", 9, 0, 0) = ""
                            dms.data("ClockUpdate", 10, 0, 0) = CStr(1)
                            dms.CreateRecordOnly("Result")
                            dms.record("Result") = dms.CallProg("WIN.WORKS.UPDATE.CLOCK.LINE", dms.record("ClockUpdate"))
                            ' A "0" in result field 1 means the server refused, and result field 2
                            ' holds the message shown to the user.
                            If dms.data("Result", 1, 0, 0) = "0" Then
                                clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Add/Update Clocking")
                            End If
                            ReloadData()
                        End If

                        frm.Dispose()
                        frm = Nothing
                    Catch ex As Exception
                        WriteDiagnostics("frmWorkshopJobProcessing.vb_tblClockings_RowSelected - Error: " & ex.Message)
                        clsDmsData.DmsMsgbox("The clocking could not be deleted: " & ex.Message, MsgBoxStyle.Exclamation, "Add/Update Clocking")
                        ' The form is disposed on the failure path too, since the dispose inside
                        ' the Try is skipped when an earlier step throws.
                        frm.Dispose()
                    End Try
                    ' Job history is refreshed whether or not a clocking was deleted, because the
                    ' allocation form may have changed times.
                    PopulateJobHistory()
                End If
            Catch ex As Exception
                WriteDiagnostics("frmWorkshopJobProcessing.vb_tblClockings_RowSelected - Error: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnPostReceipt_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPostReceipt.ItemClick

        Try
            ' The job is saved before the receipt form opens, which gets only the job number and
            ' so works from stored data; the reload afterwards picks up what it posted.
            UpdateJob()
            Dim _frm As frmJobPostReceipt = New frmJobPostReceipt(_jobNo)
            _frm.ShowDialog()
            Try
                _frm.Dispose()
                _frm = Nothing
            Catch
            End Try

            ReloadData()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnPostReceipt_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tablePartsOnJob2_RowSelected2(RowNo As Integer) Handles TablePartsOnJob.RowSelected2

        Try
            'Popultae the information for the stock modal:
            UpdateJob()
            Dim Vmc As String = TablePartsOnJob(RowNo, "Vmc")

            Using frm As New frmJobPartsLine(_jobNo, Vmc)
                frm.ShowDialog()
            End Using
            ReloadData()
            ' After reloading, _populatedParts is set to False just before PopulateParts, so the
            ' parts view is filled again from the reloaded job.
            _populatedParts = False
            PopulateParts()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_tablePartsOnJob2_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCustomerSatisfactionNote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCustomerSatisfactionNote.ItemClick
        Try
            UpdateJob()
            Dim docFunctions As New Functions()
            ' Requests the "JOB_CSI" document for this job and the user's branch, after saving so
            ' the document reflects current edits.
            docFunctions.GetDocument("JOB_CSI", _jobNo, True, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnCustomerSatisfactionNote_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnVrm_Click(sender As Object, e As EventArgs) Handles btnVrm.Click
        Try
            UpdateJob()
            Dim vehicleCheck As New MinoZa.Hpi
            ' The vehicle is rechecked and then the job is reloaded so any data the check changed
            ' shows up on the form.
            vehicleCheck.RecheckVehicle(dms.data("JobCard", 1), dms.data("JobCard", 2)) ' registration , make
            ReloadData()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnVrm_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReturnCar_Click(sender As Object, e As EventArgs) Handles btnReturnCar.Click
        ReturnLoanCar()
    End Sub

    Private Sub ReturnLoanCar()
        Try
            ' Value 1 of field 14 holds the loan car record; with none attached there is nothing
            ' to return.
            If dms.data("JobCard", 14, 1) = "" Then Exit Sub
            Dim frm As New frmLoanCarReturn
            ' The dialog description joins values 2 and 25 of field 14 with a space.
            frm.Description = dms.data("JobCard", 14, 2) & " " & dms.data("JobCard", 14, 25)
            frm.LoanCarRec = dms.data("JobCard", 14, 1)
            frm.ShowDialog()

            If frm.DialogResult = DialogResult.OK Then
                Me.Update()

                ' Both parameter records are created only when missing, so repeated returns reuse
                ' them.
                If dms.RecordExists("loancarReturn") = False Then dms.CreateRecordOnly("loancarReturn")
                If dms.RecordExists("loancarRetRes") = False Then dms.CreateRecordOnly("loancarRetRes")

                dms.data("loancarReturn", 1, 0, 0) = dms.data("JobCard", 14, 1)
                dms.data("loancarReturn", 2, 0, 0) = dms.data("JobCard", 47, 1)
                dms.data("loancarReturn", 5, 0, 0) = frm.DateReturned
                dms.data("loancarReturn", 6, 0, 0) = frm.TimeReturned
                dms.data("loancarReturn", 7, 0, 0) = frm.Mileage
                dms.data("loancarReturn", 8, 0, 0) = frm.Notes
                dms.data("loancarReturn", 9, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffName

                ' The return is posted first, then a second program removes the loan car, using
                ' the loan car record and value 1 of field 47. The result of the return call is
                ' stored but not checked.
                dms.record("loancarRetRes") = dms.CallProg("WIN.LOANCARS.RETURN", dms.record("loancarReturn"))

                dms.data("tempArgs", 1, 0, 0) = dms.data("JobCard", 14, 1)
                dms.data("tempArgs", 2, 0, 0) = dms.data("JobCard", 47, 1)
                dms.record("LoanCar") = dms.CallProg("WIN.LOANCARS.REMOVE", dms.record("tempArgs"))

                ' Clearing field 14 and swapping the buttons lets a new loan car be added.
                ' UpdateJob then writes the cleared field before the reload, so the reload does
                ' not bring the old loan car back.
                dms.data("Jobcard", 14, 0, 0) = ""
                lblLoanCarInfo.Text = String.Empty
                btnReturnCar.Enabled = False
                btnLoanCar.Enabled = True
                UpdateJob()
                ReloadData()
                dms.RefreshControls()
            End If

            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ReturnLoanCar - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCopyParts_Click(sender As Object, e As EventArgs) Handles btnCopyParts.Click
        Try
            UpdateJob()
            ' The copy form gets value 1 of field 47. The job is saved first and reloaded
            ' afterwards so copied parts appear.
            Dim frm As frmJobCopyParts = New frmJobCopyParts(dms.data("JobCard", 47, 1))
            frm.ShowDialog()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
            ReloadData()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnCopyParts_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnChangeCustomer_Click(sender As Object, e As EventArgs) Handles btnChangeCustomer.Click
        Try
            Dim reg As String = dms.data("Jobcard", 1)
            Dim make As String = dms.data("Jobcard", 2)
            Dim cust As New Customer
            ' SearchCustomer runs with an empty search, and whatever customer it leaves in
            ' CustomerId becomes the transfer target.
            cust.SearchCustomer("")
            changeCustomer(cust)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnChangeCustomer_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub changeCustomer(ByVal newCustomer As Customer)
        Try
            ' The server program gets Jobcard field 1, the chosen customer's id and the user's
            ' staff number. The job is then saved and reloaded to show the new owner.
            Dim transferTo As String = newCustomer.CustomerId
            Dim vehicleReg As String = dms.data("CustomerVehicle", 1)
            dms.CreateRecordOnly("temptransfer")
            dms.data("temptransfer", 1, 0, 0) = dms.data("Jobcard", 1)
            dms.data("temptransfer", 2, 0, 0) = transferTo
            dms.data("temptransfer", 3, 0, 0) = dmsuser.StaffNo
            dms.CallProg("WIN.CUSTOMER.MOVE.VEHICLE", dms.record("temptransfer"))
            UpdateJob()
            ReloadData()
        Catch ex As Exception
            WriteDiagnostics("error")
        End Try
    End Sub

#End Region

#Region "Create Special Order Button"

    Private Sub CreateSpecialOrder()
        ' The parts class is loaded by name and CreateSpecialOrder is called late-bound with the
        ' job number; the job is then saved and reloaded to pick up the order.
        Dim _InstanceObject As Object = Functions.LoadMeByName("DmsParts.dll", "DmsParts.Parts")
        _InstanceObject.CreateSpecialOrder(_jobNo)
        UpdateJob()
        ReloadData()
    End Sub

    Private Sub BtnCreateSpOrder_Click(sender As Object, e As EventArgs) Handles BtnCreateSpOrder.Click
        CreateSpecialOrder()
    End Sub

#End Region

#Region "Wanted at - Update"
    Private Sub DmsTextBox17_DmsUpdated() Handles DmsTextBox17.DmsUpdated
        ' Runs only when a loan car is attached. The loan car's availability is rechecked against
        ' value 1 of field 16 and the new wanted time in field 18, excluding this job.
        If dms.data("JobCard", 14, 1) <> "" Then
            Try
                'Loancar -- Check availability
                dms.CreateRecordOnly("Param")
                dms.CreateRecordOnly("Response")
                dms.data("Param", 1, 0, 0) = dms.data("Jobcard", 16, 1)
                dms.data("Param", 2, 0, 0) = dms.data("Jobcard", 18)
                dms.data("Param", 3, 0, 0) = dms.data("Jobcard", 14, 1)
                dms.data("Param", 4, 0, 0) = _jobNo
                dms.record("Response") = dms.CallProg("WIN.LOANCAR.ISAVALIABLE", dms.record("Param"))
                ' Response field 2 set to "0" means the car is not free. Response field 1 holds
                ' the message, and field 18 is put back to oldWanted so the conflicting time is
                ' not kept.
                If dms.data("Response", 2, 0, 0) = "0" Then
                    clsDmsData.DmsMsgbox(dms.data("Response", 1, 0, 0))
                    dms.data("Jobcard", 18, 0, 0) = oldWanted
                    dms.RefreshControls()
                End If
            Catch ex As Exception
                WriteDiagnostics("frmWorkshopJobProcessing.vb_DmsTextBox17_DmsUpdated - Error: " & ex.Message)
                clsDmsData.DmsMsgbox("Loan car availability could not be checked for the new wanted time: " & ex.Message, MsgBoxStyle.Exclamation, "Loan Car")
            End Try
        End If
    End Sub

#End Region

#Region "Confirm Pre-Check Done"

    Private Sub btnConfirmPreCheck_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnConfirmPreCheck.ItemClick
        ' After the user confirms, the pre-check is recorded on the server under the user's staff
        ' number. The checkbox is ticked on screen before the reload, then job history is
        ' refreshed to show the entry.
        If clsDmsData.DmsMsgbox("Is the pre check completed on this job?", MsgBoxStyle.YesNo, "Confirm Pre Check Done") = vbYes Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _jobNo
            dms.data("tmp", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.CallProg("WIN.WORKS.RECORD.PRECHECK", dms.record("tmp"))
            DmsCheckBox9.Checked = True
            ReloadData()
            PopulateJobHistory()
        End If
    End Sub

#End Region

#Region "Service Tablet"
    Private Sub btnPrintTabletJobCard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintTabletJobCard.ItemClick
        ' The tablet print form gets only the job number and is disposed by the Using block when
        ' it closes.
        Using frm As New frmPrintJobCardTablet(_jobNo)
            frm.ShowDialog()
        End Using
    End Sub

#End Region

    Private Sub BtnEmailJobcardToSign_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnEmailJobcardToSign.ItemClick
        ' The job type is the text before the first dot in value 1 of field 1, for example "S.1"
        ' gives "S". A value with no dot is used whole.
        Dim jobType = dms.data("Jobcard", 1, 1, 0).Split("."c)(0)
        ' Nothing is sent unless the customer record passes CustomerHasAllInfoNeeded. Notes are
        ' refreshed afterwards so whatever the send records there shows on the form.
        If CustomerHasAllInfoNeeded() Then
            JobCard.EmailJobCardToSign(dms, dms.data("Jobcard", 73, 3, 1), dms.data("Jobcard", 45, 0, 0), jobType, dms.data("Jobcard", 47, 0, 0), dmsuser.BranchNo, dmsuser.StaffNo, dmsuser.StaffName, dmsuser.Email)
            populateNotes()
        End If
    End Sub

End Class
