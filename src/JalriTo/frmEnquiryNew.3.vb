' Manages one enquiry held as named records in the shared dms data layer. The constructors create
' empty Enquiry and EnqBkp records. CreateEnquiry then takes the next number into _enquiryNo and
' runs Populate, which reads the record through a server program, keeps a backup copy and fills
' defaults before setting up the stage lookup, status ticks, intent gauge and buttons. Saves send
' the number joined by clsDmsData.AM to the whole record string back to the server. Motorvise and
' HPI helpers copy fields between Enquiry, Customer, Address, Salesman and vehicle records. Fields
' such as _enquiryNo, _manager, _readOnly, _canRaiseSO and the licence flags carry state between
' these calls, so _enquiryNo must be set before any read or write.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TalvoTia
Imports PrideRel.vb
Imports System.ComponentModel
Imports Plugins.Master.Motorvise
Imports DmsManufacturerInterfaces
Imports System.Data.SqlClient
Imports DorleVo
Imports Plugins.Finance.WebApi
Imports DevExpress.XtraEditors.Repository
Imports DmsObjects.Dms.ServiceCentre
Imports DmsObjects.Dms.ServiceCentre.Requests

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

#Region "Variables"

    ''' <summary>
    ''' WithEvents lets methods of this class bind to this object's events with Handles clauses.
    ''' </summary>
    Private WithEvents Fga As NavigatorFga
    Private _customerVehicles As New List(Of CustomerVehicle)
    ''' <summary>
    ''' Starts True and is only ever set to False, in Populate when the user holds privilege 1249;
    ''' the Manager setter uses it to decide BtnQuote when manager is False.
    ''' </summary>
    Private _canRaiseSO As Boolean = True
    ''' <summary>
    ''' Set only by the second constructor; when True the form is hidden as soon as it is built.
    ''' </summary>
    Private _CreateInstantQuote As Boolean = False
#End Region

#Region "Properties"
    ''' <summary>
    ''' Empty Enquiry and EnqBkp records are created straight away so later get_data and set_data
    ''' calls on them have a record to work against before any enquiry is read.
    ''' </summary>
    Public Sub New(ByVal manager As Boolean)
        InitializeComponent() 'This form gets run by Plugins.Master. If this call isn't in every constructor, the form will fail.
        _manager = manager
        'create enquiry and enqbkp records
        dms.CreateRecordOnly("Enquiry")
        dms.CreateRecordOnly("EnqBkp")
        'New Enquiry is now read-only and in mode for direct entry.
        SetCustomerReadOnly()
    End Sub
    ''' <summary>
    ''' Same set-up as the single-argument constructor; hiding happens only after
    ''' InitializeComponent, so the controls exist when Visible is changed.
    ''' </summary>
    Public Sub New(ByVal manager As Boolean, ByVal CreateQuotation As Boolean)
        InitializeComponent() 'This form gets run by Plugins.Master. If this call isn't in every constructor, the form will fail.

        _manager = manager
        'create enquiry and enqbkp records
        dms.CreateRecordOnly("Enquiry")
        dms.CreateRecordOnly("EnqBkp")
        'New Enquiry is now read-only and in mode for direct entry.
        SetCustomerReadOnly()
        _CreateInstantQuote = CreateQuotation
        If _CreateInstantQuote Then Visible = False

    End Sub

    Public Property EnquiryNo() As String Implements iEnquiry.EnquiryNo
        Get
            Return _enquiryNo
        End Get
        Set(ByVal value As String)
            ' A null or empty value is ignored, so a number already held cannot be cleared here:
            ' with _enquiryNo "123", assigning "" leaves "123".
            If Not String.IsNullOrEmpty(value) Then
                _enquiryNo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes attribute 1 of the Enquiry record; the setter also keeps the value in
    ''' _customerId.
    ''' </summary>
    Public Property Customer() As String Implements iEnquiry.Customer
        Get
            Return dms.get_data("Enquiry", 1)
        End Get
        Set(ByVal value As String)
            dms.set_data("Enquiry", 1, , , value)
            _customerId = value
        End Set
    End Property


    Public Property Manager() As Boolean Implements iEnquiry.Manager
        Get
            Return _manager
        End Get
        Set(ByVal value As Boolean)
            _manager = value
            ' The close button is available to managers or to anyone with privilege 12002,
            ' whatever the manager value.
            If dmsuser.HasPrivilege("12002") OrElse value Then
                btnCloseLog2.Enabled = True
            Else
                btnCloseLog2.Enabled = False
            End If
            BtnQuote.Enabled = value
            'Added controls to be readonly based on Quotation Privilege
            txtCustomerPrice.Enabled = value
            txtSiv.Enabled = value
            txtUnderWritten.Enabled = value
            ' When value is True the quote button stays enabled; when False it follows
            ' _canRaiseSO. For example, a non-manager whose privilege 1249 made Populate clear
            ' _canRaiseSO gets a disabled button, so the result depends on Populate having run
            ' first.
            If BtnQuote.Enabled = False Then BtnQuote.Enabled = _canRaiseSO
        End Set
    End Property
    ''' <summary>
    ''' Write-only flag; within this code only WriteEnquiryRecord reads it, returning without saving
    ''' when it is True.
    ''' </summary>
    Public WriteOnly Property EnqReadOnly() As Boolean Implements iEnquiry.EnqReadOnly
        Set(ByVal value As Boolean)
            _readOnly = value
        End Set
    End Property
#End Region


#Region "Methods"

    ''' <summary>
    ''' Copies Enquiry attributes 146 to 149 into Customer attributes 1 to 4 with dms events
    ''' switched off, so the bulk set does not fire per-field events. ReadCustomer runs only when
    ''' Customer attribute 1 is still empty. Controls are refreshed once events are back on.
    ''' </summary>
    Private Sub ReadCustomerRecord()
        dms.NoEvents = True
        dms.CreateRecordOnly("Customer")
        dms.set_data("Customer", 1, , , dms.get_data("Enquiry", 146))
        dms.set_data("Customer", 2, , , dms.get_data("Enquiry", 147))
        dms.set_data("Customer", 3, , , dms.get_data("Enquiry", 148))
        dms.set_data("Customer", 4, , , dms.get_data("Enquiry", 149))
        If dms.get_data("Customer", 1) = "" Then
            ReadCustomer()
        End If
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' The number must be taken before Populate, because ReadEnquiryRecord sends _enquiryNo to the
    ''' server. Exceptions are written to diagnostics and not rethrown, so the caller cannot tell
    ''' that creation failed.
    ''' </summary>
    Public Sub CreateEnquiry() Implements iEnquiry.CreateEnquiry
        'sets the enquiry id (number) 
        _enquiryNo = dms.GetNextNumber("ENQUIRY")
        Try
            Populate()
            'Set date and time etc
            dms.set_data("Enquiry", 34, , , clsDmsData.Date)
            dms.set_data("Enquiry", 110, 1, , clsDmsData.Time)
            dms.set_data("Enquiry", 117, , , dmsuser.StaffNo)
            ' Runs last so the salesman number that Populate may have placed in attribute 5 is the
            ' one loaded.
            PopulateSalesman()
        Catch ex As Exception
            WriteDiagnostics("Error creating new enquiry: " & ex.Message)
        End Try
    End Sub

    ' Changed Finance Type lookup
    Private Sub Populate()
        Try
            ReadEnquiryRecord()
            ' The backup is taken right after the read and before any defaults are filled in, so
            ' enqBkp holds the record exactly as the server returned it.
            dms.set_record("enqBkp", dms.get_record("Enquiry"))
            dms.set_data("EnquiryRef", 1, , , _enquiryNo)
            'set new enquiry date to the current date
            If String.IsNullOrEmpty(dms.get_data("Enquiry", 3)) Then
                dms.set_data("Enquiry", 3, , , clsDmsData.Date)
                If Not _manager Then dms.set_data("Enquiry", 5, , , dmsuser.StaffNo) Else ChooseSalesman()

            End If
            If String.IsNullOrEmpty(dms.get_data("Enquiry", 9)) Then
                dms.set_data("Enquiry", 9, , , dmsuser.BranchNo)
            End If
            If dmsuser.HasPrivilege("1249") Then
                _canRaiseSO = False
            End If


            'Changed Finance Type lookup
            If dms.get_data("Enquiry", 10) = "6" Then
                lblBoatName.Visible = True
                dmsTxtBoatName.Visible = True
            Else
                lblBoatName.Visible = False
                dmsTxtBoatName.Visible = False
            End If
            ' Called after the read so the buttons reflect the freshly loaded attributes 121 and
            ' 124.
            SetFcaButtons()
            setStatusTicks()
            SetCustomerReadOnly() 'New Enquiry is direct entry without calling FIND.
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiry.Populate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each tick shows with padding 0 and uses padding 33 otherwise. Presentation, demo, appraisal
    ''' and order need the value "1" in attribute 33 values 2, 3, 5 and 6. Reserved needs only a
    ''' non-empty value 8, the same value that sets the Reserve/Release caption.
    ''' </summary>
    Private Sub setStatusTicks()
        If dms.get_data("Enquiry", 33, 2) = "1" Then
            'show green tick
            tickPresentation.Padding = New Padding(0)
        Else
            tickPresentation.Padding = New Padding(33)
        End If
        If dms.get_data("Enquiry", 33, 3) = "1" Then
            'show green tick
            tickDemo.Padding = New Padding(0)

        Else
            tickDemo.Padding = New Padding(33)
        End If
        If dms.get_data("Enquiry", 33, 5) = "1" Then
            'show green tick
            tickAppraisal.Padding = New Padding(0)
        Else
            tickAppraisal.Padding = New Padding(33)
        End If
        If dms.get_data("Enquiry", 33, 6) = "1" Then
            'show green tick
            tickOrder.Padding = New Padding(0)
        Else
            tickOrder.Padding = New Padding(33)
        End If
        If dms.get_data("Enquiry", 33, 8) <> "" Then
            'show green tick
            tickReserved.Padding = New Padding(0)
        Else
            tickReserved.Padding = New Padding(33)
        End If
    End Sub
    Private Sub ReadEnquiryRecord()
        Try
            ' The temporary record carries only the enquiry number in attribute 1. The server's
            ' reply replaces the whole Enquiry record.
            dms.CreateRecordOnly("tmp5")
            dms.set_data("tmp5", 1, , , _enquiryNo)
            dms.set_record("Enquiry", dms.CallProg("WIN.READ.ENQUIRY.RECORD", dms.get_record("tmp5")))

            ' The default must be in place before the lookup name is built; with an empty value
            ' the name would end in a bare ".", while the default gives "DMS.SALES360.PIPELINE.1".
            If dms.get_data("Enquiry", 4, 4) = "" Then
                dms.set_data("Enquiry", 4, 4, , 1)
            End If
            lookupStage.LookupItemName = "DMS.SALES360.PIPELINE." & dms.get_data("Enquiry", 4, 4)

            If dms.get_data("Enquiry", 4, 5) = "" Then
                dms.set_data("Enquiry", 4, 5, , 1)
            End If

            If dms.get_data("Enquiry", 33, 8) <> "" Then
                btnReserve.Caption = "Release"
            Else
                btnReserve.Caption = "Reserve"
            End If
            updateIntent()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiry.ReadEnquiryRecord - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Attribute 151 decides both visibility and value: empty text hides the group, and the number
    ''' is clamped to 0..10, so 14 shows as 10 and -2 as 0. When called off the UI thread, the
    ''' update is marshalled through Invoke.
    ''' </summary>
    Private Sub updateIntent()
        Dim bHasIntent As Boolean = dms.get_data("Enquiry", 151) <> ""
        Dim currentGauge As Integer = 0
        currentGauge = dms.get_datanumeric("Enquiry", 151)
        If currentGauge < 0 Then currentGauge = 0
        If currentGauge > 10 Then currentGauge = 10
        If grpBuyerIntentScore.InvokeRequired Then
            grpBuyerIntentScore.Invoke(Sub()
                                           grpBuyerIntentScore.Visible = bHasIntent
                                           LinearScaleComponent1.Value = currentGauge

                                       End Sub)
        Else
            grpBuyerIntentScore.Visible = bHasIntent
            LinearScaleComponent1.Value = currentGauge
        End If


    End Sub
    ''' <summary>
    ''' The payload puts the enquiry number in the first attribute and appends the whole Enquiry
    ''' record after clsDmsData.AM. Each enquiry attribute therefore arrives one position later.
    ''' Errors are only logged.
    ''' </summary>
    Private Sub WriteEnquiryRecord()
        Try
            If _readOnly Then Exit Sub
            dms.CreateRecordOnly("wrt")
            dms.set_data("wrt", 1, , , _enquiryNo)
            dms.get_record("wrt").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal
            dms.CallProg("WIN.WRITE.ENQUIRY.RECORD", dms.get_record("wrt"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiry.WriteEnquiryRecord - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs only with the MOTORVISE licence. If any step fails, a message is shown and the steps
    ''' after the failing one, such as making the warranty controls visible, do not run.
    ''' </summary>
    Private Sub InitializeMotorvise()
        'Load all motorvise API and DMS information is available to work with it.
        If dms.hasLicence("MOTORVISE") Then
            Try
                _motorviseApi = New MotorviseAPI(dms, dmsuser.BranchNo)
                SetQuoteButtonByMotorvise()
                LblRequiredWarranty.Visible = True
                LkpRequiredWarranty.Visible = True
            Catch ex As Exception
                XtraMessageBox.Show(String.Format("Had a problem starting Motorvise services.{0}Please check your integration settings.", vbCrLf), "Ooops!", MessageBoxButtons.OK)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' BtnQuote is enabled only when Enquiry attribute 130 is "1". This overwrites whatever Manager
    ''' or SetFcaButtons set, so the last of these calls decides the button.
    ''' </summary>
    Private Sub SetQuoteButtonByMotorvise()
        'If the enquiry need motorvise and SO raise is enabled then Allow to you create a quote.
        If dms.get_data("Enquiry", 130) = "1" Then
            BtnQuote.Enabled = True
        Else
            BtnQuote.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first gap, showing one message: vehicle price in 131
    ''' value 4, salesman in attribute 5, then salesman email. The email check reads the Salesman
    ''' record, so PopulateSalesman must already have loaded it.
    ''' </summary>
    Private Function HasAllMotorviseRequiredParameters() As Boolean
        'Check if enquiry has all required values to save customer on motorvise
        'Need Required Vehicle Price
        'Need Enquiry Owner Mail
        If String.IsNullOrEmpty(dms.get_data("Enquiry", 131, 4)) Then
            XtraMessageBox.Show("To save the customer on Motorvise the required vehicle need to have a selling price.", "Ooops!", MessageBoxButtons.OK)
            Return False
        ElseIf String.IsNullOrEmpty(dms.get_data("Enquiry", 5)) Then
            XtraMessageBox.Show("To save the customer on Motorvise you need to assign the enquiry to a sales executive.", "Ooops!", MessageBoxButtons.OK)
            Return False
        ElseIf String.IsNullOrEmpty(dms.get_data("Salesman", 4, 3)) Then
            XtraMessageBox.Show(String.Format("Assigned sales executive does not have an email.{0} Please fill it in Setup > Staff Record, logoff and log back in and retry.", vbCrLf), "Ooops!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

    Private Function BuildMotorviseCustomerParameters() As Models.AddCustomerParameters
        Try
            'Make sure the customer postcode has a space before its last three characters.
            Dim customerPostCode As String = dms.get_data("Address", 1, , )
            ' Only space characters are removed before the single space is inserted. For example,
            ' "ab12  3cd" becomes "ab123cd" and then "ab12 3cd". Codes of three characters or
            ' fewer stay without a space.
            customerPostCode = customerPostCode.Replace(" ", "")
            If customerPostCode.Length > 3 Then
                customerPostCode = customerPostCode.Insert(customerPostCode.Length - 3, " ")
            End If
            Dim customerParameters As New Models.AddCustomerParameters With {
                .CustomerEmail = dms.get_data("Customer", 4, 1, 1),                                     'Customer mail
                .CustomerPostcode = customerPostCode,   'Customer post code
                .CustomerHouseNameNumber = dms.get_data("Address", 3, , ),                              'Customer first address line
                .VehicleCurrentMileage = CInt(dms.get_datanumeric("Enquiry", 131, 3, )),                 'Vehicle current mileage
                .VehicleNewUsed = CInt(IIf(dms.get_data("Enquiry", 12, , ) = "1", 1, 2)),                'Vehicle new / used
                .VehicleRegistration = dms.get_data("Enquiry", 15, , ),                                 'Vehicle Reg Number
                .VehicleMake = dms.get_data("Enquiry", 131, 1, ),                                      'Vehicle Name
                .VehicleModel = dms.get_data("Enquiry", 131, 2, ),                                     'Vehicle Desc
                .VehiclePurchasePrice = dms.get_data("Enquiry", 131, 4, )                              'Vehicle Price Required
                }
            ' If Customer 3.1.1 is empty but 4.1.1 is not, both phone fields become 4.1.1 followed
            ' by 4.1.2. Otherwise both take 3.1.1.
            If String.IsNullOrEmpty(dms.get_data("Customer", 3, 1, 1)) AndAlso Not String.IsNullOrEmpty(dms.get_data("Customer", 4, 1, 1)) Then
                customerParameters.CustomerPhone = String.Format("{0}{1}", dms.get_data("Customer", 4, 1, 1), dms.get_data("Customer", 4, 1, 2))
                customerParameters.CustomerAltPhone = String.Format("{0}{1}", dms.get_data("Customer", 4, 1, 1), dms.get_data("Customer", 4, 1, 2))
            Else
                customerParameters.CustomerPhone = dms.get_data("Customer", 3, 1, 1)
                customerParameters.CustomerAltPhone = dms.get_data("Customer", 3, 1, 1)
            End If

            ' Attribute 2 equal to "2" selects the business path, which sends the business name as
            ' first name with usage 2. Any other value uses the personal record with usage 1,
            ' sending the same title field as both title and alternative title.
            If dms.get_data("Enquiry", 2) = "2" Then
                'Business Customer Type
                customerParameters.CustomerFirstName = dms.get_data("BusinessRec", 1, ) 'Business name
                customerParameters.VehicleUsageType = 2
            Else
                'Regular Customer Type
                customerParameters.CustomerAltTitle = dms.get_data("PersonalRec", 1, 1, )        'Customer alternative title
                customerParameters.CustomerTitle = dms.get_data("PersonalRec", 1, 1, )           'Customer title
                customerParameters.CustomerFirstName = dms.get_data("PersonalRec", 1, 2, )       'Customer name
                customerParameters.CustomerLastName = dms.get_data("PersonalRec", 1, 3, )        'Customer last name
                customerParameters.VehicleUsageType = 1
            End If


            customerParameters.SalesmanEmail = dms.get_data("Salesman", 4, 3, )                 'Sales mail
            'Vehicle Warranty to the required vehicle.
            Dim vehicleWarranty = dms.get_data("Enquiry", 132, )
            ' TryParse leaves the property at its default when the text matches no member of the
            ' enum, and the result is not checked.
            [Enum].TryParse(vehicleWarranty, customerParameters.VehicleWarranty)
            Return customerParameters
        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_BuildMotorviseCustomerParameters - Error: {ex.Message}")
            XtraMessageBox.Show(String.Format("Got some problem saving customer on Motorvise.{0}Details: {1}.", vbCrLf, ex.Message), "Ooops!", MessageBoxButtons.OK)
            ' After the message the caller receives an empty parameters object rather than
            ' Nothing.
            Return New Models.AddCustomerParameters
        End Try



    End Function

    ''' <summary>
    ''' Each licence reveals only its own items, and the two flags here are only ever set to True.
    ''' SetFcaButtons runs afterwards so the button states match the new flags.
    ''' </summary>
    Private Sub SetFcaLicence()
        If dms.hasLicence("CIS") Then
            BtnCIS.Visibility = BarItemVisibility.Always
            _cisLicenced = True
        End If

        If dms.hasLicence("RECOMMENDATION.FORM") Then
            btnRecommandation.Visibility = BarItemVisibility.Always
            LblHpiCheck.Visible = True
            LkpHpiCheck.Visible = True
            _recommendationFLicenced = True
        End If

        If dms.hasLicence("FINANCE.PROPOSAL") Then
            BtnSubmitProposal.Visibility = BarItemVisibility.Always
        End If

        SetFcaButtons()
    End Sub

    Private Sub SetFcaButtons()
        ' Buttons change only when both CIS and recommendation are licensed. Recommendation needs
        ' a non-empty attribute 121 and quote needs a non-empty attribute 124; otherwise neither
        ' button is touched.
        If _cisLicenced AndAlso _recommendationFLicenced Then
            If dms.get_data("Enquiry", 121) = String.Empty Then

                btnRecommandation.Enabled = False
            Else

                btnRecommandation.Enabled = True

            End If

            If dms.get_data("Enquiry", 124) = String.Empty Then

                BtnQuote.Enabled = False
            Else
                BtnQuote.Enabled = True
            End If
        End If


    End Sub

    Private Sub PopulateMultiPx()
        ' The additional-PX collection is built from the raw text of attribute 66, and the view
        ' button is enabled only when that text is non-empty.
        If dms.get_data("Enquiry", 66).Length > 0 Then
            _multiPXs = New JalriToAdditionalPxCollection(dms.get_data("Enquiry", 66))
            dmsBtnMultiPxView.Enabled = True
        Else
            dmsBtnMultiPxView.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each of the three values in attribute 95 is parsed on its own, and an unparsable one counts
    ''' as 0. For example, 12.50, 30 and "x" give 42.50; the label shows "42.50" and attribute 57
    ''' stores 4250.
    ''' </summary>
    Private Sub TotalRecon()
        Dim sparesVal As Double = 0.0
        Dim serviceVal As Double = 0.0
        Dim otherVal As Double = 0.0
        Try
            sparesVal = Double.Parse(dms.get_datamr2("Enquiry", 95, 1))
        Catch
        End Try
        Try
            serviceVal = Double.Parse(dms.get_datamr2("Enquiry", 95, 2))
        Catch
        End Try
        Try
            otherVal = Double.Parse(dms.get_datamr2("Enquiry", 95, 3))
        Catch
        End Try
        Dim total As Double = sparesVal + serviceVal + otherVal
        lblTotRefurb.Text = total.ToString("0.00")
        dms.set_data("Enquiry", 57, , , total * 100)
    End Sub

    ''' <summary>
    ''' A registration in attribute 63 is required. Attribute 51 joins HpiVehicle values 1.1 to 1.8
    ''' with ".", and four more single values are copied into attributes 55, 67, 68 and 52. A
    ''' non-empty 1.1 makes the model view-only.
    ''' </summary>
    Private Sub PXHpiLookUp()
        If String.IsNullOrEmpty(dms.get_data("Enquiry", 63)) Then
            clsDmsData.DmsMsgbox("Enter Reg No before clicking Lookup button", MsgBoxStyle.Information, "HPI Check")
            Exit Sub
        End If
        Dim Hpi As New MinoZa.Hpi
        Try
            Hpi.DescriptiveCheck(dms.get_data("Enquiry", 63), True, True)
            dms.CreateRecordOnly("HpiVehicle")
            dms.set_record("HpiVehicle", Hpi.BuildCustomerRecord("tmp" & System.Environment.MachineName))
            dms.set_data("Enquiry", 51, , , dms.get_data("HpiVehicle", 1, 1) & "." & dms.get_data("HpiVehicle", 1, 2) & "." & dms.get_data("HpiVehicle", 1, 3) & "." & dms.get_data("HpiVehicle", 1, 4) & "." & dms.get_data("HpiVehicle", 1, 5) & "." & dms.get_data("HpiVehicle", 1, 6) & "." & dms.get_data("HpiVehicle", 1, 7) & "." & dms.get_data("HpiVehicle", 1, 8))
            dms.set_data("Enquiry", 55, , , dms.get_data("HpiVehicle", 3, , ))
            dms.set_data("Enquiry", 67, , , dms.get_data("HpiVehicle", 7, 1, ))
            dms.set_data("Enquiry", 68, , , dms.get_data("HpiVehicle", 9, 1, ))
            dms.set_data("Enquiry", 52, , , dms.get_data("HpiVehicle", 13, 2, ))
            If dms.get_data("HpiVehicle", 1, 1, ) <> "" Then
                DmsModel2.ViewOnly = True
            Else
                DmsModel2.ViewOnly = False
            End If
            If Not IsNothing(Hpi.QualaVelData) Then
                _vdat = Hpi.QualaVelData

            Else
                _vdat = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("Error in HPI Vehicle Lookup: " & ex.Message)
        End Try
        ' Sits outside the Try, so the appraisal button is re-evaluated even when the lookup
        ' failed.
        btnRibbonAppraisal.Enabled = ToggleFullAppraisal()

    End Sub

    ''' <summary>
    ''' Passes the collection together with the current record string, which stays empty when no
    ''' Enquiry record exists. ViewStandardPX below passes Nothing instead of the collection. The
    ''' Using blocks dispose each dialog once it closes.
    ''' </summary>
    Private Sub ViewMultiPX()
        Dim EnquiryRecord As String = String.Empty
        If dms.RecordExists("Enquiry") Then
            EnquiryRecord = dms.get_record("Enquiry").StringVal

        End If
        Using frm As New frmEnquiryViewMultiPX(_multiPXs, EnquiryRecord)
            frm.ShowDialog()
        End Using
    End Sub
    Private Sub ViewStandardPX()
        Dim EnquiryRecord As String = String.Empty
        If dms.RecordExists("Enquiry") Then
            EnquiryRecord = dms.get_record("Enquiry").StringVal
        End If
        Using frm As New frmEnquiryViewMultiPX(Nothing, EnquiryRecord)
            frm.ShowDialog()
        End Using



    End Sub


    Private Sub PopulateSalesman()

        ' The Salesman record is loaded only when attribute 5 is set and no record is loaded or
        ' the loaded one has a different id, so repeated calls do not re-read. An empty attribute
        ' 5 leaves any existing Salesman record in place.
        If Not String.IsNullOrEmpty(dms.get_data("Enquiry", 5)) Then
            If (Not dms.RecordExists("Salesman")) OrElse dms.get_Id("Salesman") <> dms.get_data("Enquiry", 5) Then
                dms.createrecord("Salesman", "STAFF", dms.get_data("Enquiry", 5), clsDmsData.ReadAction.NoInput)
            End If
        End If


    End Sub


    ''' <summary>
    ''' Source in 4.1 and method in 4.3 must both be present; otherwise it returns False after a
    ''' message. It sends the same payload as WriteEnquiryRecord but ignores _readOnly and has no
    ''' Try, so CallProg exceptions reach the caller. The CallProg result is not inspected.
    ''' </summary>
    Private Function QuickSave() As Boolean

        If String.IsNullOrEmpty(dms.get_data("Enquiry", 4, 1)) OrElse String.IsNullOrEmpty(dms.get_data("Enquiry", 4, 3)) Then
            DorleVo.clsDmsData.DmsMsgbox("Must enter Enquiry Source & Method!", MsgBoxStyle.Exclamation, "Enquiry Source/Type Missing")
            Return False
        End If
        dms.CreateRecordOnly("wrt")
        dms.set_data("wrt", 1, , , _enquiryNo)
        dms.get_record("wrt").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal
        dms.CallProg("WIN.WRITE.ENQUIRY.RECORD", dms.get_record("wrt"))
        Return True

    End Function

#End Region

End Class
