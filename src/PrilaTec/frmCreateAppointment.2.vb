' Books a workshop appointment by gathering a customer, vehicle and diary slot onto the shared
' JobCard record in dms. On load it fetches the branch default job time, then opens the diary, the
' vehicle page, a sales vehicle search or a customer search, depending on the form's flags and
' whether the job card already holds a customer. A chosen customer goes through SetCustomerId,
' which runs the GDPR check, stamps the customer onto the job card and calls PopulateCustomer.
' PopulateCustomer pulls appointment-check details from the back end and copies vehicle, service,
' MOT and alert data onto the job card and screen. Field service alerts from the manufacturer
' interfaces are offered in a dialog, added as job card lines and logged in the notes. The diary
' button stores the chosen date and shift, and for parts-only or pre-estimate bookings also sets
' the booking type and creates the appointment straight away.
Imports DorleVo
Imports DmsPurchaseOrder
Imports JalriTo
Imports Extensions
Imports TalvoTia
Imports GalnoTra
Imports DmsObjects
Imports EvlaTo
Imports PrideRel
Imports Calendar
Imports Navigator.Core.Common
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars

Partial Public Class frmCreateAppointment

    Inherits TalvoTia.frmDmsBase

#Region "Properties"
    Public Property SalesAppointment() As Boolean
        Get
            Return _SalesAppointment
        End Get
        Set(ByVal Value As Boolean)
            _SalesAppointment = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter reads the customer id from JobCard field 1, not from a backing field, so it
    ''' reflects whatever SetCustomerId or other code last wrote there.
    ''' </summary>
    Public Property CustomerId() As String
        Get
            Return dms.data("JobCard", 1)
        End Get
        Set(ByVal value As String)
            ' The setter runs the same path as a search result, so it can show the GDPR dialog,
            ' customer requirements or the MOT operation screen, and it closes the form when the
            ' id is empty.
            Dim cust As New JalriTo.Customer()
            cust.CustomerId = value
            SetCustomerId(cust)
            dms.RefreshControls()
        End Set
    End Property

    ''' <summary>
    ''' Shows the form modally, blocking the caller until the form closes.
    ''' </summary>
    Public Sub myShowDialog()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' When set before loading, the customer search is pre-filled with this number instead of
    ''' starting blank.
    ''' </summary>
    Public Property CustomerPhoneNumber() As String
        Get
            Return _CustomerPhoneNumber
        End Get
        Set(ByVal value As String)
            _CustomerPhoneNumber = value
        End Set
    End Property
#End Region

#Region "Methods"

    Private Sub frmCreateAppointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            'get a default time for the job
            dms.CreateRecordOnly("DefaultTime")
            dms.data("DefaultTime", 1, 0, 0) = dmsuser.BranchNo
            ' The back-end call is given the user's branch number in field 1 and returns a record
            ' whose field 1 holds the default time. That time is kept in _time for MOT bookings
            ' and copied to JobCard field 17.
            dms.record("DefaultTime") = dms.callprog("WIN.WORKS.GET.DEFAULT.JOB.TIME", dms.record("DefaultTime"))

            _time = dms.data("DefaultTime", 1, 0, 0)
            dms.dataTime("Jobcard", 17, 0, 0) = _time

            If dmsuser.HasLicence("Ford") Then
                DmsGdpr1.fordLicence = True
            End If

            ' This early return also skips the file library setup at the end of this method.
            If _WSQuot Then ' Force workshop estimates to book into the diary (application form manually converted to estimate)
                TabControl1.SelectedTabPageIndex = 1
                btnDiary.PerformClick()
                Return
            Else

                TabControl1.SelectedTabPageIndex = 0

                If _RebookJob Then
                    'Automatically load the Diary page
                    TabControl1.SelectedTabPage = tabDiary
                Else
                    ' A customer already on the job card skips the search. With no customer, sales
                    ' appointments search sales vehicles and all others open the customer search.
                    If dms.data("Jobcard", 1) <> "" Then
                        'There is already a client selected, go straight to the vehicle screen...
                        TabControl1.SelectedTabPageIndex = 2
                        TabControl1.SelectedTabPageIndex = 1
                    Else
                        If SalesAppointment Then
                            SearchSalesVehicle()
                        Else
                            btnCustomerSearch.PerformClick()
                        End If
                    End If
                End If
            End If

            ' Links the attached-files panel to this appointment's document id. It runs after the
            ' page routing, which may already have opened dialogs.
            DmsNewFileLibraryForm1.FileContext() = DorleVo.DmsNewFileLibraryForm.NavigatorFile.WorkShopAppointment
            DmsNewFileLibraryForm1.SetId(_DocID)
        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_frmCreateAppointment_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCustomerSearch_Click(sender As Object, e As EventArgs) Handles btnCustomerSearch.Click

        Try

            Dim cust As New JalriTo.Customer()

            ' With no phone number the search is started with an empty query, leaving the user to
            ' search by hand.
            If Not CustomerPhoneNumber.IsNullOrEmpty() Then
                cust.SearchCustomer(CustomerPhoneNumber)
            Else
                cust.SearchCustomer("")
            End If

            SetCustomerId(cust)

        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnCustomerSearch_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub SetCustomerId(ByVal Customer As JalriTo.Customer)

        Try

            ' An empty id, for example from a cancelled search, closes the whole form instead of
            ' leaving a half-filled booking.
            If Customer.CustomerId = "" Then  ' Since a Timer fires to call back this event, make sure this handler does not CRASH when you quit the screen!
                Me.Close()
                Return
            End If

            ' The id can carry dotted parts, and only the part before the first dot is the
            ' customer account. For example "C123.2" gives "C123". The GDPR check is skipped for
            ' accounts starting "VL".
            Dim arr As String() = Customer.CustomerId.Split(".")
            Dim gdpr As JalriTo.frmGdpr = New JalriTo.frmGdpr(arr(0), False)
            If arr(0) <> "VL" And arr(0) <> "" Then
                If gdpr.ShouldIShow Then
                    gdpr.ShowDialog()
                End If
                gdpr.Dispose()
                gdpr = Nothing
            End If

            dms.createrecord("Customer", "CUSTOMERS", arr(0))
            ' When customer field 7 value 1 is "1", the method returns at this point. The job
            ' card, the screen and the GDPR panel are left as they were.
            If dms.data("Customer", 7, 1) = "1" Then
                Customer = New JalriTo.Customer
                Return
            End If
            DmsGdpr1.RefreshGDPR()
            DmsGdpr1.gdprReadOnly = True

            ' Clearing the registration here lets PopulateCustomer fill it from the appointment
            ' checks, because it only copies a registration when field 2 is empty.
            dms.data("Jobcard", 1) = Customer.CustomerId
            dms.data("Jobcard", 2) = ""   'empty vehicle reg 
            PopulateCustomer(Customer)
            populateServHist()
            ' Outside MOT bookings, Enter moves on to the requests page. MOT bookings carry on
            ' below and finish the appointment without further input.
            If Not _Mot Then
                ' Else for MOT booking only auto-complete by default
                Me.AcceptButton = btnGotoRequests
                btnGotoRequests.Focus()
            End If

            ' This is just a dirty hack to force the Update Buttons to become enabled ...
            If dms.data("Jobcard", 1) <> "" Then
                btnUpdateCustomer.Enabled = True
            End If
            'End of dirty hack

            If dms.data("CustomerDetails", 19) <> "" Then
                ' CustomerDetails is filled by PopulateCustomer just above, so field 19 holds the
                ' customer's requirements text for this customer.
                MsgBox(dms.data("CustomerDetails", 19), , "Customer Requirements")
            End If

            If _Mot Then
                'Cancels the MOT operation if complete, goes to the App screen at that point. 
                ' If you select cancel then nothing happens
                Dim addOp As New frmAddOperation(dms.record("JobCard"), 1, True)
                addOp.DefaultPageRef = "MOT"
                ' Cancelling the MOT operation dialog leaves the form open with the customer
                ' loaded and creates no appointment.
                If addOp.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    addOp.Dispose()
                    Return
                End If
                dms.record("JobCard") = addOp.Jobcard
                Try
                    addOp.Dispose()
                    addOp = Nothing
                Catch
                End Try

                'Assign diary date/shift when returning MOT app
                dms.dataDate("Jobcard", 16, 1, 0) = _date
                ' Shift 1 of the stored _date is booked, and the end field 19 is computed from the
                ' start time below.
                dms.data("Jobcard", 16, 2, 0) = 1
                dms.dataDate("Jobcard", 18, 0, 0) = _date
                dms.dataTime("Jobcard", 17, 0, 0) = _time

                'And assign the bay for the diary
                dms.data("JobCard", 16, 3, 0) = BayNo
                ' The end value is the start time plus the summed JobCard field 9 values times
                ' 3600. For example, a start of 32400 with lines totalling 1.5 gives 32400 + 5400
                ' = 37800.
                dms.data("Jobcard", 19, 0, 0) = (dms.datanumeric("Jobcard", 17) + (dms.sumdata("Jobcard", 9) * 3600))
                dms.data("Jobcard", 15, 0, 0) = "1"

                CreateAppointment()
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_SetCustomerId - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub PopulateCustomer(ByVal customer As JalriTo.Customer)

        Try
            ' Service Alerts work by writing a string value which contains vehicle and service
            ' alert data fields to a new record ServiceAlerts. We first need to create this
            ' record prior to calling the coding elements. At minimum calls to 'Interfaces'
            ' ask to create services alerts which require the ServiceAlerts record to exist.
            dms.CreateRecordOnly("ServiceAlerts")

            ' The vehicle is read with the full dotted id, while the special customer data uses
            ' only the account part before the dot.
            dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", customer.CustomerId)

            dms.createrecord("CustomerDataSpecial", "CUSTOMERS", customer.CustomerId.Split(".")(0))

            ' A vehicle marked with field 37 value 1 = "1", or no vehicle record at all, is
            ' cleared and the user is warned. Population still continues with an empty vehicle.
            If dms.data("Vehicle", 37, 1) = "1" Or dms.record("Vehicle").StringVal = "" Then
                dms.resetRecord("Vehicle")
                clsDmsData.DmsMsgbox("No vehicle attached to the selected customer!" & vbNewLine & _
                              "Please add one using the Update button within this screen.")
            End If

            Dim vehicle_record As String = dms.record("Vehicle").StringVal

            dms.createrecord("CustomerDetails", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNoInit)

            'Replace Jobcards with the current selected phone Customer to ensure we always have the current phone number in case the Vehicle details are blank
            dms.createrecord("Temp2", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNoInit)
            dms.data("Temp2", 1, 0, 0) = customer.CustomerId
            dms.data("Temp2", 2, 0, 0) = dms.data("Jobcard", 2) ' This Regno is the one on the Web Appointment Application for the customer to bring in
            dms.data("Temp2", 3, 0, 0) = _BranchNo
            dms.data("Temp2", 4, 0, 0) = dmsuser.StaffNo
            ' Temp2 carries customer id, the registration already on the job card, branch and
            ' staff number to the appointment checks. The returned record becomes CustomerDetails,
            ' and every later step in this method reads from it.
            dms.record("CustomerDetails") = dms.callprog("WIN.WORKS.APPOINTMENT.CHECKS", dms.record("Temp2"))

            DmsTextBox13.Text = dms.data("CustomerDetails", 6, 14)

            AssignMotServiceDates()

            ' A next service date strictly within 60 either side of today turns the service box
            ' yellow. The check below then turns it red for dates on or before today, so an
            ' overdue date ends red even if it also fell inside the window.
            If dms.datanumeric("CustomerDetails", 7, 1) > clsDmsData.Date - 60 _
            AndAlso dms.datanumeric("CustomerDetails", 7, 1) < clsDmsData.Date + 60 Then
                grpMaintenance.BackColor = Color.Yellow
                grpMaintenance.LookAndFeel.UseDefaultLookAndFeel = True
                grpMaintenance.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
                NextServiceDate.BackColor = Color.Yellow
            End If
            If dms.datanumeric("CustomerDetails", 7, 1) <= clsDmsData.Date Then
                grpMaintenance.BackColor = Color.Yellow
                grpMaintenance.LookAndFeel.UseDefaultLookAndFeel = True
                grpMaintenance.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
                NextServiceDate.BackColor = Color.Red
            End If

            ' The same yellow-then-red rule applies to the next MOT date in field 7 value 2.
            If dms.datanumeric("CustomerDetails", 7, 2) > clsDmsData.Date - 60 _
            AndAlso dms.datanumeric("CustomerDetails", 7, 2) < clsDmsData.Date + 60 Then
                grpMaintenance.BackColor = Color.Yellow
                grpMaintenance.LookAndFeel.UseDefaultLookAndFeel = True
                grpMaintenance.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
                NextMOTDate.BackColor = Color.Yellow
            End If
            If dms.datanumeric("CustomerDetails", 7, 2) <= clsDmsData.Date Then
                grpMaintenance.BackColor = Color.Yellow
                grpMaintenance.LookAndFeel.UseDefaultLookAndFeel = True
                grpMaintenance.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
                NextMOTDate.BackColor = Color.Red
            End If

            ' To look into Refresher Date see Helptext {199}
            If dms.datanumeric("CustomerDetails", 32, 1) > clsDmsData.Date - 60 _
            AndAlso dms.datanumeric("CustomerDetails", 32, 1) < clsDmsData.Date + 60 Then
                grpMaintenance.BackColor = Color.Yellow
                grpMaintenance.LookAndFeel.UseDefaultLookAndFeel = True
                grpMaintenance.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
            End If

            ' A service plan end date later than today highlights the service plan box. An expired
            ' or missing plan leaves it unchanged.
            If dms.datanumeric("CustomerDetails", 29, 3) > clsDmsData.Date Then
                ServicePlan.BackColor = Color.Yellow
                ServicePlan.LookAndFeel.UseDefaultLookAndFeel = True
                ServicePlan.LookAndFeel.SkinMaskColor = Color.FromArgb(255, 255, 128)
            End If

            lblAccountMessage.Text = dms.data("CustomerDetails", 31)

            If dms.data("Jobcard", 2) = "" Then
                ' A registration already on the job card, such as one from a web appointment, is
                ' kept. Only an empty one is filled from the customer details.
                dms.data("Jobcard", 2, 0, 0) = dms.data("CustomerDetails", 6, 3)
            End If

            ' Setup Vehicle fields
            dms.data("Jobcard", 42, 0, 0) = dms.data("CustomerDetails", 6, 18)
            dms.data("Jobcard", 48, 0, 0) = dms.data("CustomerDetails", 24, 0)
            dms.data("Jobcard", 49, 0, 0) = dms.data("CustomerDetails", 25, 0)

            If dms.data("CustomerDetails", 24, 0) = "" Then
                DmsTextBox19.Amc = 25 'set colour to red on screen to enter reg no if null on screen
            End If

            'Display AMC type information
            dms.data("Jobcard", 73, 0, 0) = dms.data("CustomerDetails", 26, 0)
            dms.data("JobCard", 137, 0, 0) = dms.data("CustomerDetails", 137)

            'Display the profile
            dms.data("JobCard", 133, 0, 0) = dms.data("CustomerDetails", 6, 17)
            dms.data("JobCard", 46, 0, 0) = dms.data("CustomerDetails", 6, 1) & " " & dms.data("CustomerDetails", 6, 2)

            'Add 28/12/11 - create temp record to position vehicle info
            dms.data("Temp", 2, 0, 0) = dms.data("CustomerDetails", 6, 1) & "   " & dms.data("CustomerDetails", 6, 2) & " " & dms.data("CustomerDetails", 6, 4) & " " & _
                            dms.data("CustomerDetails", 6, 5) & " " & dms.data("CustomerDetails", 6, 6) & " " & dms.data("CustomerDetails", 6, 7) & " " & _
                            dms.data("CustomerDetails", 6, 8) & " " & dms.data("CustomerDetails", 6, 9)

            dms.data("Jobcard", 28, 1, 0) = dms.data("CustomerDetails", 21, 1)
            dms.data("Jobcard", 28, 2, 0) = dms.data("CustomerDetails", 21, 2)

            ' Doing some additions in Dec 2010 to allow for disparity in Vehicle Record
            ' Data fields between Ford and Peugeot, for example.
            dms.data("Jobcard", 29, 1, 0) = dms.data("CustomerDetails", 22, 1)
            dms.data("Jobcard", 29, 2, 0) = dms.data("CustomerDetails", 22, 2)
            ' Both derivative checks run in turn, so when vehicle fields 89 and 93 are both set,
            ' field 93 wins. Otherwise customer details field 22 value 2 stays.
            If dms.data("Vehicle", 89) <> "" Then
                dms.data("Jobcard", 29, 2, 0) = dms.data("Vehicle", 89)  ' Derivative1
            End If
            If dms.data("Vehicle", 93) <> "" Then
                dms.data("Jobcard", 29, 2, 0) = dms.data("Vehicle", 93)  ' Derivative2
            End If

            ' The branch label, box and change button are shown only when customer details field
            ' 27 is exactly "1".
            If dms.data("CustomerDetails", 27) = "1" Then
                lblBranch.Visible = True
                txtBranch.Visible = True
                btnChangeBranch.Visible = True
            Else
                lblBranch.Visible = False
                txtBranch.Visible = False
                btnChangeBranch.Visible = False
            End If

            ' Val returns 0 for an empty or non-numeric value, so such customers get the MOT
            ' caption and the extra label and box are hidden.
            If Val(dms.data("CustomerDetails", 7, 5)) = 0 Then  'PMI Restructure
                Label9.Text = "Next MOT"
                DmsLabel1.Visible = False
                DmsTextBox30.Visible = False
            Else
                Label9.Text = "Next PMI"
                DmsLabel1.Visible = True
                DmsTextBox30.Visible = True
            End If

            'Refresh/update the service alerts
            dms.data("ServiceAlerts", 1, 0, 0) = dms.data("CustomerDetails", 39)

            ' Counts alerts in customer details field 39 whose fourth subvalue is "No". For
            ' example, three alerts marked No, Yes, No give "2 Service Alerts" and show the alert
            ' panel.
            Dim alerts As Integer = dms.Dcount("CustomerDetails", 39, 0)
            Dim countNo As Integer = 0
            Dim j As Integer = 1
            While j <= alerts
                If dms.data("CustomerDetails", 39, j, 4) = "No" Then
                    countNo += 1
                End If
                j += 1
            End While

            If countNo > 0 Then
                pnlServiceAlertsOuter.Visible = True
                lblServiceAlerts.ForeColor = Color.Red
                If countNo = 1 Then
                    lblServiceAlerts.Text = "1 Service Alert"
                Else
                    lblServiceAlerts.Text = countNo & " Service Alerts"
                End If
            Else
                lblServiceAlerts.ForeColor = Color.Salmon
                lblServiceAlerts.Text = "No Service Alerts"
                pnlServiceAlertsOuter.Visible = False
            End If

            Try
                Dim vArr() As String = dms.record("JobCard").StringVal.Split(CChar(clsDmsData.AM))
                Dim cArr() As String = dms.record("CustomerDetails").StringVal.Split(CChar(clsDmsData.AM))

                ' Each manufacturer interface runs in its own Try, so a failure in the first still
                ' lets the second run. Terminate in the Finally runs whether or not alerts were
                ' fetched. The checks use AndAlso, so licence, make and vehicle lookup stop at the
                ' first failure.
                Dim fsa As New DmsManufacturerInterfaces.FSA_Web(dms, dmsuser)
                Try
                ' At minimum a query must be supplied to this call.
                'Viper 26064
                If CBool(dms.hasLicence(fsa.NavigatorLicenceCode)) AndAlso fsa.ValidMake(dms.data("CustomerDetails", 6, 1).Trim) AndAlso _
                   fsa.GetVehicle(dms.data("Jobcard", 1), dms.data("Jobcard", 2)) = True Then
                    Dim fsaRequests As List(Of FieldServiceAlerts) = fsa.GetAlerts(dms.data("Jobcard", 1), dms.data("Jobcard", 2))

                    If fsaRequests.Count > 0 Then
                        AddFieldServiceAlerts(fsaRequests)
                    Else
                        AddFsaToNotes("No field service alerts found.")
                    End If
                End If

                Finally
                    fsa.Terminate()
                End Try

            Catch ex As Exception
                WriteDiagnostics("Error utilising Interfaces.FordFsa: " & ex.Message)
            End Try


            Try

                Dim vArr() As String = dms.record("JobCard").StringVal.Split(CChar(clsDmsData.AM))
                Dim cArr() As String = dms.record("CustomerDetails").StringVal.Split(CChar(clsDmsData.AM))

                Dim fsa As New DmsManufacturerInterfaces.ServiceAlerts(dms, dmsuser)
                Try
                ' At minimum a query must be supplied to this call.
                If CBool(dms.hasLicence(fsa.NavigatorLicenceCode)) AndAlso fsa.ValidMake(dms.data("CustomerDetails", 6, 1).Trim) AndAlso fsa.GetVehicle(dms.data("Jobcard", 1), dms.data("Jobcard", 2)) = True Then

                    Dim fsaRequests As List(Of FieldServiceAlerts) = fsa.GetAlerts(dms.data("Jobcard", 1), dms.data("Jobcard", 2))

                    If fsaRequests.Count > 0 Then
                        AddFieldServiceAlerts(fsaRequests)
                    Else
                        AddFsaToNotes("No field service alerts found.")
                    End If

                End If

                Finally
                    fsa.Terminate()
                End Try

            Catch ex As Exception
                WriteDiagnostics("Error utilising Interfaces.HyundaiFsa: " & ex.Message)
            End Try

            ' Turns events back on and redraws the bound controls so the values written above
            ' appear on screen.
            dms.NoEvents = False
            dms.refreshcontrols()

        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_PopulateCustomer - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the suggested alerts for the user to choose from. Only a non-empty selection is
    ''' written, so closing the dialog with nothing chosen changes nothing.
    ''' </summary>
    Private Sub AddFieldServiceAlerts(ByVal Ht As List(Of FieldServiceAlerts))

        Dim frmFsaAlerts As New frmManageFsaServiceAlerts

        frmFsaAlerts.SuggestedList = Ht

        frmFsaAlerts.ShowDialog()

        If frmFsaAlerts.AlertList <> "" Then
            'FSA added to service alerts.
            dms.CreateRecordOnly("fsarequests")
            dms.record("fsarequests").StringVal = frmFsaAlerts.AlertList

            Dim iFieldServiceAlertAdded As Integer = dms.Dcount("JobCard", 5)
            Dim fsaCount As Integer = dms.Dcount("fsarequests")

            For x As Integer = 1 To fsaCount

                Dim sName As String = dms.data("fsarequests", x, 1) & " - " & dms.data("fsarequests", x, 2)
                Dim sComments As String = dms.data("fsarequests", x, 3)
                Dim sCode As String = dms.data("fsarequests", x, 5)

                ' A blank amount becomes "0". A parsable amount is scaled by 100 and truncated, so
                ' "12.345" becomes 1234.5 and then 1234. Text that does not parse is stored
                ' unchanged.
                If sComments = "" Then
                    sComments = "0"
                End If

                Dim decAmount As Decimal
                If Decimal.TryParse(sComments, decAmount) = True Then
                    decAmount = Int(decAmount * 100)
                    sComments = Convert.ToString(decAmount)
                End If

                dms.data("JobCard", 5, iFieldServiceAlertAdded + x, 0) = "Field Service Action Alert"
                dms.data("JobCard", 101, iFieldServiceAlertAdded + x, 0) = "2" 'FSA
                dms.data("JobCard", 8, iFieldServiceAlertAdded + x, 0) = sName
                dms.data("JobCard", 7, iFieldServiceAlertAdded + x, 0) = "N"
                dms.data("JobCard", 9, iFieldServiceAlertAdded + x, 0) = sComments
                ' The service alerts record is indexed by the alert's own position x, not the job
                ' card line, and the entry is marked "Yes".
                dms.data("servicealerts", 1, x, 4) = "Yes"
                dms.data("JobCard", 88, iFieldServiceAlertAdded + x, 0) = sCode

                AddFsaToNotes(sName)

            Next


            Dim msg = String.Empty

            If fsaCount = 1 Then
                msg = "1 Field Service Alert has been added to the Job Card"
            ElseIf fsaCount > 0 Then
                msg = fsaCount & " Field Service Alerts have been added to the Job Card"
            End If

            ' After a confirmation, the service alerts string is kept in _fsaAlerts and the
            ' requests page opens with a new request started.
            If msg <> "" Then
                clsDmsData.DmsMsgbox(msg, vbInformation + vbOKOnly, "Service Alerts")
                _fsaAlerts = dms.record("servicealerts").StringVal
                TabControl1.SelectedTabPage = tabRequests
                btnAddRequest.PerformClick()
            End If

        End If

        ' The dialog is disposed here whether or not any alerts were chosen.
        frmFsaAlerts.Dispose()

    End Sub

    Private Sub AddFsaToNotes(ByVal fsaNote As String)

        Dim NoteLine As Integer
        Dim UserName As String = dmsuser.StaffName
        Dim UserNo As String = dmsuser.StaffNo

        NoteLine = dms.Dcount("Jobcard", 121) + 1 ' count next note line in job's NOTES group
        dms.data("Jobcard", 121, NoteLine, 1) = CStr(clsDmsData.Date) ' enter current date into notes
        dms.data("Jobcard", 121, NoteLine, 2) = CStr(clsDmsData.Time) ' enter current Time into notes
        dms.data("Jobcard", 122, NoteLine, 0) = "0"
        dms.data("Jobcard", 123, NoteLine, 0) = UserNo ' enter user number  of current user into notes
        dms.data("Jobcard", 124, NoteLine, 0) = UserName ' enter Username of current user into the notes
        dms.data("Jobcard", 125, NoteLine, 0) = "Field Service Alert: " & fsaNote ' enter field service alert note into job's NOTES

        ' The trailing note fields are blanked so the new line starts with no leftover values in
        ' those fields.
        dms.data("Jobcard", 126, NoteLine, 1) = ""
        dms.data("Jobcard", 126, NoteLine, 2) = ""
        dms.data("Jobcard", 127, NoteLine, 0) = ""

    End Sub

    Private Sub btnDiary_Click(sender As Object, e As EventArgs) Handles btnDiary.Click

        Try

            Dim d As New frmDiaryDisplay(_BranchNo)
            ' The diary is given the total of JobCard field 9 across all lines so it can size the
            ' booking.
            d.TotalTime = dms.sumdata("JobCard", 9)

            If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' A pre-estimate runs the Else branch, so the diary date and shift are set
                ' before the appointment click.
                If d.PartsOnly AndAlso Not d.PreEstimate Then
                    dms.data("Jobcard", 15, 0, 0) = "2"
                    btnCreateAppointment.PerformClick()
                Else
                    ' The box is enabled only while the diary date and shift are written and then
                    ' disabled again.
                    DmsTextBox1.Enabled = True
                    dms.data("Jobcard", 16, 1, 0) = d.Date
                    dms.data("Jobcard", 16, 2, 0) = d.Shift
                    dms.data("Jobcard", 18, 0, 0) = d.Date
                    DmsTextBox1.Enabled = False

                    Dim newTime3 = DmsTextBox1.Text

                    If d.PreEstimate Then
                        ' Pre-estimates store "3." followed by the estimate type as the booking
                        ' type, then create the appointment using the date and shift just set.
                        ' Other diary bookings wait for the user to create the appointment.
                        dms.data("JobCard", 15, 0, 0) = "3." & d.preEstimateType
                        Me.btnCreateAppointment.PerformClick()
                    End If
                End If

            End If

            Try
                d.Dispose()
                d = Nothing
            Catch
            End Try
            ' Whatever the dialog result, the diary page is selected and the controls are
            ' refreshed with events back on.
            TabControl1.SelectedTabPage = tabDiary
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_btnDiary_Click - Error: " & ex.Message)
        End Try

    End Sub

#End Region


End Class
