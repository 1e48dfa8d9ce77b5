' Backs an enquiry form that loads an enquiry record through a host program call keyed on the
' enquiry number, keeps a backup copy, fills in defaults such as date, salesman and branch, and
' writes it back unless marked read-only. The methods share state through the dms named-record
' store ("Enquiry", "EnqBkp", "Customer", "BusinessRec"/"PersonalRec", "Salesman"), so a method
' that reads a record depends on an earlier call having loaded it. For example,
' BuildMotorviseCustomerParameters reads the records left by ReadCustomerRecord and
' PopulateSalesman. Licence checks reveal toolbar buttons and controls. The Manager setter,
' SetFcaButtons and SetQuoteButtonByMotorvise all set BtnQuote.Enabled, so whichever runs last
' decides its state. Helpers also cover HPI lookups into the enquiry, refurbishment totals and the
' part-exchange viewers.
Imports System.ComponentModel
Imports System.Security.Policy

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports PrideRel
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports DorleVo
Imports DmsObjects
Imports PrideRel.HpiConversion
Imports NodaTime

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    Private _customerVehicles As New List(Of CustomerVehicle)
    ''' <summary>
    ''' Starts True and is only ever cleared, by Populate when the user holds privilege "1249"; the
    ''' Manager setter uses it to decide whether a non-manager still gets the quote button.
    ''' </summary>
    Private _canRaiseSO As Boolean = True

    Private WithEvents Fga As NavigatorFga

    Public Sub New(manager As Boolean)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._manager = manager
        ' Creates empty "Enquiry" and "EnqBkp" records straight away, so the Customer property and
        ' Populate can read and write fields before any enquiry has been loaded.
        dms.CreateRecordOnly("Enquiry")
        dms.CreateRecordOnly("EnqBkp")
    End Sub

    Public Property EnquiryNo() As String Implements iEnquiry.EnquiryNo
        Get
            Return _enquiryNo
        End Get
        Set(ByVal value As String)
            ' Empty values are ignored and the previous number is kept, so this property cannot
            ' clear an enquiry number once it is set.
            If Not value.IsNullOrEmpty Then
                _enquiryNo = value
            End If
        End Set
    End Property

    Public Property Customer() As String Implements iEnquiry.Customer
        Get
            ' The customer key lives in field 1 of the enquiry record; the setter also mirrors it
            ' into _customerId, which ReadCustomerRecord uses as the key of the customer record it
            ' reads.
            Return dms.data("Enquiry", 1)
        End Get
        Set(ByVal Value As String)
            dms.data("Enquiry", 1) = Value
            _customerId = Value
        End Set
    End Property

    Public Property Manager As Boolean Implements iEnquiry.Manager
        Set(value As Boolean)
            _manager = value

            ' The close-log button is open to managers and to anyone holding privilege "12002",
            ' whatever their manager flag.
            If dmsUser.HasPrivilege("12002") OrElse value Then
                Me.btnCloseLog2.Enabled = True
            Else
                Me.btnCloseLog2.Enabled = False
            End If

            Me.BtnQuote.Enabled = value
            Me.txtCustomerPrice.Enabled = value
            Me.txtSiv.Enabled = value
            Me.txtUnderWritten.Enabled = value

            ' A non-manager falls back to _canRaiseSO. Because Populate may clear that flag,
            ' setting Manager before Populate has run uses the default True.
            If Not Me.BtnQuote.Enabled Then
                Me.BtnQuote.Enabled = _canRaiseSO
            End If
        End Set

        Get
            Return _manager
        End Get
    End Property

    Public WriteOnly Property EnqReadOnly() As Boolean Implements iEnquiry.EnqReadOnly
        Set(ByVal Value As Boolean)
            ' Only stored here; WriteEnquiryRecord checks it and skips the write without telling
            ' the user.
            _readOnly = Value
        End Set
    End Property

    Private Sub ReadCustomerRecord()
        ' Field 2 equal to "2" selects the business layout, and any other value selects personal.
        ' Both paths fill Customer fields 1 to 5 from the matching record and leave that record
        ' locked.
        If dms.data("Enquiry", 2) = "2" Then
            ' Business
            dms.CreateRecord("BusinessRec", "CUSTOMERS.BUSINESS", _customerId, DorleVo.clsDmsData.ReadAction.LeaveLocked)
            dms.data("Customer", 1) = dms.data("BusinessRec", 1)
            dms.data("Customer", 2) = dms.data("BusinessRec", 4, 1, 1) & " " & dms.data("BusinessRec", 4, 1, 2)
            dms.data("Customer", 3) = dms.data("BusinessRec", 4, 5, 1)
            dms.data("Customer", 4) = dms.data("BusinessRec", 4, 3, 1)
            dms.data("Customer", 5) = dms.data("BusinessRec", 4, 3, 2)
        Else
            ' Personal
            dms.CreateRecord("PersonalRec", "CUSTOMERS", _customerId, DorleVo.clsDmsData.ReadAction.LeaveLocked)
            ' The personal name joins three subfields with spaces. If all three are empty, the
            ' result is "  ", which is empty once the spaces are removed, so the enquiry falls
            ' through to the business branch.
            dms.data("Customer", 1) = dms.data("PersonalRec", 1, 1, 0) & " " & dms.data("PersonalRec", 1, 2, 0) & " " & dms.data("PersonalRec", 1, 3, 0)
            If dms.data("Customer", 1).Replace(" ", String.Empty) = String.Empty Then
                ' Might be an account masquerading as personal.
                dms.data("Enquiry", 2) = "2"
                dms.CreateRecord("BusinessRec", "CUSTOMERS.BUSINESS", _customerId, DorleVo.clsDmsData.ReadAction.LeaveLocked)
                dms.data("Customer", 1) = dms.data("BusinessRec", 1)
                dms.data("Customer", 2) = dms.data("BusinessRec", 4, 1, 1) & " " & dms.data("BusinessRec", 4, 1, 2)
                dms.data("Customer", 3) = dms.data("BusinessRec", 4, 5, 1)
                dms.data("Customer", 4) = dms.data("BusinessRec", 4, 3, 1)
                dms.data("Customer", 5) = dms.data("BusinessRec", 4, 3, 2)
            Else
                dms.data("Customer", 2) = dms.data("PersonalRec", 4, 1, 1) & " " & dms.data("PersonalRec", 4, 1, 2)
                dms.data("Customer", 3) = dms.data("PersonalRec", 4, 5, 1)
                dms.data("Customer", 4) = dms.data("PersonalRec", 4, 3, 1)
                dms.data("Customer", 5) = dms.data("PersonalRec", 4, 3, 2)
            End If
        End If
    End Sub

    Public Sub CreateEnquiry() Implements iEnquiry.CreateEnquiry
        ' The number is taken from the ENQUIRY sequence before Populate, because Populate reads
        ' the record keyed on _enquiryNo. If a later step throws, the error is only logged and the
        ' number has already been consumed.
        _enquiryNo = dms.GetNextNumber("ENQUIRY")
        Try
            Populate()
            ' The creation date goes in field 34, the time in field 110 value 1 and the creating
            ' staff number in field 117. After that, PopulateSalesman loads the staff record for
            ' whoever field 5 names.
            dms.data("Enquiry", 34) = [Date]()
            dms.data("Enquiry", 110, 1) = Time()
            dms.data("Enquiry", 117) = dmsUser.StaffNo
            PopulateSalesman()
        Catch ex As Exception
            WriteDiagnostics($"Error creating new enquiry: {ex.Message}")
        End Try

    End Sub


    Private Sub Populate()
        Try
            ReadEnquiryRecord()
            ' The backup is copied right after the read and before any defaults are applied, so
            ' "EnqBkp" holds the record as stored rather than as this method changes it.
            dms.record("enqBkp") = dms.record("Enquiry")

            dms.data("EnquiryRef", 1) = _enquiryNo

            ' An empty field 3 marks a new enquiry. It gets today's date and a salesman: the
            ' current user for non-managers, or a manager's choice through ChooseSalesman.
            If dms.data("Enquiry", 3).IsNullOrEmpty Then
                ' Date New Enquiry
                dms.data("Enquiry", 3) = [Date]()
                If Not _manager Then
                    dms.data("Enquiry", 5) = dmsUser.StaffNo
                Else
                    ChooseSalesman()
                End If
            End If

            If dms.data("Enquiry", 9).IsNullOrEmpty Then
                ' Branch No
                dms.data("Enquiry", 9) = dmsUser.BranchNo
            End If

            If dmsUser.HasPrivilege("1249") Then
                _canRaiseSO = False
            End If

            ' Enquiry type "6" shows the boat name controls, and every other value hides them.
            If dms.data("Enquiry", 10) = "6" Then ' Marine
                Me.lblBoatName.Visible = True
                Me.dmsTxtBoatName.Visible = True
            Else
                Me.lblBoatName.Visible = False
                Me.dmsTxtBoatName.Visible = False
            End If

            ' Runs last, so when both FCA licences are present its quote button state overrides
            ' whatever earlier code set.
            SetFcaButtons()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiry.Populate - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ReadEnquiryRecord()
        Try
            dms.CreateRecordOnly("tmp5")

            ' The enquiry number travels as the only field of the scratch "tmp5" record. The host
            ' program's reply then replaces the whole "Enquiry" record, and if the call throws,
            ' the previous contents stay in place.
            dms.data("tmp5", 1) = _enquiryNo

            dms.record("Enquiry") = dms.CallProg("WIN.READ.ENQUIRY.RECORD", dms.record("tmp5"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiry.ReadEnquiryRecord - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub WriteEnquiryRecord()
        Try
            If _readOnly Then
                Exit Sub
            End If

            dms.CreateRecordOnly("wrt")

            dms.data("wrt", 1) = _enquiryNo

            ' The payload is the enquiry number, then an attribute mark, then the entire enquiry
            ' record, so each enquiry field sits one attribute later in "wrt" than it does in
            ' "Enquiry".
            dms.record("wrt").StringVal &= AM & dms.record("Enquiry").StringVal
            dms.CallProg("WIN.WRITE.ENQUIRY.RECORD", dms.record("wrt"))
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEnquiry.WriteEnquiryRecord - Error: {ex.Message}")
        End Try


    End Sub

    Private Sub InitializeMotorvise()
        ' If the API constructor throws, only the message is shown. The warranty controls stay
        ' hidden and the quote button keeps its earlier state.
        If dms.hasLicence("MOTORVISE") Then
            Try
                _motorviseApi = New MotorviseAPI(dms, dmsUser.BranchNo)
                SetQuoteButtonByMotorvise()
                LblRequiredWarranty.Visible = True
                LkpRequiredWarranty.Visible = True
            Catch ex As Exception
                XtraMessageBox.Show($"Had a problem starting Motorvise services.{vbCrLf}Please check your integration settings.", "Ooops!", MessageBoxButtons.OK)
            End Try
        End If
    End Sub

    Private Sub SetQuoteButtonByMotorvise()
        ' Only the exact value "1" in field 130 enables quoting; an empty field or any other value
        ' disables it.
        If dms.data("Enquiry", 130) = "1" Then
            Me.BtnQuote.Enabled = True
        Else
            Me.BtnQuote.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, each with its own message: selling
    ''' price in field 131 value 4, assigned salesman in field 5, then that salesman's email. The
    ''' email check needs the "Salesman" record that PopulateSalesman loads.
    ''' </summary>
    Private Function HasAllMotorviseRequiredParameters() As Boolean
        If dms.data("Enquiry", 131, 4).IsNullOrEmpty Then
            XtraMessageBox.Show("To save the customer on Motorvise the required vehicle need to have a selling price.", "Ooops!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("Enquiry", 5).IsNullOrEmpty Then
            XtraMessageBox.Show("To save the customer on Motorvise you need to assign the enquiry to a sales executive.", "Ooops!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("Salesman", 4, 3).IsNullOrEmpty Then
            XtraMessageBox.Show($"Assigned sales executive does not have an email.{vbCrLf} Please fill it in Setup > Staff Record, logoff and log back in and retry.", "Ooops!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

    Private Function BuildMotorviseCustomerParameters() As Plugins.Master.Motorvise.Models.AddCustomerParameters
        Try
            Dim postCode = dms.data("Address", 1)
            postCode = postCode.Replace(" ", "")

            ' Spaces are stripped, then one space goes before the last three characters. For
            ' example, "SW1A1AA" (7 characters) gets a space at index 4 and becomes "SW1A 1AA",
            ' and "m1 1aa" becomes "m1 1aa" again. Values of three characters or fewer are left
            ' without a space.
            If postCode.Length > 3 Then
                postCode = postCode.Insert(postCode.Length - 3, " ")
            End If

            ' Field 12 equal to "1" means a new vehicle, and every other value, including empty,
            ' means used.
            Dim customerParameters As New Plugins.Master.Motorvise.Models.AddCustomerParameters With {
                .CustomerEmail = dms.data("Customer", 4, 1, 1),
                 .CustomerPostcode = postCode,
                 .CustomerHouseNameNumber = dms.data("Address", 3),
                 .VehicleCurrentMileage = dms.datanumeric("Enquiry", 131, 3),
                 .VehicleNewUsed = IIf(dms.data("Enquiry", 12) = "1", Plugins.Master.Motorvise.Models.VehicleType.NEW, Plugins.Master.Motorvise.Models.VehicleType.USED),
                 .VehicleRegistration = dms.data("Enquiry", 15),
                 .VehicleMake = dms.data("Enquiry", 131, 1),
                 .VehicleModel = dms.data("Enquiry", 131, 2),
                 .VehiclePurchasePrice = dms.data("Enquiry", 131, 4)
            }

            ' When Customer field 3 value 1 subvalue 1 is empty but field 4 value 1 subvalue 1 is
            ' not, both phone numbers become subvalues 1 and 2 of field 4 value 1 joined together.
            ' Otherwise both take field 3 value 1 subvalue 1, even if it is empty.
            If dms.data("Customer", 3, 1, 1).IsNullOrEmpty() AndAlso Not dms.data("Customer", 4, 1, 1).IsNullOrEmpty() Then
                customerParameters.CustomerPhone = String.Format("{0}{1}", dms.data("Customer", 4, 1, 1), dms.data("Customer", 4, 1, 2))
                customerParameters.CustomerAltPhone = String.Format("{0}{1}", dms.data("Customer", 4, 1, 1), dms.data("Customer", 4, 1, 2))
            Else
                customerParameters.CustomerPhone = dms.data("Customer", 3, 1, 1)
                customerParameters.CustomerAltPhone = dms.data("Customer", 3, 1, 1)
            End If

            ' This reads field 2 again, which ReadCustomerRecord may have switched to "2", and
            ' takes names from whichever of "BusinessRec" or "PersonalRec" that method loaded.
            If dms.data("Enquiry", 2) = "2" Then
                ' Business
                customerParameters.CustomerFirstName = dms.data("BusinessRec", 1)
                customerParameters.VehicleUsageType = Plugins.Master.Motorvise.Models.UsageType.BusinessUser
            Else
                ' Personal
                customerParameters.CustomerAltTitle = dms.data("PersonalRec", 1, 1, 0)
                customerParameters.CustomerTitle = dms.data("PersonalRec", 1, 1, 0)
                customerParameters.CustomerFirstName = dms.data("PersonalRec", 1, 2, 0)
                customerParameters.CustomerLastName = dms.data("PersonalRec", 1, 3, 0)
                customerParameters.VehicleUsageType = Plugins.Master.Motorvise.Models.UsageType.PrivateBuyer
            End If

            customerParameters.SalesmanEmail = dms.data("Salesman", 4, 3)

            ' The TryParse result is discarded, so an empty or unrecognised field 132 leaves
            ' VehicleWarranty at its default value.
            [Enum].TryParse(dms.data("Enquiry", 132), customerParameters.VehicleWarranty)

            Return customerParameters
        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_BuildMotorviseCustomerParameters - Error: {ex.Message}")
            XtraMessageBox.Show($"Got some problem saving customer on Motorvise.{vbCrLf}Details: {ex.Message}.", "Ooops!", MessageBoxButtons.OK)
            ' On failure the caller still gets a parameters object, just an empty one, after the
            ' error has been logged and shown.
            Return New Plugins.Master.Motorvise.Models.AddCustomerParameters()
        End Try
    End Function

    ''' <summary>
    ''' Each licence reveals its own button on its own. The CIS and recommendation flags are only
    ''' ever set to True here, and SetFcaButtons needs both of them.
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
        'to show the button cis must be licenced and frm also must be licenced 
        If _cisLicenced AndAlso _recommendationFLicenced Then
            ' Only when both licences are present does field 121 gate the recommendation button
            ' and field 124 gate the quote button. Without both, neither button is touched here.
            If dms.data("Enquiry", 121) = String.Empty Then
                'if recommendation for is empty, button shouldn't be clickable.
                Me.btnRecommandation.Enabled = False
            Else
                Me.btnRecommandation.Enabled = True
            End If

            If dms.data("Enquiry", 124) = String.Empty Then
                'if vehicle status is empty, button shouldn't be clickable.
                Me.BtnQuote.Enabled = False
            Else
                Me.BtnQuote.Enabled = True
            End If
        End If

    End Sub

    Private Sub PopulateMultiPx()
        ' A non-empty field 66 is parsed into the extra part-exchange collection. When it is empty
        ' the view button is disabled, but any earlier _multiPXs value is left as it was.
        If dms.data("Enquiry", 66).Length > 0 Then
            _multiPXs = New JalriToAdditionalPxCollection(dms.data("Enquiry", 66))
            dmsBtnMultiPxView.Enabled = True
        Else
            dmsBtnMultiPxView.Enabled = False
        End If
    End Sub

    Private Sub TotalRecon()
        Dim recon As Double = 0
        Dim rectifications As Double = 0
        Dim valet As Double = 0
        Dim total As Double
        Try
            ' Each of the three refurbishment values is parsed on its own, and one that fails to
            ' parse stays 0. For example, 120.50, an unparsable value and 15.25 give 135.75.
            recon = Double.Parse(dms.datamr2("Enquiry", 95, 1))
        Catch
        End Try
        Try
            rectifications = Double.Parse(dms.datamr2("Enquiry", 95, 2))
        Catch
        End Try
        Try
            valet = Double.Parse(dms.datamr2("Enquiry", 95, 3))
        Catch
        End Try

        total = recon + rectifications + valet
        lblTotRefurb.Text = total.ToString("0.00")
        ' The label shows two decimals, while field 57 stores the total times 100. For example,
        ' 135.75 is shown as "135.75" and stored as 13575.
        dms.data("Enquiry", 57) = total * 100
    End Sub

    Private Sub PXHpiLookUp()
        Dim HpiLookUp As Hpi
        ' The registration in field 63 is required; without it the lookup is refused and the
        ' appraisal button is left unchanged.
        If dms.data("Enquiry", 63).IsNullOrEmpty Then
            DmsMsgBox("Enter Reg No before clicking Lookup button", vbInformation, "HPI Check")
            Exit Sub
        End If
        HpiLookUp = New Hpi
        Try
            HpiLookUp.DescriptiveCheck(dms.data("Enquiry", 63), True, True)
            dms.CreateRecordOnly("HpiVehicle")
            dms.record("HpiVehicle") = HpiLookUp.BuildCustomerRecord("tmp" & Environment.MachineName)
            ' Put HPI data into the Enquiry record.
            dms.data("Enquiry", 51) = dms.data("HpiVehicle", 1, 1) & "." & dms.data("HpiVehicle", 1, 2) & "." &
                                      dms.data("HpiVehicle", 1, 3) & "." & dms.data("HpiVehicle", 1, 4) & "." &
                                      dms.data("HpiVehicle", 1, 5) & "." & dms.data("HpiVehicle", 1, 6) & "." &
                                      dms.data("HpiVehicle", 1, 7) & "." & dms.data("HpiVehicle", 1, 8)
            dms.data("Enquiry", 55) = dms.data("HpiVehicle", 3, 0)
            dms.data("Enquiry", 67) = dms.data("HpiVehicle", 7, 1)
            dms.data("Enquiry", 68) = dms.data("HpiVehicle", 9, 1)
            dms.data("Enquiry", 52) = dms.data("HpiVehicle", 13, 2)

            ' When the lookup has no such data, _vdat is set to Nothing, so a value from an
            ' earlier lookup is not carried over.
            If Not IsNothing(HpiLookUp.QualaVelData) Then
                _vdat = HpiLookUp.QualaVelData
            Else
                _vdat = Nothing
            End If

        Catch gx As Exception
            WriteDiagnostics($"Error in HPI Vehicle Lookup: {gx.Message}")
        End Try

        ' This sits outside the Try, so the appraisal button is re-evaluated even when the lookup
        ' failed.
        Me.btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub ViewMultiPX()
        Dim recordId As String = String.Empty

        If (dms.RecordExists("Enquiry")) Then
            ' The child form receives the whole enquiry record as a string, or an empty string
            ' when no "Enquiry" record exists.
            recordId = dms.record("Enquiry").StringVal
        End If

        'this line operates "using statement" wich is execute this line, then automatically free the resource.
        'free the resource is equivalent to this.Dispose()
        Using multiPxForm As New frmEnquiryViewMultiPX(_multiPXs, recordId)
            multiPxForm.ShowDialog() ' Opens the child form as a modal dialog
        End Using
    End Sub

    Private Sub ViewStandardPX()
        Dim recordId As String = String.Empty

        If (dms.RecordExists("Enquiry")) Then
            recordId = dms.record("Enquiry").StringVal
        End If

        ' This is the same viewer as ViewMultiPX, but with no extra part-exchange collection, so
        ' only the record string is passed.
        Using standardPxForm As New frmEnquiryViewMultiPX(Nothing, recordId)
            standardPxForm.ShowDialog() ' Opens the child form as a modal dialog
        End Using
    End Sub

    Private Sub PopulateSalesman()
        If Not dms.data("Enquiry", 5).IsNullOrEmpty Then
            ' The STAFF record is re-read only when it is missing or belongs to someone other than
            ' the salesman in field 5, which avoids repeated reads and locks. An empty field 5
            ' leaves any existing "Salesman" record untouched.
            If Not dms.RecordExists("Salesman") OrElse dms.Id("Salesman") <> dms.data("Enquiry", 5) Then
                dms.CreateRecord("Salesman", "STAFF", dms.data("Enquiry", 5), DorleVo.clsDmsData.ReadAction.LeaveLocked)
            End If
        End If
    End Sub
#Region "iEnquiry"

    ''' <summary>
    ''' These interface members just forward to the form's own Show, ShowDialog and Dispose, so
    ''' callers holding only iEnquiry can display and release the form.
    ''' </summary>
    Private Sub iEnquiry_Show() Implements iEnquiry.Show
        Show()
    End Sub
    Private Sub iEnquiry_ShowDialog() Implements iEnquiry.ShowDialog
        ShowDialog()
    End Sub
    Private Sub iEnquiry_Dispose() Implements iEnquiry.Dispose
        Dispose()
    End Sub

#End Region
End Class
