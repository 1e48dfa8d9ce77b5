' Drives a touch-screen wizard that releases one workshop job. The constructor loads the job into
' the "Jobcard" record and seeds a "Release" record. The Load handler fills that record from the
' WIN.WORKS.RELEASE.INFO call and decides whether the MOT and loan car tabs apply. Next and Prev
' walk the tabs in a fixed order, and the flags they set decide which buttons show. The Release
' button checks the service-event, date and loan car rules, then sends "Release" to
' WIN.WORKS.RELEASE.JOB and closes with OK only when that call reports "1".
Imports DorleVo
Imports DevExpress.XtraBars
Imports Navigator.Core.Common
Imports DmsObjects
Imports TalvoTia
Imports EvlaTo
Public Class frmDigitalReleaseJob
    Inherits frmDmsBaseTouch

    ''' <summary>
    ''' Job number passed to the constructor; it is sent to the server and shown in the release tab
    ''' caption.
    ''' </summary>
    Private _jobNo As String
    ''' <summary>
    ''' Set by GetNextPage when the Release tab is reached, so BtnNext_Click hides the Next button.
    ''' </summary>
    Private _end As Boolean = False
    ''' <summary>
    ''' Set by GetPrevPage when the first visible tab is reached, so BtnPrev_Click hides the Prev
    ''' button.
    ''' </summary>
    Private _start As Boolean = False
    ''' <summary>
    ''' Created in the Load handler only when Jobcard field 14 (value 1) is non-blank, so it is
    ''' Nothing for jobs without that value.
    ''' </summary>
    Private _loanCar As LoanCarRelease
    ''' <summary>
    ''' Set in the Load handler when Jobcard field 145 is above zero; it adds the MOT tab to the
    ''' Next/Prev route.
    ''' </summary>
    Private _showMot As Boolean = False
    ''' <summary>
    ''' Becomes True once any event checkbox or DmsTextBoxTablet2 changes, and never resets; Next
    ''' and Release stay blocked on matching jobs until it is set.
    ''' </summary>
    Private _vwEventChanged As Boolean = False
    ''' <summary>
    ''' Same test as the make-prefix licence checks in BtnNext_Click and BtnRelease_Click, computed
    ''' once here and used only by GetPrevPage.
    ''' </summary>
    Private _isVw As Boolean = False


    Public Sub New(ByVal jobNo As String)
        InitializeComponent()
        ' dms and dmsuser are assigned here so the rest of the form can use them.
        dms = New clsDmsData
        dmsuser = New DmsObjects.User(False)
        _jobNo = jobNo
        ' Field 1 of the "Temp" record carries the job number into WIN.WORKS.SCREEN.DATA, and the
        ' record that call returns becomes "Jobcard", which every later method reads.
        dms.CreateRecordOnly("Jobcard")
        dms.CreateRecordOnly("Temp")
        dms.set_data("Temp", 1, 0, 0, _jobNo)
        dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("Temp")))

        dms.CreateRecordOnly("Release")
        ' Release field 1 is copied from Jobcard field 47, the same value the Load handler and the
        ' printed separator use to identify the job.
        dms.set_data("Release", 1, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
        dms.set_data("Release", 3, 0, 0, dmsuser.BranchNo)
        dms.set_data("Release", 4, 0, 0, "0")
        dms.set_data("Release", 14, 0, 0, dmsuser.StaffNo)
        tbRelease.Text = "Release Job #" & _jobNo
        ' The make is upper-cased before the prefix tests, so a lower-case make still matches.
        ' When no prefix matches, or the licence is missing, the events tab is hidden and the
        ' wizard starts on the monies tab.
        If (dmsuser.HasLicence("Volkswagen") AndAlso (dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("VOLK") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("AUD") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SEAT") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SKOD") = True)) Then
            _isVw = True
            tabReleaseJob.SelectedTabPage = tbVwEvents
        Else
            tbVwEvents.PageVisible = False
            tabReleaseJob.SelectedTabPage = tbMonies
        End If
    End Sub
    ''' <summary>
    ''' Returns True when the job has no loan car or the loan car record does not exist. Any
    ''' exception inside the Try returns False.
    ''' </summary>
    Private Function ValidateLoanCar() As Boolean
        Dim validLoanCar As Boolean = True
        Dim missing As String = String.Empty

        Try
            ' The non-blank test on Jobcard field 14 is the same one the Load handler used before
            ' creating _loanCar.
            If Not dms.get_data("Jobcard", 14, 1, 0) = "" Then

                If _loanCar.RecordExists Then
                    ' Each blank field is appended with a comma separator; for example, a blank
                    ' mileage and a blank return time give "Mileage, Return Time".
                    If dms.get_data("loancar", 2, 0, 0) = String.Empty Then missing = "Mileage"
                    If dms.get_data("loancar", 3, 0, 0) = String.Empty Then
                        If (missing <> "") Then missing += ", "
                        missing += "Return Date"
                    End If
                    If dms.get_data("loancar", 4, 0, 0) = String.Empty Then
                        If (missing <> "") Then missing += ", "
                        missing += "Return Time"
                    End If
                    If missing.Length > 0 Then
                        validLoanCar = False
                        clsDmsData.DmsMsgbox("Please ensure the following loan car fields have been entered:" & Environment.NewLine & Environment.NewLine & missing, MsgBoxStyle.Exclamation, "Loan Car Fields")
                    Else
                        ' The loan car is written to the server here, before the release call. A
                        ' later failure in BtnRelease_Click leaves this update in place.
                        _loanCar.Mileage = dms.get_data("loancar", 2, 0, 0)
                        _loanCar.ReturnDate = dms.get_dataDate("loancar", 3, 0, 0)
                        _loanCar.ReturnTime = dms.get_dataTime("loancar", 4, 0, 0)
                        _loanCar.Notes = dms.get_data("loancar", 5, 0, 0).Replace("£", clsDmsData.SVM)
                        _loanCar.UpdateServer()
                    End If
                End If
            End If
        Catch ex As Exception
            validLoanCar = False
            WriteDiagnostics("ValidateLoanCar - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Loan car details could not be saved:" & Environment.NewLine & Environment.NewLine & ex.Message, MsgBoxStyle.Exclamation, "Loan Car Fields")
        End Try
        Return validLoanCar
    End Function
    Private Sub GetNotes()
        ' Using disposes the notes dialog after ShowDialog returns. The dialog needs _loanCar to
        ' be set, which happens only in the Load handler.
        Using notes As New frmLoanCarsNotesTablet With {.CarId = _loanCar.CarId}
            notes.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Forward route: events, monies, marketing, then loan (if Jobcard field 14 is non-blank), then
    ''' MOT (if _showMot), then release. _end is True only on the release tab.
    ''' </summary>
    Private Sub GetNextPage()

        Try
            Select Case tabReleaseJob.SelectedTabPage.Name
                Case "tbVwEvents"
                    _end = False
                    tabReleaseJob.SelectedTabPage = tbMonies
                Case "tbMonies"
                    _end = False
                    tabReleaseJob.SelectedTabPage = tbMarketing
                Case "tbMarketing"
                    _end = False
                    ' Tabs that do not apply are skipped. A job with no loan car value and no MOT
                    ' goes straight from marketing to release.
                    If Not dms.get_data("Jobcard", 14, 1, 0) = "" Then
                        tabReleaseJob.SelectedTabPage = tbLoan
                    ElseIf _showMot Then
                        tabReleaseJob.SelectedTabPage = tbMotInfo
                    Else
                        _end = True
                        tabReleaseJob.SelectedTabPage = tbRelease
                    End If
                Case "tbLoan"
                    _end = False
                    If _showMot Then
                        tabReleaseJob.SelectedTabPage = tbMotInfo
                    Else
                        _end = True
                        tabReleaseJob.SelectedTabPage = tbRelease
                    End If
                Case "tbMotInfo"
                    _end = True
                    tabReleaseJob.SelectedTabPage = tbRelease
            End Select
        Catch ex As Exception
            WriteDiagnostics("getNextPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of GetNextPage using the same skip rules. _start marks the first tab for this job:
    ''' the monies tab when the events tab is hidden, otherwise the events tab.
    ''' </summary>
    Private Sub GetPrevPage()
        Try
            Select Case tabReleaseJob.SelectedTabPage.Name

                Case "tbMonies"
                    _start = True
                    tabReleaseJob.SelectedTabPage = tbVwEvents
                Case "tbMarketing"
                    If _isVw Then
                        _start = False
                    Else
                        _start = True
                    End If
                    tabReleaseJob.SelectedTabPage = tbMonies
                Case "tbLoan"
                    _start = False
                    tabReleaseJob.SelectedTabPage = tbMarketing

                Case "tbMotInfo"
                    _start = False
                    If Not dms.get_data("Jobcard", 14, 1, 0) = "" Then
                        tabReleaseJob.SelectedTabPage = tbLoan
                    Else
                        tabReleaseJob.SelectedTabPage = tbMarketing
                    End If
                Case "tbRelease"
                    _start = False
                    If _showMot Then
                        tabReleaseJob.SelectedTabPage = tbMotInfo
                    Else
                        If Not dms.get_data("Jobcard", 14, 1, 0) = "" Then
                            tabReleaseJob.SelectedTabPage = tbLoan
                        Else
                            tabReleaseJob.SelectedTabPage = tbMarketing
                        End If
                    End If
            End Select
        Catch ex As Exception
            WriteDiagnostics("getPrevPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Sends the current "Jobcard" record to WIN.WORKS.UPDATE.JOB.DATA and ignores what the call
    ''' returns. Errors only reach the diagnostics log.
    ''' </summary>
    Private Sub UpdateJobData()

        Try
            dms.CreateRecordOnly("Result")
            dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.get_record("Jobcard"))

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_WriteJob - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub FrmDigitalReleaseJob_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("Resultbak")
            ' The job identifier from Jobcard field 47 goes into a scratch record, and the
            ' server's reply is kept in "Result", which TxtMotExpiry_DmsUpdated later uses to
            ' restore the MOT date.
            dms.set_data("Resultbak", 1, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
            dms.set_record("Result", dms.CallProg("WIN.WORKS.RELEASE.INFO", dms.get_record("Resultbak")))
            dms.set_data("Release", 5, 0, 0, dms.get_data("Result", 3, 0, 0))
            dms.set_data("Release", 9, 0, 0, dms.get_data("Result", 2, 0, 0))
            dms.set_data("Release", 2, 0, 0, dms.get_data("Jobcard", 24, 0, 0))
            ' A blank amount from the server is treated as account payment. The amount box becomes
            ' a disabled string field that shows "Paid by Account", and the payment control is
            ' disabled.
            If dms.get_data("Release", 9, 0, 0) = "" Then
                txtAmountToCollect.Type = DmsTextBoxTablet.DataType.[String]
                txtAmountToCollect.Enabled = False
                dms.set_data("Release", 9, 0, 0, "Paid by Account")
                DmsPaymentMethod1.Enabled = False
            Else
                DmsPaymentMethod1.InvoiceTotal = dms.get_datamr2("Release", 9, 0, 0)
            End If
            dms.set_data("Release", 11, 0, 0, dms.get_data("Jobcard", 146, 0, 0))
            dms.set_data("Release", 12, 0, 0, dms.get_data("Result", 12, 0, 0))
            dms.set_data("Release", 13, 0, 0, dms.get_data("Jobcard", 148, 0, 0))
            dms.set_data("Release", 18, 0, 0, dms.get_data("Result", 13, 0, 0))
            If dms.get_data("Result", 11, 0, 0) <> "" Then
                ' Available and allocated points both start at the server value. CInt throws on a
                ' non-numeric value, and the Catch then skips the MOT and loan car setup below.
                DmsPaymentMethod1.LoyaltyPointsAvailable = CInt(dms.get_data("Result", 11, 0, 0))
                DmsPaymentMethod1.LoyaltyPointsAllocated = CInt(dms.get_data("Result", 11, 0, 0))
            End If

            If dms.get_datanumeric("Jobcard", 145, 0, 0) > 0 Then
                _showMot = True
                tbMotInfo.PageVisible = True
                ' The default MOT date is 365 added to clsDmsData.Date, and it is used only when
                ' the server supplied none.
                If dms.get_data("Release", 12, 0, 0) = "" Then
                    dms.set_datanumeric("Release", 12, 0, 0, clsDmsData.Date + 365)
                End If

            End If

            If Not dms.get_data("Jobcard", 14, 1, 0) = "" Then
                _loanCar = New LoanCarRelease(dms.get_data("Jobcard", 14, 1, 0), dms.get_data("Jobcard", 47, 0, 0), dms)
                ' The loan tab is shown only when the loan car record exists, and the return date
                ' and time default to now. ValidateLoanCar then sees them as filled unless the
                ' user clears them.
                If _loanCar.RecordExists Then
                    tbLoan.PageVisible = True
                    dms.set_data("loancar", 1, 0, 0, _loanCar.VehicleDescription)
                    dms.set_dataDate("loancar", 3, 0, 0, DateTime.Now.ToShortDateString)
                    dms.set_dataTime("loancar", 4, 0, 0, DateTime.Now.ToShortTimeString)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("FrmDigitalReleaseJob_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub FrmVolksWagenReception_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A second handler on the same Load event; it shows txtNoVms only for users with privilege
        ' "1061".
        txtNoVms.Visible = dmsuser.HasPrivilege("1061")
    End Sub

    ''' <summary>
    ''' All listed checkboxes share this handler, and any change, including unchecking, counts as a
    ''' filled event.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckChanged() Handles DmsCheckBox1.CheckChanged, DmsCheckBox14.CheckChanged, DmsCheckBox15.CheckChanged, DmsCheckBox16.CheckChanged, DmsCheckBox17.CheckChanged, DmsCheckBox18.CheckChanged, DmsCheckBox19.CheckChanged, DmsCheckBox2.CheckChanged, DmsCheckBox20.CheckChanged, DmsCheckBox21.CheckChanged, DmsCheckBox22.CheckChanged, DmsCheckBox23.CheckChanged, DmsCheckBox24.CheckChanged, DmsCheckBox25.CheckChanged, DmsCheckBox26.CheckChanged, DmsCheckBox27.CheckChanged, DmsCheckBox28.CheckChanged, DmsCheckBox29.CheckChanged, DmsCheckBox3.CheckChanged, DmsCheckBox30.CheckChanged, DmsCheckBox31.CheckChanged, DmsCheckBox32.CheckChanged, DmsCheckBox33.CheckChanged, DmsCheckBox34.CheckChanged, DmsCheckBox35.CheckChanged, DmsCheckBox36.CheckChanged, DmsCheckBox37.CheckChanged, DmsCheckBox38.CheckChanged, DmsCheckBox39.CheckChanged, DmsCheckBox4.CheckChanged, DmsCheckBox40.CheckChanged, DmsCheckBox41.CheckChanged, DmsCheckBox5.CheckChanged, DmsCheckBox6.CheckChanged, DmsCheckBox7.CheckChanged, DmsCheckBox8.CheckChanged
        _vwEventChanged = True

    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBoxTablet2.DmsUpdated

        _vwEventChanged = True

    End Sub

    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Try

            ' The event rule applies only when leaving the events tab. On other tabs, Next goes
            ' straight to GetNextPage.
            If (tabReleaseJob.SelectedTabPage.Name = "tbVwEvents") AndAlso dmsuser.HasLicence("Volkswagen") AndAlso (dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("VOLK") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("AUD") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SEAT") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SKOD") = True) Then
                If Not _vwEventChanged Then
                    clsDmsData.DmsMsgbox("No VW Service Event Filled!", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
            End If

            GetNextPage()
            ' Next is hidden only on the release tab. Prev always becomes visible after a forward
            ' move.
            If _end Then
                btnNext.Visible = False
            Else
                btnNext.Visible = True
            End If
            btnPrev.Visible = True
        Catch ex As Exception
            WriteDiagnostics("frmDigitalAcceptJob_btnNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        Try
            GetPrevPage()
            If _start Then
                btnPrev.Visible = False
            Else
                btnPrev.Visible = True
            End If
            btnNext.Visible = True

        Catch ex As Exception
            WriteDiagnostics("frmDigitalAcceptJob_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDigitalAcceptJob_BtnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub BtnRelease_Click(sender As Object, e As EventArgs) Handles btnRelease.Click
        Try
            If (dmsuser.HasLicence("Volkswagen") AndAlso (dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("VOLK") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("AUD") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SEAT") = True Or dms.get_data("JobCard", 46, 0, 0).ToUpper.StartsWith("SKOD") = True)) Then
                If Not _vwEventChanged Then
                    clsDmsData.DmsMsgbox("No VW Service Event Filled!", MsgBoxStyle.OkOnly, "")
                    tabReleaseJob.SelectedTabPage = tbVwEvents
                    Exit Sub
                End If
            End If
            ' A date counts as historical only when its field is non-blank and its number is below
            ' clsDmsData.Date. Answering No stops the release, and Yes lets it continue.
            If (dms.get_datanumeric("Release", 5, 0, 0) < clsDmsData.Date And dms.get_data("Release", 5, 0, 0) <> "") Or (dms.get_datanumeric("Release", 12, 0, 0) < clsDmsData.Date And dms.get_data("Release", 12, 0, 0) <> "") Then
                If clsDmsData.DmsMsgbox("Next Service or MOT date is historical! Continue?", MsgBoxStyle.YesNo, "Check Service & MOT Date") = MsgBoxResult.No Then Exit Sub
            End If
            ' ValidateLoanCar shows its own message on failure, so this line simply stops.
            If Not ValidateLoanCar() Then Exit Sub
            ' The payment control's customer and loyalty values go into Release fields 15 to 17
            ' just before the record is sent.
            dms.set_data("Release", 15, 0, 0, DmsPaymentMethod1.CustomerId)
            dms.set_data("Release", 16, 0, 0, CStr(DmsPaymentMethod1.LoyaltyPointsAllocated))
            dms.set_data("Release", 17, 0, 0, CStr(DmsPaymentMethod1.LoyaltyPointsRedeemed))
            dms.CreateRecordOnly("Result2")
            dms.get_data("Release", 2, 0, 0)
            dms.set_record("Result2", dms.CallProg("WIN.WORKS.RELEASE.JOB", dms.get_record("Release")))

            ' Only "1" in Result2 field 1 counts as success. Any other value shows Result2 field 2
            ' and keeps the form open, so the user can retry.
            If Not dms.get_data("Result2", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result2", 2, 0, 0), MsgBoxStyle.Exclamation, "Release Job")
            Else

                ' Printing the separator form depends only on the licence. Its values are the job
                ' identifier from field 47 joined with "." and the branch number, the customer,
                ' registration, vehicle and today's date.
                If dmsuser.HasLicence("DocImageWorkshop") Then
                    Dim form As New DmsForm

                    DmsForm.DownLoadForm("iMageJobSeperator")
                    form.PrintForm("iMageJobSeperator" & dmsuser.BranchNo, New String() {"JobNo", "Customer", "RegNo", "Vehicle", "Date"}, New String() {CStr(dms.get_datanumeric("JobCard", 47, 0, 0)) & "." & dmsuser.BranchNo, dms.get_data("JobCard", 45, 0, 0), dms.get_data("JobCard", 2, 0, 0), dms.get_data("JobCard", 46, 0, 0), Now.ToShortDateString})
                End If
                DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_btnRelease_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TxtMotExpiry_DmsUpdated() Handles txtMotExpiry.DmsUpdated
        Try

            ' Checks the edited MOT date against clsDmsData.Date. A past date is refused and
            ' replaced with the server value kept in "Result".
            If dms.get_datanumeric("Release", 12, 1, 0) < clsDmsData.Date Then
                clsDmsData.DmsMsgbox("MOT Expiry date should be in the future!", MsgBoxStyle.Exclamation, "Mot Date")
                dms.set_data("Release", 12, 1, 0, dms.get_data("Result", 12, 1, 0))
            Else
                ' Dates from 240 to 400 above clsDmsData.Date pass without a prompt. For example,
                ' with a date value of 20000, 20300 passes, while 20200 or 20450 asks for
                ' confirmation, and answering No restores the server value.
                If dms.get_datanumeric("Release", 12, 1, 0) < clsDmsData.Date + 240 Or dms.get_datanumeric("Release", 12, 1, 0) > clsDmsData.Date + 400 Then
                    If clsDmsData.DmsMsgbox("Is " & dms.get_dataDate("Release", 12, 1, 0) & " Correct?", MsgBoxStyle.YesNo, "Mot Date") = MsgBoxResult.No Then
                        dms.set_data("Release", 12, 1, 0, dms.get_data("Result", 12, 1, 0))
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDigitalAcceptJob_TxtMotExpiry_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the modal notes dialog for the current loan car.
    ''' </summary>
    Private Sub DmsBtnLoanCarPrevNotes_Click(sender As Object, e As EventArgs) Handles dmsBtnLoanCarPrevNotes.Click
        GetNotes()
    End Sub
End Class
