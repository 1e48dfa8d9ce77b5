''' <summary>
''' Holds a vehicle and MOT lookup result as plain objects. Rootobject carries an overall Success
''' flag, one Vehicledetails record, an untyped VehicleMotData value and a CalculatedMot value, and
''' Vehicledetails carries a flat set of registration, tax, MOT and per-source fields. Every member
''' is a private field behind a public read/write property with no checks, attributes or logic, so
''' whatever fills these objects decides every value. Boolean and Integer members default to False
''' and 0, so a value never set looks the same as one set to False or 0.
''' </summary>
Public Class Rootobject

    ''' <summary>
    ''' Success is False by default, so a Rootobject that was created but never filled reports
    ''' failure.
    ''' </summary>
    Private _Success As Boolean
    Public Property Success() As Boolean
        Get
            Return _Success
        End Get
        Set(value As Boolean)
            _Success = value
        End Set
    End Property

    Private _VehicleDetails As Vehicledetails
    Public Property VehicleDetails() As Vehicledetails
        Get
            Return _VehicleDetails
        End Get
        Set(value As Vehicledetails)
            _VehicleDetails = value
        End Set
    End Property

    ''' <summary>
    ''' VehicleMotData is declared Object, so nothing here fixes its shape. A caller has to check
    ''' its runtime type before using it, and it is Nothing until set.
    ''' </summary>
    Private _VehicleMotData As Object
    Public Property VehicleMotData() As Object
        Get
            Return _VehicleMotData
        End Get
        Set(value As Object)
            _VehicleMotData = value
        End Set
    End Property

    ''' <summary>
    ''' Calculatedmot is used as it stands, and this property only stores the reference given to it.
    ''' </summary>
    Private _CalculatedMot As Calculatedmot
    Public Property CalculatedMot() As Calculatedmot
        Get
            Return _CalculatedMot
        End Get
        Set(value As Calculatedmot)
            _CalculatedMot = value
        End Set
    End Property

End Class

''' <summary>
''' Vehicledetails keeps values from two sources side by side: base fields such as Make, Model,
''' Fuel, Colour and DateOfRegistration, and matching fields ending in Dvsa. Nothing in this class
''' compares or merges each pair, so the two can disagree.
''' </summary>
Public Class Vehicledetails

    ''' <summary>
    ''' DvlaCached and DvsaCached are strings, not Booleans, so they hold whatever text is assigned
    ''' and are Nothing until set.
    ''' </summary>
    Private _DvlaCached As String
    Public Property DvlaCached() As String
        Get
            Return _DvlaCached
        End Get
        Set(value As String)
            _DvlaCached = value
        End Set
    End Property

    Private _CO2Emissions As String
    Public Property CO2Emissions() As String
        Get
            Return _CO2Emissions
        End Get
        Set(value As String)
            _CO2Emissions = value
        End Set
    End Property

    Private _VehicleTypeApproval As String
    Public Property VehicleTypeApproval() As String
        Get
            Return _VehicleTypeApproval
        End Get
        Set(value As String)
            _VehicleTypeApproval = value
        End Set
    End Property

    ''' <summary>
    ''' CylinderCapacity is an Integer, so it reads 0 both when unknown and when set to 0.
    ''' </summary>
    Private _CylinderCapacity As Integer
    Public Property CylinderCapacity() As Integer
        Get
            Return _CylinderCapacity
        End Get
        Set(value As Integer)
            _CylinderCapacity = value
        End Set
    End Property

    Private _Fuel As String
    Public Property Fuel() As String
        Get
            Return _Fuel
        End Get
        Set(value As String)
            _Fuel = value
        End Set
    End Property

    ''' <summary>
    ''' Year, DateOfRegistration and TaxDueDate are strings with no date validation. Sorting or
    ''' comparing them compares text, so for example "9" sorts after "10".
    ''' </summary>
    Private _Year As String
    Public Property Year() As String
        Get
            Return _Year
        End Get
        Set(value As String)
            _Year = value
        End Set
    End Property

    Private _DateOfRegistration As String
    Public Property DateOfRegistration() As String
        Get
            Return _DateOfRegistration
        End Get
        Set(value As String)
            _DateOfRegistration = value
        End Set
    End Property

    Private _Make As String
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set(value As String)
            _Make = value
        End Set
    End Property

    Private _ExportMarker As String
    Public Property ExportMarker() As String
        Get
            Return _ExportMarker
        End Get
        Set(value As String)
            _ExportMarker = value
        End Set
    End Property

    ''' <summary>
    ''' Taxed and IsSorn are independent Booleans, and this class does not stop both from being True
    ''' or both False.
    ''' </summary>
    Private _Taxed As Boolean
    Public Property Taxed() As Boolean
        Get
            Return _Taxed
        End Get
        Set(value As Boolean)
            _Taxed = value
        End Set
    End Property

    Private _TaxDueDate As String
    Public Property TaxDueDate() As String
        Get
            Return _TaxDueDate
        End Get
        Set(value As String)
            _TaxDueDate = value
        End Set
    End Property

    Private _IsSorn As Boolean
    Public Property IsSorn() As Boolean
        Get
            Return _IsSorn
        End Get
        Set(value As Boolean)
            _IsSorn = value
        End Set
    End Property

    Private _Colour As String
    Public Property Colour() As String
        Get
            Return _Colour
        End Get
        Set(value As String)
            _Colour = value
        End Set
    End Property

    Private _Wheelplan As String
    Public Property Wheelplan() As String
        Get
            Return _Wheelplan
        End Get
        Set(value As String)
            _Wheelplan = value
        End Set
    End Property

    ''' <summary>
    ''' NoMotDataHeldByDvla, NoMotResultsReturnedByDvla, MotExempt and Motd are separate Booleans
    ''' with no rule linking them. RawDvlaMotStatus keeps status text alongside them, and nothing
    ''' here converts between the text and the flags.
    ''' </summary>
    Private _NoMotDataHeldByDvla As Boolean
    Public Property NoMotDataHeldByDvla() As Boolean
        Get
            Return _NoMotDataHeldByDvla
        End Get
        Set(value As Boolean)
            _NoMotDataHeldByDvla = value
        End Set
    End Property

    Private _NoMotResultsReturnedByDvla As Boolean
    Public Property NoMotResultsReturnedByDvla() As Boolean
        Get
            Return _NoMotResultsReturnedByDvla
        End Get
        Set(value As Boolean)
            _NoMotResultsReturnedByDvla = value
        End Set
    End Property

    Private _RawDvlaMotStatus As String
    Public Property RawDvlaMotStatus() As String
        Get
            Return _RawDvlaMotStatus
        End Get
        Set(value As String)
            _RawDvlaMotStatus = value
        End Set
    End Property

    Private _MotExempt As Boolean
    Public Property MotExempt() As Boolean
        Get
            Return _MotExempt
        End Get
        Set(value As Boolean)
            _MotExempt = value
        End Set
    End Property

    Private _Motd As Boolean
    Public Property Motd() As Boolean
        Get
            Return _Motd
        End Get
        Set(value As Boolean)
            _Motd = value
        End Set
    End Property

    ''' <summary>
    ''' DvlaResults, DvsaResults, DvsaUnavailable and DvlaDvsaCompatible all default to False, so a
    ''' caller cannot tell from these alone whether a flag was set to False or never set.
    ''' </summary>
    Private _DvlaResults As Boolean
    Public Property DvlaResults() As Boolean
        Get
            Return _DvlaResults
        End Get
        Set(value As Boolean)
            _DvlaResults = value
        End Set
    End Property

    Private _DvsaResults As Boolean
    Public Property DvsaResults() As Boolean
        Get
            Return _DvsaResults
        End Get
        Set(value As Boolean)
            _DvsaResults = value
        End Set
    End Property

    Private _Registration As String
    Public Property Registration() As String
        Get
            Return _Registration
        End Get
        Set(value As String)
            _Registration = value
        End Set
    End Property

    Private _DvsaUnavailable As Boolean
    Public Property DvsaUnavailable() As Boolean
        Get
            Return _DvsaUnavailable
        End Get
        Set(value As Boolean)
            _DvsaUnavailable = value
        End Set
    End Property

    Private _DvlaDvsaCompatible As Boolean
    Public Property DvlaDvsaCompatible() As Boolean
        Get
            Return _DvlaDvsaCompatible
        End Get
        Set(value As Boolean)
            _DvlaDvsaCompatible = value
        End Set
    End Property

    Private _DvsaCached As String
    Public Property DvsaCached() As String
        Get
            Return _DvsaCached
        End Get
        Set(value As String)
            _DvsaCached = value
        End Set
    End Property

    Private _Model As String
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set(value As String)
            _Model = value
        End Set
    End Property

    ''' <summary>
    ''' MotQtyRecordedInMiles, MotQtyRecordedInKms and MotMilesAndKms are stored separately, and the
    ''' class does not derive MotMilesAndKms from the two counts. For example, counts of 3 and 1
    ''' with MotMilesAndKms False are accepted as given.
    ''' </summary>
    Private _MotQtyRecordedInMiles As Integer
    Public Property MotQtyRecordedInMiles() As Integer
        Get
            Return _MotQtyRecordedInMiles
        End Get
        Set(value As Integer)
            _MotQtyRecordedInMiles = value
        End Set
    End Property

    Private _MotQtyRecordedInKms As Integer
    Public Property MotQtyRecordedInKms() As Integer
        Get
            Return _MotQtyRecordedInKms
        End Get
        Set(value As Integer)
            _MotQtyRecordedInKms = value
        End Set
    End Property

    Private _MotMilesAndKms As Boolean
    Public Property MotMilesAndKms() As Boolean
        Get
            Return _MotMilesAndKms
        End Get
        Set(value As Boolean)
            _MotMilesAndKms = value
        End Set
    End Property

    ''' <summary>
    ''' The pass, fail and notice totals are plain Integers with no range check, so negative values
    ''' are stored as given. MotPassQty plus MotFailQty need not equal any other count here.
    ''' </summary>
    Private _MotPassQty As Integer
    Public Property MotPassQty() As Integer
        Get
            Return _MotPassQty
        End Get
        Set(value As Integer)
            _MotPassQty = value
        End Set
    End Property

    Private _MotFailQty As Integer
    Public Property MotFailQty() As Integer
        Get
            Return _MotFailQty
        End Get
        Set(value As Integer)
            _MotFailQty = value
        End Set
    End Property

    Private _MotTotalAdvisoryNotices As Integer
    Public Property MotTotalAdvisoryNotices() As Integer
        Get
            Return _MotTotalAdvisoryNotices
        End Get
        Set(value As Integer)
            _MotTotalAdvisoryNotices = value
        End Set
    End Property

    Private _MotTotalFailureNotices As Integer
    Public Property MotTotalFailureNotices() As Integer
        Get
            Return _MotTotalFailureNotices
        End Get
        Set(value As Integer)
            _MotTotalFailureNotices = value
        End Set
    End Property

    Private _MakeDvsa As String
    Public Property MakeDvsa() As String
        Get
            Return _MakeDvsa
        End Get
        Set(value As String)
            _MakeDvsa = value
        End Set
    End Property

    Private _ModelDvsa As String
    Public Property ModelDvsa() As String
        Get
            Return _ModelDvsa
        End Get
        Set(value As String)
            _ModelDvsa = value
        End Set
    End Property

    Private _DateOfRegistrationDvsa As String
    Public Property DateOfRegistrationDvsa() As String
        Get
            Return _DateOfRegistrationDvsa
        End Get
        Set(value As String)
            _DateOfRegistrationDvsa = value
        End Set
    End Property

    ''' <summary>
    ''' MotExpiryDateDvsa and ManufactureDateDvsa are text like the other dates, so an empty or
    ''' badly formed value is stored without error.
    ''' </summary>
    Private _MotExpiryDateDvsa As String
    Public Property MotExpiryDateDvsa() As String
        Get
            Return _MotExpiryDateDvsa
        End Get
        Set(value As String)
            _MotExpiryDateDvsa = value
        End Set
    End Property

    Private _FuelDvsa As String
    Public Property FuelDvsa() As String
        Get
            Return _FuelDvsa
        End Get
        Set(value As String)
            _FuelDvsa = value
        End Set
    End Property

    Private _ColourDvsa As String
    Public Property ColourDvsa() As String
        Get
            Return _ColourDvsa
        End Get
        Set(value As String)
            _ColourDvsa = value
        End Set
    End Property

    Private _ManufactureDateDvsa As String
    Public Property ManufactureDateDvsa() As String
        Get
            Return _ManufactureDateDvsa
        End Get
        Set(value As String)
            _ManufactureDateDvsa = value
        End Set
    End Property

    Private _MotdDvsa As Boolean
    Public Property MotdDvsa() As Boolean
        Get
            Return _MotdDvsa
        End Get
        Set(value As Boolean)
            _MotdDvsa = value
        End Set
    End Property


    ''' <summary>
    ''' DateOfRegistrationSource is a separate string beside DateOfRegistration and
    ''' DateOfRegistrationDvsa. Nothing here sets it from them, so it holds only what the filling
    ''' code assigns.
    ''' </summary>
    Private _DateOfRegistrationSource As String
    Public Property DateOfRegistrationSource() As String
        Get
            Return _DateOfRegistrationSource
        End Get
        Set(value As String)
            _DateOfRegistrationSource = value
        End Set
    End Property

End Class
