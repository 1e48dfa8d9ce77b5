' Handles actions on the appointment form: building and sending the SMS confirmation, loan car
' removal, branch and owner changes, importing service alerts and VHC lines as job card requests,
' showing next MOT and service dates, checking the daily MOT limit and loading service history.
' All of these share the dms record store, where records such as "JobCard" and "CustomerDetails"
' are read and written by attribute, value and subvalue indices. Handlers change those fields and
' then refresh the controls or reload tables. Most handlers catch exceptions and pass them to
' WriteDiagnostics instead of letting them reach the UI.
Imports System.Text.RegularExpressions
Imports DmsContacts
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports DmsMotCheck
Imports System.Web.Services
Imports DmsSettings
Imports Extensions


Partial Public Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Sends nothing and returns early in three cases: the JobCard 28.1 flag is not "1", the
    ''' branch's SMS template parameter is empty, or JobCard 29.1 has no mobile number. Otherwise
    ''' each placeholder is replaced with a job, customer or user value through TextReplace. For
    ''' example, the template "Job {JobNo} booked" with JobNo 1234 becomes "Job 1234 booked".
    ''' </summary>
    Private Sub SendSmsConfirmation()
        Try

            'only send when checkbox checked
            Dim processAction As String = dms.data("JobCard", 28, 1, 0)
            If (processAction <> "1") Then
                Return
            End If

            'read text
            dms.createrecord("SmsText", "PARAMETERS", "WORKS.APPOINTMENT.SMS." & _BranchNo, clsDmsData.ReadAction.Ignore)
            If dms.data("SmsText", 1, 0, 0) = "" Then Return

            ' Each Chr(253) in the stored template becomes a carriage return, so a multi-line
            ' template is sent as separate lines.
            Dim smsText As String = dms.data("SmsText", 1, 0, 0).Replace(Chr(253), ControlChars.Cr)
            smsText = TextReplace(smsText, "{Reg}", dms.data("JobCard", 2, 0, 0))
            smsText = TextReplace(smsText, "{Make}", dms.data("CustomerDetails", 6, 1, 0))
            smsText = TextReplace(smsText, "{Model}", dms.data("CustomerDetails", 6, 2, 0))
            smsText = TextReplace(smsText, "{JobNo}", Me.JobNo)

            smsText = TextReplace(smsText, "{JobDate}", dms.dataDate("JobCard", 16, 1, 0))
            smsText = TextReplace(smsText, "{JobTime}", dms.dataTime("JobCard", 17, 1, 0))
            smsText = TextReplace(smsText, "{Name}", dms.data("CustomerDetails", 14, 0, 0))
            smsText = TextReplace(smsText, "{From}", dmsuser.StaffName)
            ' The number is checked only after the text is built, so a job without a mobile number
            ' discards the finished text.
            Dim textMobileNo As String = dms.data("JobCard", 29, 1, 0)

            If textMobileNo = "" Then
                Return
            End If

            Dim F As New DmsObjects.Functions
            ' The diary class is loaded by name at run time and held as Object, so sendsms is a
            ' late-bound call. A missing DLL or method shows up only when the code runs and ends
            ' in the Catch below.
            Dim Diary As Object = F.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            Diary.sendsms(textMobileNo, dms.data("Jobcard", 1, 0, 0), smsText)

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_SendSmsConfirmation - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property JobNo() As String
        Get
            Return _JobNo
        End Get
    End Property

    Private Sub chkSMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSMS.CheckedChanged
        Try
            ' The check state follows the stored JobCard 28.1 flag rather than the click itself,
            ' so the box always shows what SendSmsConfirmation will test. The mobile number box is
            ' enabled only while the box is checked.
            If dms.data("Jobcard", 28, 1, 0) = "1" Then chkSMS.Checked = True Else chkSMS.Checked = False
            txtMobileNo.Enabled = chkSMS.Checked
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_chkSMS_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdateCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateCustomer.Click
        Try
            Dim C As New JalriTo.Customer
            ' After the customer screen closes, the form re-reads the customer and reloads the
            ' service history so that the tables reflect any edits.
            C.DisplayCustomer(dms.data("Jobcard", 1, 0, 0), True, "")
            Me.SetCustomerId(C)

            Me.populateServHist()

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_btnUpdateCustomer_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRemoveLoanCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveLoanCar.Click
        Try
            ' Loan car data lives in values 27 to 30 of JobCard attribute 14 and in Temp fields 3
            ' to 5. Each of these is blanked, and the buttons are then swapped so only adding a
            ' loan car stays possible.
            dms.data("JobCard", 14, 27, 0) = ""
            dms.data("JobCard", 14, 28, 0) = ""
            dms.data("JobCard", 14, 29, 0) = ""
            dms.data("JobCard", 14, 30, 0) = ""
            dms.data("Jobcard", 14, 0, 0) = ""

            dms.data("Temp", 3, 0, 0) = ""
            dms.data("Temp", 4, 0, 0) = String.Empty
            dms.data("Temp", 5, 0, 0) = String.Empty
            btnRemoveLoanCar.Enabled = False
            btnLoanCar.Enabled = True
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_btnRemoveLoanCar_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnViewLoading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewLoading.Click
        Try
            ' The viewer receives JobCard 16.1, the same field that supplies {JobDate} in the SMS,
            ' together with 16.2. The dialog is disposed once it closes.
            Dim viewLoading As New frmViewLoading(dms.data("Jobcard", 16, 1, 0), dms.data("Jobcard", 16, 2, 0))

            viewLoading.ShowDialog()
            viewLoading.Dispose()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_btnViewLoading_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property [Date]() As String
        Get
            Return _date
        End Get
        Set(ByVal value As String)
            _date = value
        End Set
    End Property

    Public Property Time() As String
        Get
            Return _time
        End Get
        Set(ByVal value As String)
            _time = value
        End Set
    End Property

    Public Property BayNo() As Integer
        Get
            Return CInt(_BayNo)
        End Get
        Set(ByVal value As Integer)
            _BayNo = value
        End Set
    End Property

    Public Property Mot() As Boolean
        Get
            Return _Mot
        End Get
        Set(ByVal value As Boolean)
            _Mot = value
        End Set
    End Property

    Private Sub btnUpdateMileage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Whatever the user types is stored unchecked in JobCard 144, the same field that
        ' DmsTextBox11_DmsUpdated fills from the customer's vehicle details.
        dms.data("Jobcard", 144, 0, 0) = dms.InputBox("Miles", "Approximate Vehicle Mileage", "")

    End Sub

    Private Sub tabDiary_Click(sender As Object, e As EventArgs) Handles tabDiary.Click

    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged

    End Sub

    Private Sub tabCustomer_Click(sender As Object, e As EventArgs) Handles tabCustomer.Click

    End Sub

    ''' <summary>
    ''' TextToReplace is used as a regular expression pattern and NewText as a replacement pattern.
    ''' A brace group that is not a valid quantifier, such as "{Reg}", therefore matches literally,
    ''' and a "$" in NewText is read as a substitution token. Any exception, including one from
    ''' Nothing input, returns the original text unchanged.
    ''' </summary>
    Private Function TextReplace(OriginalText As String, TextToReplace As String, NewText As String) As String
        Try
            Return Regex.Replace(OriginalText, TextToReplace, NewText)
        Catch ex As Exception
            Return OriginalText
        End Try

    End Function

    Private Sub btnChangeBranch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeBranch.Click
        Try
            Dim s As New DmsObjects.frmSelectBranch(dmsuser)
            If s.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The new branch is kept in _BranchNo, and the customer from JobCard 1 is then
                ' repopulated so that branch-dependent details are read again.
                _BranchNo = s.BranchNo
                Dim C As New JalriTo.Customer
                C.CustomerId = dms.data("JobCard", 1, 0, 0)
                PopulateCustomer(C)
            End If
            s.Dispose()
            s = Nothing
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_btnChangeBranch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsColRetAddress3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsColRetAddress3.Load

    End Sub

    Private Sub frmCreateAppointment_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Lets the user choose a sales vehicle and links the job card to it. The customer id becomes
    ''' "VL." plus the chosen value. JobCard 1.1 gets "SALES" followed by the part after the first
    ''' dot, so a choice of "A.B" gives "SALESB". A choice with no dot makes Split(".")(1) throw,
    ''' and that exception is logged by the Catch.
    ''' </summary>
    Private Sub SearchSalesVehicle()
        Try
            Dim F As New DmsObjects.Functions
            ' This is loaded by name and late-bound, like the diary in SendSmsConfirmation.
            ' choosevehicle returning Nothing means no vehicle was chosen.
            Dim Vehicle As Object = F.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle", Nothing)
            'this code used to be in disp sale vehicle by reg in qualavel it is no longer required.
            'theres already a search of existing. just choose it here.
            Dim vrm As String = Vehicle.choosevehicle

            If IsNothing(vrm) Then
                Exit Sub
            End If
            Dim cust As New JalriTo.Customer
            cust.CustomerId = "VL." & vrm

            Me.SetCustomerId(cust)
            dms.data("JobCard", 1, 1, 0) = "SALES" & vrm.Split(".")(1)
            dms.data("JobCard", 1, 5, 0) = vrm
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_SearchSalesVehicle - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub VrmVehicle()
        Try
            ' The wait message is cleared on both normal exits: when the lookup service is
            ' disabled and after the recheck.
            dms.PleaseWait("Checking VRM Database")
            Dim hpi = New MinoZa.Hpi
            If Not hpi.HpiEnabled Then
                dms.PleaseWaitClear()
                Return
            End If
            ' CustomerDetails 6.3, the same field passed to the MOT search, is sent with
            ' CustomerDetails 30 for the recheck.
            hpi.RecheckVehicle(dms.data("CustomerDetails", 30, 0, 0), dms.data("CustomerDetails", 6, 3, 0))

            dms.PleaseWaitClear()
            ' Assigning CustomerId its own value runs the property setter again. Whatever that
            ' setter does on a customer change is therefore repeated after the recheck.
            Dim custId = Me.CustomerId
            Me.CustomerId = custId
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_VrmVehicle - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnVrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVrm.Click
        VrmVehicle()
    End Sub

    Private Sub DmsTextBox11_DmsUpdated() Handles DmsTextBox11.DmsUpdated
        Try
            ' When this box is updated, the vehicle mileage value CustomerDetails 6.10 is copied
            ' into JobCard 144.
            dms.data("JobCard", 144, 0, 0) = dms.data("CustomerDetails", 6, 10, 0)
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_DmsTextBox11_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' JobCard 154.1 takes frm.Technician however the dialog was closed, so cancelling
            ' stores whatever that property holds at the time.
            Dim frm As New frmChooseTechnician
            frm.ShowDialog()
            dms.data("JobCard", 154, 1, 0) = frm.Technician

            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnChangeOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeOwner.Click
        Try
            Dim C As New JalriTo.Customer
            ' An empty result from the search means no customer was chosen, and the vehicle is
            ' left with its owner.
            Dim cust As String = C.SearchCustomer("")
            If cust <> "" Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = Me.CustomerId
                dms.data("tmp", 2, 0, 0) = cust
                dms.data("tmp", 3, 0, 0) = dmsuser.StaffNo
                dms.CreateRecordOnly("Result")
                ' The host program receives the current customer, the chosen customer and the
                ' staff number in tmp fields 1 to 3. A Result field 1 of "0" means failure, with
                ' the message in field 2. On success, field 2 holds the customer id the form
                ' switches to.
                dms.record("Result") = dms.CallProg("WIN.CUSTOMER.MOVE.VEHICLE", dms.record("tmp"))
                If dms.data("Result", 1, 0, 0) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Transfer Vehicle")
                    Exit Sub
                End If
                Me.CustomerId = dms.data("Result", 2, 0, 0)

                Me.SetCustomerId(C)
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_btnChangeOwner_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox15_DmsUpdated() Handles DmsTextBox15.DmsUpdated

    End Sub

    ''' <summary>
    ''' Shows the current ServiceAlerts record and turns each alert the user picks into a new job
    ''' card request line. The picked alerts come back as a record whose attribute 1 holds one value
    ''' per alert, with the description in subvalue 2.
    ''' </summary>
    Private Sub dmsBtnServiceAlerts_Click(sender As Object, e As EventArgs) Handles dmsBtnServiceAlerts.Click
        _serviceAlertRequests = String.Empty
        Dim serviceAlerts As New frmViewServiceAlerts
        serviceAlerts.AlertInfo = dms.record("ServiceAlerts").StringVal
        serviceAlerts.ShowDialog()
        _serviceAlertRequests = serviceAlerts.Requests
        serviceAlerts.Dispose()
        serviceAlerts = Nothing

        If (_serviceAlertRequests <> "") Then
            dms.CreateRecordOnly("servicealerts")
            dms.record("servicealerts").StringVal = _serviceAlertRequests
            Dim curCount As Integer = dms.Dcount("JobCard", 5, 0)
            Dim savedCount As Integer = dms.Dcount("servicealerts", 1, 0)
            Dim rowReference As Integer
            For x = 1 To savedCount
                rowReference = x
                Dim desc As String = dms.data("servicealerts", 1, rowReference, 2)
                dms.data("JobCard", 5, curCount + rowReference, 0) = "Contract Maintenance Service Alerts Action"
                dms.data("JobCard", 8, curCount + rowReference, 0) = desc
                dms.data("JobCard", 7, curCount + rowReference, 0) = "N"
                dms.data("JobCard", 9, curCount + rowReference, 0) = "0"
                ' Subvalue 4 of each picked alert is marked "Yes" in the servicealerts record.
                ' That record is copied back into _serviceAlertRequests below.
                dms.data("servicealerts", 1, rowReference, 4) = "Yes"
            Next

            Dim message As String = String.Empty
            ' The message distinguishes one alert from several. When nothing was picked it stays
            ' empty, and the tab switch and add-request click are skipped.
            If savedCount = 1 Then
                message = "1 Service Alert has been automatically added to the Job Card"
            ElseIf savedCount > 0 Then
                message = savedCount & " Service Alerts have been automatically added to the Job Card"
            End If

            If message <> "" Then

                ' loadAgain is set first, and the updated alert record is stored in
                ' _serviceAlertRequests. The request tab is then opened, and the Add Request click
                ' is raised so that handler can act on them.
                loadAgain = True
                clsDmsData.DmsMsgbox(message, MsgBoxStyle.Information, "Service Alerts")

                _serviceAlertRequests = dms.record("servicealerts").StringVal
                TabControl1.SelectedTabPage = tabRequests
                btnAddRequest.PerformClick()
            End If
        End If
    End Sub

    Private Sub DmsCheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox3.CheckedChanged
        Try
            DmsTextBox18.Enabled = DmsCheckBox3.Checked
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_chkSMS_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' Reads the box text into a local that nothing else uses.
        Dim Dat = DmsTextBox1.Text
    End Sub

    ''' <summary>
    ''' Appends one outstanding VHC line as a request at position Dcount + 1. The text has the form
    ''' "VHC (Job n): description - comment", with the comment part added only when the comment is
    ''' not blank. The same text goes into both attributes 5 and 8. Attribute 101 gets "4" for sales
    ''' appointments and "1" otherwise.
    ''' </summary>
    Private Sub AddVhcLineAsRequest(ByVal line As VhcOutstandingLine)
        Dim request As String = "VHC (Job " & line.JobNo & "): " & line.Description
        If Not String.IsNullOrWhiteSpace(line.Comment) Then
            request = request & " - " & line.Comment
        End If
        Dim newIndex As Integer = dms.Dcount("Jobcard", 5, 0) + 1
        dms.data("Jobcard", 5, newIndex, 0) = request
        dms.data("Jobcard", 7, newIndex, 0) = "N"
        dms.data("Jobcard", 8, newIndex, 0) = request
        dms.data("Jobcard", 55, newIndex, 0) = "1"
        dms.data("Jobcard", 101, newIndex, 0) = If(Me._SalesAppointment, "4", "1")
    End Sub

    Private Sub tblServHist_Load(sender As Object, e As EventArgs) Handles tblServHist.Load
    End Sub

    Private Sub tblServHist_RowSelected2(ByVal rowNo As Integer) Handles tblServHist.RowSelected2

        ' RowBookmark maps the displayed row to its data row. When column 8 holds an address, it
        ' opens in the browser. Otherwise column 0 is taken as an invoice serial, and that invoice
        ' document is fetched.
        If (tblServHist.Item(tblServHist.RowBookmark(rowNo), 8) <> "") Then
            dms.DisplayWebBrowser(tblServHist.Item(tblServHist.RowBookmark(rowNo), 8))
        Else
            Dim fn As New Functions
            Dim serial As String
            Dim rowReference As Integer = tblServHist.RowBookmark(rowNo)
            serial = tblServHist.Item(rowReference, 0)
            fn.GetDocument("INVOICE", serial, True, dmsuser.BranchNo, True, 5, 1, True)
        End If

    End Sub

    ''' <summary>
    ''' CustomerDetails 7.1 and 7.2 hold day counts with day 0 on 31 Dec 1967. A value of 1 gives 1
    ''' Jan 1968, which is shown as "01/01/68" in dd/MM/yy form. An empty value leaves its text box
    ''' unchanged. A non-numeric value makes CInt throw, and that exception is logged.
    ''' </summary>
    Private Sub AssignMotServiceDates()
        Try

            If Not dms.data("CustomerDetails", 7, 1, 0).IsNullOrEmpty() Then
                Dim msgdate3 = New DateTime("1967", "12", 31).AddDays(CInt(dms.data("CustomerDetails", 7, 1, 0)))
                NextServiceDate.Text = Format(msgdate3.Day, "00") & "/" & Format(msgdate3.Month, "00") & "/" & msgdate3.Year.ToString.Remove(0, 2)
            End If

            If Not dms.data("CustomerDetails", 7, 2, 0).IsNullOrEmpty() Then
                Dim msgdate4 = New DateTime("1967", "12", 31).AddDays(CInt(dms.data("CustomerDetails", 7, 2, 0)))
                NextMOTDate.Text = Format(msgdate4.Day, "00") & "/" & Format(msgdate4.Month, "00") & "/" & msgdate4.Year.ToString.Remove(0, 2)
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.AssignMotServiceDates - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when the branch limit is switched on and already reached. Otherwise it
    ''' returns True.
    ''' </summary>
    Private Function CheckMOTCount()

        'check not over limit for day
        dms.createrecord("tmpMOTs", "PARAMETERS", "MOT.DAILY.LIMIT." & dmsuser.BranchNo, clsDmsData.ReadAction.Ignore) 'check for MOT limit parameters
        dms.CreateRecordOnly("tmpMOT")
        dms.CreateRecordOnly("RESULT")

        ' The date typed in DmsTextBox1 is converted with Iconv "d/4" and sent with "2" and the
        ' branch number to the MOT diary program.
        dms.data("tmpMOT", 1, 0, 0) = dms.Iconv(DmsTextBox1.Text, "d/4")
        dms.data("tmpMOT", 2, 0, 0) = "2"

        dms.data("tmpMOT", 3, 0, 0) = dmsuser.BranchNo
        dms.record("RESULT") = dms.CallProg("WIN.WORKS.SHOW.MOT.DIARY", dms.record("tmpMOT"))

        ' Result field 1 gives the number of bays, and each value of attribute 4 holds one bay's
        ' bookings. The loop adds up the subvalue counts, so with 0 bays the total stays 0.
        Dim numberOfBays As Integer = dms.data("RESULT", 1, 0, 0)
        Dim totalMOT = 0

        For Bay = 1 To numberOfBays
            Dim MOTsInBay = dms.Dcount("RESULT", 4, Bay)
            totalMOT = totalMOT + MOTsInBay
        Next

        dms.createrecord("LimitMOTs", "PARAMETERS", "MOT.DAILY.LIMIT." & dmsuser.BranchNo, clsDmsData.ReadAction.Ignore) 'check for MOT limit parameters

        ' Field 1 of the limit parameter switches the check on when it is above 0, and field 2 is
        ' the maximum. For example, with 1 and 10 and a total of 10 bookings, the function returns
        ' False. Because And is used rather than AndAlso, both sides are always evaluated.
        If dms.data("LimitMOTs", 1, 0, 0).ToInt > 0 And totalMOT >= dms.data("LimitMOTs", 2, 0, 0).ToInt Then
            Return False
        End If

        Return True

    End Function


    Private Sub BtnRemoveRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemoveRequest.Click
        Dim rowIndex As Integer = tblRequests.CurrentSelectedRow
        ' 0 means that nothing is currently selected so there is no point on doing anying lets not cause a problem
        If tblRequests.CurrentSelectedRow <> 0 Then
            ' A selected row of 0 means nothing is selected, so nothing happens. After
            ' confirmation, value position rowIndex + 1 is deleted from every attribute that holds
            ' per-line data. This keeps the remaining lines aligned across attributes 5, 7, 8, 9,
            ' 27, 55, 101, 134, 188 and 214.
            If clsDmsData.DmsMsgbox("Are you sure you want to remove this request?", MsgBoxStyle.YesNo, "Remove Request?") = MsgBoxResult.Yes Then
                ' now delete from dms array

                dms.Delete("JobCard", 7, rowIndex + 1, 0)
                dms.Delete("JobCard", 5, rowIndex + 1, 0)
                dms.Delete("JobCard", 8, rowIndex + 1, 0)
                dms.Delete("JobCard", 9, rowIndex + 1, 0)
                dms.Delete("JobCard", 27, rowIndex + 1, 0)
                dms.Delete("JobCard", 55, rowIndex + 1, 0)
                dms.Delete("JobCard", 101, rowIndex + 1, 0)
                dms.Delete("JobCard", 134, rowIndex + 1, 0)
                dms.Delete("JobCard", 188, rowIndex + 1, 0)
                dms.Delete("JobCard", 214, rowIndex + 1, 0)
                ' and repopulate the table

                Call PopulateData()
                ' The table is rebuilt from the data before the controls are refreshed, so the
                ' removed line disappears from view.
                dms.RefreshControls()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Async Sub, so callers such as btnUpdateCustomer_Click carry on without waiting for the table
    ''' to fill. The customer id in JobCard 1 and the value in JobCard 2 are passed to the history
    ''' program. Exceptions from the awaited call are still caught by the Try.
    ''' </summary>
    Private Async Sub populateServHist()
        Try
            dms.createrecord("tmp", "PARAMETERS", "JUNK", clsDmsData.ReadAction.DoNotRead)

            dms.data("tmp", 1, 0, 0) = dms.data("Jobcard", 1, 0, 0)
            dms.data("tmp", 2, 0, 0) = dms.data("Jobcard", 2, 0, 0)
            Await tblServHist.PopulateCallAsync("WIN.GET.CUSTOMER.HISTORY", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_populateServHist - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Try

        ' The search uses CustomerDetails 6.3. A non-blank result is written to CustomerDetails
        ' 7.2 and JobCard 147. AssignMotServiceDates then shows it as a date, which works only if
        ' the result is in day-count form.
        Dim mot = Await _motCheckService.MotSearchAsync(dms.data("CustomerDetails", 6, 3, 0))

        If Not String.IsNullOrWhiteSpace(mot) Then
            Me.dms.data("CustomerDetails", 7, 2, 0) = mot
            Me.dms.data("JobCard", 147, 0, 0) = mot

            AssignMotServiceDates()
        End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateAppointment.vb_DmsButton3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
