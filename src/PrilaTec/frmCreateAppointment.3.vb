' Holds the request, tab, loan-car and appointment-creation handlers of the appointment form,
' which work on the shared dms records Jobcard, Temp, CustomerDetails and Result. Request dialogs
' rewrite the Jobcard record, and PopulateData rebuilds the request grid from it. btnLoanCar_Click
' stores the chosen vehicle in _locanCar and in the Temp and Jobcard fields, and UpdateLoanCar
' schedules it only once a job number exists. btnCreateAppointment_Click may save edited contact
' details before CreateAppointment sends Jobcard to the server. CreateAppointment then sets
' _JobNo, which the loan-car, alert, document-move and confirmation steps that follow all rely on.
Imports System.IO
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports TalvoTia
Imports JalriTo
Imports DorleVo
Imports DmsManufacturerInterfaces

Partial Public Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

#Region " Request Buttons "
    Private Sub btnAddRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRequest.Click
        Try
            ' Switching to tab 0 raises SelectedPageChanged, where case 0 does nothing, so the
            ' dialog opens from the first page.
            TabControl1.SelectedTabPageIndex = 0
            Dim aForm As New frmCustomerRequest(dms.record("Jobcard"), _SalesAppointment)
            aForm.ShowDialog()
            ' The dialog hands back the whole Jobcard record, which replaces the form's copy, so
            ' edits made in the dialog are kept even when no new request was added.
            dms.record("Jobcard") = aForm.JobCard
            Try
                aForm.Dispose()
                aForm = Nothing
            Catch
            End Try
            PopulateData()
            ' loadAgain is set by btnGotoRequests_Click. Moving to tab 1 here raises
            ' SelectedPageChanged again, which runs the case 1 date logic.
            If loadAgain Then
                TabControl1.SelectedTabPageIndex = 1
                loadAgain = False
            End If

        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnAddRequest_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateData()
        Try
            Dim i As Integer
            Dim RowCount = dms.Dcount("Jobcard", 5)
            ' When field 5 holds no requests but field 8 has text, field 8 is copied into field 5
            ' and then counted again. With no requests in either field the grid is left empty.
            If RowCount = 0 And dms.data("Jobcard", 8) <> "" Then
                dms.data("Jobcard", 5) = dms.data("Jobcard", 8)
                RowCount = dms.Dcount("Jobcard", 5)
            End If
            With tblRequests
                .ClearTable()
                .Cols = 1
                .colHeaderDesc(1) = "Description"
                ' The table has one column, sized to the table width less 20.
                .ColWidth(1) = .Width - 20
                For i = 1 To RowCount
                    ' Each value of Jobcard field 5 becomes one grid row, in stored order.
                    .AddRow({dms.data("Jobcard", 5, i)})
                Next
            End With
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_PopulateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnGotoRequests_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGotoRequests.Click
        Try
            ' loadAgain stays set until btnAddRequest_Click next gets past PopulateData. If field
            ' 7 is already filled, no dialog opens here.
            loadAgain = True
            If dms.data("Jobcard", 7) = "" Then
                btnAddRequest_Click(sender, e)
            End If
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnGotoRequests_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged

        Try
            Select Case TabControl1.SelectedTabPageIndex
                Case 1
                    ' With a preset _date, the first value of field 16 takes the date and its
                    ' second value takes 1, and fields 18 and 17 take the date and time.
                    If _date <> "" Then
                        dms.dataDate("Jobcard", 16, 1) = _date
                        dms.data("Jobcard", 16, 2) = 1
                        dms.dataDate("Jobcard", 18) = _date
                        dms.dataTime("Jobcard", 17) = _time
                        ' Field 19 is the numeric start time in field 17 plus the sum of field 9
                        ' times 3600. A field 9 total of 1.5 adds 5400 to the start value.
                        dms.data("Jobcard", 19) = dms.datanumeric("Jobcard", 17) + (dms.sumdata("Jobcard", 9) * 60 * 60)
                    End If
                    If dms.data("Jobcard", 16) = "" Then
                        ' When field 16 is still empty, btnDiary's Click handler runs through
                        ' PerformClick.
                        btnDiary.PerformClick()
                    End If
                Case 2
                    If dms.data("Jobcard", 7) = "" Then
                        ' btnAddRequest_Click sets the tab back to 0, so this handler runs again
                        ' with case 0 while the request dialog is shown.
                        btnAddRequest_Click(sender, e)
                    End If
                Case 0
            End Select

        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_TabControl1_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblRequests_RowSelected(ByVal RowNo As Integer) Handles tblRequests.RowSelected
        Try
            ' The clicked row number is passed in place of _SalesAppointment. As with adding, the
            ' returned JobCard replaces the record and the grid is rebuilt.
            Dim aform As New frmCustomerRequest(dms.record("Jobcard"), RowNo)
            aform.ShowDialog()
            dms.record("Jobcard") = aform.JobCard
            Try
                aform.Dispose()
                aform = Nothing
            Catch
            End Try
            PopulateData()
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_tblRequests_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoanCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoanCar.Click
        Try

            ' The calendar gets the appointment date from the first value of field 16, plus fields
            ' 18, 17 and 19.
            Dim aform = New frmLoanCarCalendar(dms.data("Jobcard", 16, 1), dms.data("Jobcard", 18), dms.data("Jobcard", 17), dms.data("Jobcard", 19))
            aform.ApptTime = dms.dataTime("Jobcard", 17).ToString()
            aform.ShowDialog()
            ' Any result other than OK returns early and leaves the existing loan-car fields as
            ' they are.
            If aform.DialogResult <> Windows.Forms.DialogResult.OK Then
                Try : aform.Dispose() : aform = Nothing : Catch : End Try
                Exit Sub
            End If
            _locanCar = aform.SelectedVehicle
            _loanCarDateTime = aform.SelectedDateTime
            ' The vehicle array is read from index 0 to 7, so it needs at least 8 items. A shorter
            ' array clears field 14 and re-enables btnLoanCar. A Nothing array throws here, and
            ' the outer Catch logs it.
            If _locanCar.Length > 7 Then
                ' Temp fields 3 to 5 each join two items: 1 with 2, 3 with 4, and 5 with 6. A
                ' non-empty Temp field 3 is what UpdateLoanCar later checks.
                dms.data("Temp", 3) = _locanCar(1) & " " & _locanCar(2)
                dms.data("Temp", 4) = _locanCar(3) & " " & _locanCar(4)
                dms.data("Temp", 5) = _locanCar(5) & " " & _locanCar(6)
                dms.data("Temp", 6) = _locanCar(7)
                dms.data("Jobcard", 14, 1) = _locanCar(0)
                ' A returned date/time array fills values 27 to 30 of field 14 from its first four
                ' items. Without one, vehicle items 3 to 6 are used instead.
                If _loanCarDateTime IsNot Nothing AndAlso _loanCarDateTime.Length > 0 Then
                    dms.data("Jobcard", 14, 27) = _loanCarDateTime(0)
                    dms.data("Jobcard", 14, 28) = _loanCarDateTime(1)
                    dms.data("Jobcard", 14, 29) = _loanCarDateTime(2)
                    dms.data("Jobcard", 14, 30) = _loanCarDateTime(3)
                Else
                    dms.data("Jobcard", 14, 27) = _locanCar(3)
                    dms.data("Jobcard", 14, 28) = _locanCar(4)
                    dms.data("Jobcard", 14, 29) = _locanCar(5)
                    dms.data("Jobcard", 14, 30) = _locanCar(6)
                End If
                btnRemoveLoanCar.Enabled = True
                btnLoanCar.Enabled = False
                dms.RefreshControls()
            Else
                dms.data("Jobcard", 14) = String.Empty
                btnRemoveLoanCar.Enabled = False
                btnLoanCar.Enabled = True
            End If
            Try
                aform.Dispose()
                aform = Nothing
            Catch
            End Try
            btnCreateAppointment.Focus()
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnLoanCar_Click - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region " Common "
    Private Sub btnCreateAppointment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateAppointment.Click
        Try
            ' The two text boxes are compared with the first and second values of CustomerDetails
            ' field 22. If the user answers No, the edits are dropped but the appointment is still
            ' created.
            If DmsTextBox21.Text <> dms.data("CustomerDetails", 22, 1) Or DmsTextBox22.Text <> dms.data("CustomerDetails", 22, 2) Then
                If MessageBox.Show("Changes have been made to the customers Email Or Phone Number. Do you want to proceed with the changes made?", "Review Customer Details?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    dms.data("CustomerDetails", 22, 1) = DmsTextBox21.Text
                    dms.data("Jobcard", 29, 1) = DmsTextBox21.Text
                    dms.data("Jobcard", 29, 2) = DmsTextBox22.Text
                    dms.data("CustomerDetails", 22, 2) = DmsTextBox22.Text

                    ' The values copied from Jobcard field 29 go into CustomerDataSpecial, which
                    ' is written back at once, before any job exists.
                    dms.data("CustomerDataSpecial", 4, 3, 1) = dms.data("JobCard", 29, 1)
                    dms.data("CustomerDataSpecial", 4, 5, 1) = dms.data("JobCard", 29, 2)
                    dms.WriteRecord("CustomerDataSpecial")
                End If

            End If

            ' Value 12 of CustomerDetails field 6 is copied into Jobcard field 145 before the
            ' record is sent to the server.
            dms.data("Jobcard", 145) = dms.data("CustomerDetails", 6, 12)
            CreateAppointment()

        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnCreateAppointment_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub CreateAppointment()
        Try
            ' CheckMOTCount runs once for each request whose text is exactly "Due for MOT". A
            ' False result stops the process before anything is sent to the server.
            Dim iCount = dms.Dcount("Jobcard", 5)
            For i = 1 To iCount
                If dms.data("Jobcard", 5, i) = "Due for MOT" Then
                    Dim CheckMOTResult As Boolean = CheckMOTCount()
                    If CheckMOTResult = False Then
                        clsDmsData.DmsMsgbox("This MOT request wll take you over the daily MOT limit. Please book in for another date.")
                        Exit Sub
                    End If
                End If
            Next
            ''--End of MOT Interrupt--''

            ''--Creating appointment--''
            dms.data("Jobcard", 4) = _BranchNo
            ' A fresh Result record is created first, then overwritten by the reply from the
            ' server program. Field 1 is "1" on success, and field 2 holds the error text
            ' otherwise.
            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            Dim s = dms.record("Jobcard").StringVal.Split(clsDmsData.AM)
            dms.record("Result") = dms.CallProg("WIN.WORKS.CREATE.APPOINTMENT", dms.record("Jobcard"))
            s = dms.record("Result").StringVal.Split(clsDmsData.AM)
            If dms.data("Result", 1) <> "1" Then
                clsDmsData.DmsMsgbox("Error creating job card - " & vbCrLf & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Create Appointment")
                Exit Sub
            End If
            ''--End of creating appointment--''

            ''--Send Digital Video Checklist to a Ford Job--''
            If TalvoTia.frmDmsBase.dmsuser.HasLicence("Ford") Then 'ford cat and dash
                ' For users holding the licence checked above, the branch, staff number, new job
                ' number, the first value of Jobcard field 1 and the hex-encoded server name are
                ' sent to the session program.
                dms.CreateRecordOnly("ecat")
                dms.CreateRecordOnly("sessionid")
                dms.data("ecat", 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
                dms.data("ecat", 2) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.data("ecat", 3) = dms.data("Result", 3, 1)
                dms.data("ecat", 4) = dms.data("JobCard", 1, 1)
                dms.data("ecat", 5) = EncodeServerName(dms.ServerName)
                dms.record("sessionid") = dms.CallProg("WIN.WORKS.ECAT.SESSION", dms.record("ecat"))
            End If
            ''--End of Send Digital Video Checklist to a Ford Job--''

            If _RebookJob = False And _Mot = False Then
                ' The confirmation dialog is skipped for rebooked jobs and for MOT mode.
                Dim aForm2 As New frmConfirmAppointmentDialog(dms.record("Result"))
                aForm2.ShowDialog()
                Try
                    aForm2.Dispose()
                    aForm2 = Nothing
                Catch
                End Try
            End If

            ' _JobNo must be set before UpdateLoanCar, the alert update and MoveTempFilesToJob,
            ' because all three send it to the server.
            _JobNo = dms.data("Result", 3)
            AuthoriseSelectedVhcLines()
            UpdateLoanCar()

            ''--Alert level--''

            If _serviceAlertRequests <> "" Then
                dms.CreateRecordOnly("alertsupdate")
                dms.CreateRecordOnly("alertstemp")
                dms.data("alertsupdate", 1) = _JobNo
                dms.data("alertsupdate", 2) = _serviceAlertRequests
                dms.record("alertstemp") = dms.CallProg("WIN.WORKS.UPDATE.CONTRACT.MAINT", dms.record("alertsupdate"))
            End If

            ''--End of alert level--''

            Try
                ' A failed document move is logged on its own, so the form still completes and the
                ' confirmations are still sent.
                MoveTempFilesToJob(_DocID, _JobNo)
            Catch ex As Exception
                WriteDiagnostics("CreateAppointment: MoveTempFilesToJob failed - " & ex.Message)
            End Try

            ' DialogResult is set and the form hidden before the confirmations are sent. Close
            ' then raises FormClosed, which runs DeleteTempFiles again.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
            SendEmailConfirmation()
            SendSmsConfirmation()
            Me.Close()
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub AuthoriseSelectedVhcLines()

        ' Each pending line gets its own request and Try block, so one failed authorisation is
        ' logged and the remaining lines are still sent.
        For Each line As VhcOutstandingLine In _pendingVhcAuthLines
            Try
                ' A fresh record for each line stops the previous reply's fields from going into
                ' the next request.
                dms.createrecordonly("authVHC")

                dms.data("authVHC", 1, 0) = line.JobNo            ' Job number
                dms.data("authVHC", 3, 0) = "0"                   ' ConsellationPrice (always 0)
                dms.data("authVHC", 4, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo    ' Staff
                dms.data("authVHC", 5, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo   ' Works Branch
                dms.data("authVHC", 6, 0) = line.LineIndex        ' VHC Index Selected

                dms.record("authVHC") = dms.CallProg("WIN.WORKS.AUTHO.VHC", dms.record("authVHC"))

                ' Response byte: 1 = success, 2 = error/no authorisation
                If dms.data("authVHC", 1) <> "1" Then
                    WriteDiagnostics("AuthoriseSelectedVhcLines: failed to authorise job " & line.JobNo & " line " & line.LineIndex & " - " & dms.data("authVHC", 2))
                End If
            Catch ex As Exception
                WriteDiagnostics("AuthoriseSelectedVhcLines: error authorising job " & line.JobNo & " line " & line.LineIndex & " - " & ex.Message)
            End Try
        Next
    End Sub

    Private Sub MoveTempFilesToJob(tempID As String, newJobId As String)
        ' Nothing moves when either ID is blank, or when both IDs are equal ignoring case, for
        ' example "ab1" and "AB1".
        If String.IsNullOrWhiteSpace(tempID) OrElse String.IsNullOrWhiteSpace(newJobId) Then Return
        If String.Equals(tempID, newJobId, StringComparison.OrdinalIgnoreCase) Then Return

        Dim sourceLib As New NewFileLibrary()
        sourceLib.ID = tempID
        sourceLib.Type = "4"
        dms.CreateRecordOnly("TmpDocList")
        ' Each entry of the list from the temporary library holds a stored file path as value 1
        ' and a title as value 2. A list with no entries returns before the target library is
        ' created.
        dms.record("TmpDocList").StringVal = sourceLib.GetList()
        Dim tmpDocCount As Integer = dms.Dcount("TmpDocList", 0)
        If tmpDocCount = 0 Then Return

        Dim targetLib As New NewFileLibrary()
        targetLib.ID = newJobId
        targetLib.Type = "4"
        For i As Integer = 1 To tmpDocCount
            Dim sourceFolder As String = dms.data("TmpDocList", i, 1)
            Dim docTitle As String = dms.data("TmpDocList", i, 2)
            If String.IsNullOrWhiteSpace(sourceFolder) Then Continue For

            Try
                Dim blob() As Byte = dms.ReadFile(sourceFolder)
                Dim extension As String = Path.GetExtension(sourceFolder)
                ' Each file is written to a uniquely named local file that keeps the source
                ' extension, so AddFile sees the right type. The local copy is deleted after it is
                ' added.
                Dim tempFilePath As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
                Using fs As New FileStream(tempFilePath, FileMode.Create, FileAccess.Write)
                    fs.Write(blob, 0, blob.Length)
                End Using
                targetLib.AddFile(tempFilePath, docTitle, False)
                If File.Exists(tempFilePath) Then File.Delete(tempFilePath)
            Catch ex As Exception
                WriteDiagnostics(String.Format("MoveTempFilesToJob: failed to move '{0}' - {1}", sourceFolder, ex.Message))
            End Try
        Next

        ' The staff member's temporary library is cleared once every entry has been tried.
        DeleteTempFiles()

        dms.CreateRecordOnly("Docs")
        dms.record("Docs").StringVal = targetLib.GetList()
        Dim docCount As Integer = dms.Dcount("Docs", 0)
        ' Field 162 is cleared and refilled from the target library's full list, so it ends up
        ' holding every document on the job, not just the moved ones.
        dms.data("Jobcard", 162, 0) = ""
        For i As Integer = 1 To docCount
            dms.data("Jobcard", 162, i) = dms.data("Docs", i, 1)
        Next
    End Sub

    Private Sub frmCreateAppointment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        DeleteTempFiles()
    End Sub

    Private Sub DeleteTempFiles()
        Try
            dms.CreateRecordOnly("DelTemp")
            ' The library key is "4.Temp_" plus the staff number, which ties it to the type "4"
            ' libraries used above. Any error is ignored, so closing the form cannot fail here.
            dms.data("DelTemp", 1) = "4.Temp_" & TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.CallProg("DELETE.APPOINTMENT.TEMP.LIB", dms.record("DelTemp"))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each character becomes the hex form of its Asc code, joined with no separator. For example,
    ''' "db1" gives 64, 62 and 31, which makes "646231". A Nothing input returns the error text
    ''' instead.
    ''' </summary>
    Private Function EncodeServerName(ByVal Unencoded As String) As String
        Dim count As Integer
        Dim s As String = String.Empty
        Dim temp As String
        Try

            count = Unencoded.Length
            For i = 1 To count
                temp = Hex(Asc(Unencoded.Substring(i - 1, 1)))
                s += temp
            Next i
            Return s
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
            Return "Error: " & ex.Message
        End Try


    End Function
#End Region

#Region "Loan Car"
    Private Sub UpdateLoanCar()
        Try
            ' An empty Temp field 3 means no vehicle is held, so field 14 is cleared and no
            ' scheduling call is made.
            If dms.data("Temp", 3) = "" Then
                dms.data("Jobcard", 14) = ""
                Exit Sub
            End If
            If dms.RecordExists("loancar") = False Then
                dms.CreateRecordOnly("loancar")
            End If
            If dms.RecordExists("loancarRes") = False Then
                dms.CreateRecordOnly("loancarRes")
            End If

            ' The request starts as the joined vehicle items with the job number added at the end,
            ' so an 8-item selection puts the job number in field 9. The steps that follow then
            ' set fields 4 to 7 from values 27 to 30 of Jobcard field 14.
            Dim s = (String.Join(clsDmsData.AM, _locanCar)) & clsDmsData.AM & _JobNo

            dms.record("loancar").StringVal = s
            dms.data("loancar", 9) = _JobNo
            dms.data("loancar", 4) = dms.data("Jobcard", 14, 27)
            dms.data("loancar", 5) = dms.data("Jobcard", 14, 28)
            dms.data("loancar", 6) = dms.data("Jobcard", 14, 29)
            dms.data("loancar", 7) = dms.data("Jobcard", 14, 30)
            dms.data("loancar", 11) = "0"
            dms.record("loancarRes") = dms.CallProg("WIN.LOANCARS.SCHEDULING.UPDATE", dms.record("loancar"))
            ' Only a reply of "0" in field 1 is treated as a failure and shown to the user.
            If dms.data("loancarRes", 1) = "0" Then
                clsDmsData.DmsMsgbox("Error scheduling loan car: " & dms.data("loancarRes", 2), MsgBoxStyle.Exclamation, "Loan Car")
            End If
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_UpdateLoanCar - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Email Sending"
    Private Sub SendEmailConfirmation()
        Try
            ' The email is sent only when value 2 of JobCard field 28 is "1".
            If dms.data("JobCard", 28, 2) = "1" Then
                ' The template is read from a PARAMETERS record keyed by branch. Its value 1 is
                ' the body, with {…} placeholders replaced one after another, and its field 2 is
                ' passed on as send field 5.
                dms.createrecord("EmailText", "PARAMETERS", "WORKS.APPOINTMENT.EMAIL." & _BranchNo, clsDmsData.ReadAction.ReadRecord)
                Dim strMessage = dms.data("EmailText", 1, 0)
                strMessage = TextReplace(strMessage, "{Reg}", dms.data("JobCard", 2))
                strMessage = TextReplace(strMessage, "{Make}", dms.data("CustomerDetails", 6, 1))
                strMessage = TextReplace(strMessage, "{Model}", dms.data("CustomerDetails", 6, 2))
                strMessage = TextReplace(strMessage, "{JobNo}", JobNo)
                strMessage = TextReplace(strMessage, "{JobDate}", dms.dataDate("JobCard", 16, 1))
                strMessage = TextReplace(strMessage, "{JobTime}", dms.dataTime("JobCard", 17, 1))
                strMessage = TextReplace(strMessage, "{Name}", dms.data("CustomerDetails", 14))
                strMessage = TextReplace(strMessage, "{From}", TalvoTia.frmDmsBase.dmsuser.StaffName)

                dms.CreateRecordOnly("send")
                ' The recipient name comes from CustomerDetails field 14 and the address from
                ' value 2 of JobCard field 29. The sender's name and email come from the logged-in
                ' user.
                dms.data("send", 1) = dms.data("CustomerDetails", 14)
                dms.data("send", 2) = dms.data("JobCard", 29, 2)
                dms.data("send", 3) = TalvoTia.frmDmsBase.dmsuser.StaffName
                dms.data("send", 4) = TalvoTia.frmDmsBase.dmsuser.Email
                dms.data("send", 5) = dms.data("EmailText", 2)
                dms.data("send", 7, 1) = "1"
                dms.data("send", 8, 2) = _JobNo
                dms.data("send", 8, 7) = dms.data("JobCard", 1)
                dms.data("send", 10) = strMessage
                dms.CallProg("WIN.SEND.HTML.EMAIL", dms.record("send"))
            End If
        Catch ex As System.Exception
            WriteDiagnostics("frmCreateAppointment.vb_SendEmailConfirmation - Error: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
