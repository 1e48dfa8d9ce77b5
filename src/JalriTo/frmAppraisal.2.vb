' Keeps the appraisal form's identity numbers, vehicle details and state flags, and moves data
' between the shared dms record store and the screen. The constructors load records such as
' "Enquiry", "Customer", "Salesman" and "Hpi" into dms and then cover the form with a loading
' panel. WriteAppraisalRecord gathers screen values into the "Appraisal" record and passes it to a
' server program. ResetAppraisalRecord blanks that record but keeps a few key fields.
' SetVehicleInfo fills Appraisal vehicle fields either from the enquiry or, for a multi-px
' appraisal, from the Hpi or vehicleDataPlus records. DisplayProvence fetches an Experian check
' for Appraisal field 12, writes its HTML to a temp file and embeds a display control on the
' provenance tab.
Imports PrideRel
Imports System.IO
Imports System.Xml.XPath
Imports DorleVo
Imports DevExpress.XtraEditors
Imports MinoZa
Imports Navigator.Core.Common.Helpers

Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

#Region "Controls"

#End Region

#Region "Variable Declarations"

    Public Property HasValuationChanged As Boolean
        Get
            Return _HasValuationChanged
        End Get
        Set(value As Boolean)
            _HasValuationChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Defines a unique appraisal number
    ''' </summary>
    ''' <value>Unique appraisal number (<see cref="System.String"></see>)</value>
    Public Property AppraisalNumber() As String
        Get
            Return _AppraisalNumber
        End Get
        Set(ByVal Value As String)
            _AppraisalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Defines a unique enquiry number
    ''' </summary>
    ''' <value>Unique enquiry number (<see cref="System.String"></see>)</value>
    Public Property EnquiryNumber() As String
        Get
            Return _EnquiryNumber
        End Get
        Set(ByVal Value As String)
            _EnquiryNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Defines a unique customer number
    ''' </summary>
    ''' <value>Unique customer number (<see cref="System.String"></see>)</value>
    Public Property CustomerNumber() As String
        Get
            Return _CustomerNumber
        End Get
        Set(ByVal Value As String)
            _CustomerNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' WriteAppraisalRecord calls SaveVehicleData only when this is not Nothing, so leaving it
    ''' unset skips that step without an error.
    ''' </summary>
    Public Property VehicleData() As VehicleIdentity
        Get
            Return _VehicleData
        End Get
        Set(ByVal Value As VehicleIdentity)
            _VehicleData = Value
        End Set
    End Property

    Public Property BoatName As String
        Get
            Return _BoatName
        End Get

        Set(ByVal value As String)
            _BoatName = value
        End Set

    End Property

    Public Property MultiPxData As String
        Get
            Return _MultiPxData
        End Get
        Set(value As String)
            _MultiPxData = value
        End Set
    End Property

    ''' <summary>
    ''' Whether the vehicle is a car, van, truck, motorbike or boat
    ''' </summary>
    Private _VehicleType As String = "Car"
    ''' <summary>
    ''' Defaults to "Car" until a caller assigns another value.
    ''' </summary>
    Public Property VehicleType As String
        Get
            Return _VehicleType
        End Get
        Set(ByVal value As String)
            _VehicleType = value
        End Set
    End Property
    ''' <summary>
    ''' Held as a string with a default of "0", not as a number.
    ''' </summary>
    Private _VType As String = "0"
    Public Property VType() As String
        Get
            Return _VType
        End Get
        Set(ByVal Value As String)
            _VType = Value
        End Set
    End Property

    ''' <summary>
    ''' Whether the appraisal is for read-only or not
    ''' </summary>
    Private _IsReadOnly As Boolean = False
    Public Property IsReadOnly As Boolean
        Get
            Return _IsReadOnly
        End Get
        Set(ByVal value As Boolean)
            _IsReadOnly = value
        End Set
    End Property

    Public Property SIV() As String
        Get
            Return _SIV
        End Get
        Set(ByVal Value As String)
            _SIV = Value
        End Set
    End Property

    Public Property MotExp() As String
        Get
            Return _MotExp
        End Get
        Set(ByVal Value As String)
            _MotExp = Value
        End Set
    End Property

    Public Property Refurb() As String
        Get
            Return _Refurb
        End Get
        Set(ByVal Value As String)
            _Refurb = Value
        End Set
    End Property

    Public Property CustPrice() As String
        Get
            Return _CustPrice
        End Get
        Set(ByVal Value As String)
            _CustPrice = Value
        End Set
    End Property

    Public Property Mileage() As String
        Get
            Return _Mileage
        End Get
        Set(ByVal Value As String)
            _Mileage = Value
        End Set
    End Property

    Public Property VehColour() As String
        Get
            Return _VehColour
        End Get
        Set(ByVal Value As String)
            _VehColour = Value
        End Set
    End Property

    Public Property RegDate() As String
        Get
            Return _RegDate
        End Get
        Set(ByVal Value As String)
            _RegDate = Value
        End Set
    End Property

    Public Property UwNotes() As String
        Get
            Return _UwNotes
        End Get
        Set(ByVal Value As String)
            _UwNotes = Value
        End Set
    End Property

    ''' <summary>
    ''' Set to True by the read-only constructor, which also creates an empty Enquiry record.
    ''' </summary>
    Private _StraightRead As Boolean = False
    Public Property StraightRead() As Boolean
        Get
            Return _StraightRead
        End Get
        Set(ByVal Value As Boolean)
            _StraightRead = Value
        End Set
    End Property

    Private _viewOnly As Boolean = False

    ''' <summary>
    ''' Becomes True only after the server save call returns without an exception; a missing VIN or
    ''' a failed save leaves it unchanged.
    ''' </summary>
    Private _saved As Boolean = False
    ''' <summary>
    ''' Chooses the source in SetVehicleInfo: False copies from Enquiry, True copies from Hpi or
    ''' vehicleDataPlus. Only the last constructor sets it.
    ''' </summary>
    Private _isMultiPxAppraisal As Boolean = False
    Private _calculating As Boolean = False
    Private _newAppraisal As Boolean = False
    Private _vehDataPop As Boolean = False
    Private _overallAssPop As Boolean = False
    Private _grphPop As Boolean = False
    Private _showSecondayVehicleType As Boolean = False

    Private _attachmentsLoaded As Boolean = False

    Private WithEvents _ctlClass As QualaVelGraphics
    Private _salesManagerFlag As Boolean = False
    ''' <summary>
    ''' When True, DisplayProvence switches to the provenance tab and then clears the flag, so only
    ''' the first display after it is set moves the tab.
    ''' </summary>
    Private _newProvCheck As Boolean = False

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Sets only the customer number, so AppraisalNumber keeps its unset value.
    ''' </summary>
    Public Sub New(ByVal customerId As String)
        InitializeComponent()
        CustomerNumber = customerId
        Me.DisplayLoadingPanel()
    End Sub

    Public Sub New(ByVal customerId As String, appraisalNo As String)
        InitializeComponent()
        CustomerNumber = customerId
        AppraisalNumber = appraisalNo
        Me.DisplayLoadingPanel()
    End Sub

    ''' <summary>
    ''' Accepts 1 parameter when instantiating the class, this can be a NEW appraisal or an existing appraisal number
    ''' </summary>
    ''' <example> Create a new enquiry
    ''' <code>
    ''' Dim objAppraisal as new frmAppraisal(1)
    ''' </code>
    ''' 
    ''' Open existing Appraisal
    ''' <code>
    ''' Dim objAppraisal as new frmAppraisal(appraisalNumber)
    ''' objAppraisal.MdiParent = Me
    ''' objAppraisal.show()
    ''' </code>
    ''' </example>
    ''' <param name="appraisalNo">1 or an appraisal number</param>
    Public Sub New(ByVal appraisalNo As Integer)
        InitializeComponent()
        ' AppraisalNumber is a String, so the integer is converted implicitly; passing 1 stores
        ' "1".
        AppraisalNumber = appraisalNo
        Me.DisplayLoadingPanel()
    End Sub

    Public Sub New(ByVal appraisalNo As Integer, ByVal readyOnly As Boolean)
        InitializeComponent()

        AppraisalNumber = appraisalNo

        ' In read-only mode an empty Enquiry record is created, so later reads of Enquiry fields
        ' still find a record to read.
        If readyOnly Then
            StraightRead = True
            Call dms.CreateRecordOnly("Enquiry")
        End If
        Me.DisplayLoadingPanel()
    End Sub

    Public Sub New(ByVal enquiryRecord As DynamicArray, ByVal appraisalNo As Integer)
        InitializeComponent()
        AppraisalNumber = appraisalNo
        ' The record slot must exist before set_record fills it with the caller's enquiry data.
        Call dms.CreateRecordOnly("Enquiry")
        Call dms.set_record("Enquiry", enquiryRecord)
        Me.DisplayLoadingPanel()
    End Sub

    ''' <summary>
    ''' Used when an appraisal has not been saved and you need to copy hpi details from a saved enquiry 
    ''' </summary>
    ''' <remarks>These dynamic items are created in both the hpi form and details form</remarks>
    Public Sub New(
        ByVal hpiRecord As DynamicArray,
        ByVal salesmanRecord As DynamicArray,
        ByVal customerRecord As DynamicArray,
        ByVal enquiryNo As String,
        ByVal enquiryRecord As DynamicArray,
        Optional ByVal hpiVehicleIdentity As VehicleIdentity = Nothing,
        Optional ByVal isMultiPx As Boolean = False
        )
        ' The form is hidden before its controls are built and stays hidden until a caller shows
        ' it.
        Me.Visible = False
        InitializeComponent()

        ' All five slots are created first. Four of them are then filled from the arguments.
        ' vehicleDataPlus stays empty here, although SetVehicleInfo may read it later.
        Call dms.CreateRecordOnly("Enquiry")
        Call dms.CreateRecordOnly("Customer")
        Call dms.CreateRecordOnly("Salesman")
        Call dms.CreateRecordOnly("Hpi")
        Call dms.CreateRecordOnly("vehicleDataPlus")

        Call dms.set_record("Enquiry", enquiryRecord)
        Call dms.set_record("Customer", customerRecord)
        Call dms.set_record("Salesman", salesmanRecord)
        Call dms.set_record("Hpi", hpiRecord)

        ' Both numbers come from the enquiry passed in: field 1 gives the customer and field 65
        ' gives the appraisal.
        Me.CustomerNumber = dms.get_data("Enquiry", 1)
        AppraisalNumber = dms.get_data("Enquiry", 65)
        EnquiryNumber = enquiryNo
        ' _vdat is replaced only when an identity is supplied; otherwise its current value is
        ' kept.
        If Not hpiVehicleIdentity Is Nothing Then
            _vdat = hpiVehicleIdentity
        End If

        ' Writes the enquiry number into Appraisal field 150. WriteAppraisalRecord writes this
        ' same field again from EnquiryNumber before saving.
        Call dms.set_data("Appraisal", 150, 0, 0, enquiryNo)
        _isMultiPxAppraisal = isMultiPx
        Me.DisplayLoadingPanel()
    End Sub

    ''' <summary>
    ''' Sizes the panel to the form's size at the moment of the call and brings it in front of the
    ''' other controls. Later resizes are not tracked here.
    ''' </summary>
    Private Sub DisplayLoadingPanel()
        pnlLoading.BringToFront()
        pnlLoading.Width = Me.Width
        pnlLoading.Height = Me.Height
    End Sub

#End Region

#Region "Save and Reset Records"

    Private Sub WriteAppraisalRecord()
        ' An empty VIN stops the save before any field is written. The user sees a message, and
        ' _saved is not changed.
        If Me.dmsTxtVIN.Text = "" Then
            clsDmsData.DmsMsgbox("You need a VIN number to save an appraisal", , "Saving Error")
            Exit Sub
        End If
        ' The three Save helpers fill the record first, then fields 150, 113 and 114 are set, and
        ' only then is the record sent. Any exception along the way is logged, and _saved stays
        ' False.
        Try
            SaveVisualCheck()
            SaveOptions()
            SaveRadioButtons()

            dms.set_data("Appraisal", 150, 0, 0, Me.EnquiryNumber)
            dms.set_data("Appraisal", 113, 0, 0, lblGlass.Text)
            dms.set_data("Appraisal", 114, 0, 0, lblCap.Text)

            If Not IsNothing(Me.VehicleData) Then
                SaveVehicleData()
            End If
            ' The whole Appraisal record goes to the server program. Its return value is not used.
            Call dms.CallProg("WIN.CUSTOMER.APPRAISAL.SAVE", dms.get_record("Appraisal"))

            _saved = True
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, Reflection.MethodBase.GetCurrentMethod.Name))
        End Try

    End Sub

    ''' <summary>
    ''' Copies Appraisal into "tmp" and empties Appraisal by clearing its StringVal. It then
    ''' restores only fields 32, 1, 2 and 10 and reads AppraisalNumber back from field 32. For
    ''' example, if field 32 held "A123", the record keeps just those four fields and
    ''' AppraisalNumber becomes "A123".
    ''' </summary>
    Private Sub ResetAppraisalRecord()
        'NB there will be -TWO- records with the same number!
        Call dms.CreateRecordOnly("tmp")
        Call dms.set_record("tmp", dms.get_record("Appraisal"))
        dms.get_record("Appraisal").StringVal = ""

        Call dms.set_data("Appraisal", 32, 0, 0, dms.get_data("tmp", 32))

        Call dms.set_data("Appraisal", 1, 0, 0, dms.get_data("tmp", 1))
        Call dms.set_data("Appraisal", 2, 0, 0, dms.get_data("tmp", 2))
        Call dms.set_data("Appraisal", 10, 0, 0, dms.get_data("tmp", 10))
        AppraisalNumber = dms.get_data("Appraisal", 32)
    End Sub
#End Region

#Region "Methods"

    ''' <summary>
    ''' This method displays the provenance check on the provenance tab
    ''' </summary>
    Private Sub DisplayProvence()

        ' When field 12 is empty, no lookup runs: no Experian or Reg record is created and the tab
        ' is left alone.
        If dms.get_data("Appraisal", 12) = "" Then
            Exit Sub
        End If

        Call dms.CreateRecordOnly("Experian")
        Call dms.CreateRecordOnly("Reg")
        Call dms.set_data("Reg", 1, 0, 0, dms.get_data("Appraisal", 12))

        ' The field 12 value goes to the server in a Reg record, and the reply is stored as the
        ' Experian record. Field 1 equal to "1" marks a usable result, and field 2 holds the HTML
        ' written to the file.
        Dim experianRecord As DynamicArray = dms.CallProg("WIN.EXPERIAN.RETRIEVE.CHECK", dms.get_record("Reg"))
        Call dms.set_record("Experian", experianRecord)

        Dim expFile As String
        ' The file name includes the field 12 value, so each value gets its own file in the temp
        ' documents folder.
        expFile = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, String.Format("experian_{0}.htm", dms.get_data("Appraisal", 12)))
        If dms.get_data("Experian", 1) = "1" Then
            Try
                ' Any old file is deleted and then rewritten. File errors are swallowed, and the
                ' display control is still created and added.
                If IO.File.Exists(expFile) Then
                    IO.File.Delete(expFile)
                End If

                Dim objExperianStreamWriter As StreamWriter = IO.File.CreateText(expFile)
                objExperianStreamWriter.Write(dms.get_data("Experian", 2))
                objExperianStreamWriter.Close()
            Catch
            End Try

            _frmProvenance = New frmDisplayProvenance(dms.get_data("Appraisal", 12))
            _frmProvenance.Dock = DockStyle.Fill
            tabProvenance.Controls.Add(_frmProvenance)

            If _newProvCheck = True Then
                tabAppraisal.SelectedTabPage = tabProvenance
                _newProvCheck = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Prefixes the text, so ShowError("No VIN") shows "Error: No VIN" with an error icon and an OK
    ''' button.
    ''' </summary>
    Private Sub ShowError(ByVal ErrTExt As String)
        MessageBox.Show("Error: " + ErrTExt, "Full Vehicle Appraisal", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


#End Region

#Region "Methods"

    ''' <summary>
    ''' Without multi-px, each Appraisal field is copied from a fixed Enquiry field. For example,
    ''' Enquiry 50 goes to Appraisal 10, Enquiry 63 to Appraisal 12, and Enquiry 100 to Appraisal
    ''' 23.
    ''' </summary>
    Private Sub SetVehicleInfo()
        If Not _isMultiPxAppraisal Then
            dms.set_data("Appraisal", 10, 0, 0, dms.get_data("Enquiry", 50))
            dms.set_data("Appraisal", 11, 0, 0, dms.get_data("Enquiry", 51))
            dms.set_data("Appraisal", 18, 0, 0, dms.get_data("Enquiry", 52))
            dms.set_data("Appraisal", 24, 0, 0, dms.get_data("Enquiry", 53))
            dms.set_data("Appraisal", 21, 0, 0, dms.get_data("Enquiry", 54))
            dms.set_data("Appraisal", 13, 0, 0, dms.get_data("Enquiry", 55))
            dms.set_data("Appraisal", 31, 0, 0, dms.get_data("Enquiry", 57))
            dms.set_data("Appraisal", 4, 0, 0, dms.get_data("Enquiry", 58))
            dms.set_data("Appraisal", 9, 0, 0, dms.get_data("Enquiry", 59))
            dms.set_data("Appraisal", 12, 0, 0, dms.get_data("Enquiry", 63))
            dms.set_data("Appraisal", 23, 0, 0, dms.get_data("Enquiry", 100))
            dms.set_data("Appraisal", 17, 0, 0, dms.get_data("Enquiry", 67))
        Else
            Try
                ' A non-empty Hpi field 1 makes Hpi the source for fields 11, 18, 13 and 12, with
                ' field 18 taken from value 2 of Hpi field 13. Otherwise vehicleDataPlus supplies
                ' 11, 18 and 13, and field 12 is left unchanged.
                If dms.get_data("Hpi", 1) <> "" Then
                    dms.set_data("Appraisal", 11, 0, 0, dms.get_data("Hpi", 1))
                    dms.set_data("Appraisal", 18, 0, 0, dms.get_data("Hpi", 13, 2))
                    dms.set_data("Appraisal", 13, 0, 0, dms.get_data("Hpi", 3))
                    dms.set_data("Appraisal", 12, 0, 0, dms.get_data("Hpi", 2))
                Else
                    dms.set_data("Appraisal", 11, 0, 0, dms.get_data("vehicleDataPlus", 2))
                    dms.set_data("Appraisal", 18, 0, 0, dms.get_data("vehicleDataPlus", 3))
                    dms.set_data("Appraisal", 13, 0, 0, dms.get_data("vehicleDataPlus", 6))
                End If
                ' These six fields always come from vehicleDataPlus, whichever branch ran above.
                ' An exception ends the copy silently, so the fields already copied stay set.
                dms.set_data("Appraisal", 10, 0, 0, dms.get_data("vehicleDataPlus", 1))
                dms.set_data("Appraisal", 24, 0, 0, dms.get_data("vehicleDataPlus", 4))
                dms.set_data("Appraisal", 21, 0, 0, dms.get_data("vehicleDataPlus", 5))
                dms.set_data("Appraisal", 31, 0, 0, dms.get_data("vehicleDataPlus", 8))
                dms.set_data("Appraisal", 4, 0, 0, dms.get_data("vehicleDataPlus", 9))
                dms.set_data("Appraisal", 9, 0, 0, dms.get_data("vehicleDataPlus", 10))

            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets the static labels and the previous CAP values.
    ''' </summary>
    Private Sub SetStaticComponents()
        ' The three layout labels are fixed at "n/a". The previous CAP values come from values 1
        ' to 4 of Appraisal field 221, and value 1 is read as a date.
        lblEngineLayout.Text = "n/a"
        lblGBoxType.Text = "n/a"
        lblEffClass.Text = "n/a"
        lblCapDatePrevious.Text = dms.get_dataDate("Appraisal", 221, 1, 0)
        lblCapPreviousClean.Text = dms.get_data("Appraisal", 221, 2, 0)
        lblCapPreviousAve.Text = dms.get_data("Appraisal", 221, 3, 0)
        lblCapPreviousBelowAve.Text = dms.get_data("Appraisal", 221, 4, 0)

    End Sub

    ''' <summary>
    ''' Method is used to reset the CAP value labels and clear the annotations
    ''' </summary>
    Private Sub ResetStaticComponents()
        ' Empties both the current and the previous CAP labels and removes every annotation item.
        ' It does not change the Appraisal record.
        lblCapClean.Text = ""
        lblCapAvg.Text = ""
        lblCapBelowAvg.Text = ""
        lblCapClean.Text = ""
        lblCapAvg.Text = ""
        lblCapBelowAvg.Text = ""
        lblCapDatePrevious.Text = ""
        lblCapPreviousClean.Text = ""
        lblCapPreviousAve.Text = ""
        lblCapPreviousBelowAve.Text = ""

        lvwAnnotation.Items.Clear()
    End Sub
#End Region

End Class
