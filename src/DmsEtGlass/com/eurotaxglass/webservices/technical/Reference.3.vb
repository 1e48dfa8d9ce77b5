' Defines the classes that the .NET XML serializer maps to and from the service's technical-data
' SOAP messages, plus the event-argument classes that return the results of asynchronous calls.
' VehicleTechnicType is the root of a vehicle record and holds one reference each to the engine,
' gearbox, fuel, dimension, capacity and weight groups declared here, whose leaves are
' ETGmeasurement and ETGnameType values. ResponseType carries call metadata and a single Item,
' which is either a SuccessType or a FailureType, and both of those are built from ETGStatus. Each
' completed-event class reads a positional results array: index 0 holds Result and index 1 holds
' the ETGsettingType, and reading either property first rethrows any failure or cancellation.
' Optional value-typed elements use the serializer's convention of a paired Specified flag.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.technical
    
    ''' <summary>
    ''' Groups six weight and load figures, all of them references. The serializer omits any member
    ''' left as Nothing instead of writing an empty element, so a partly filled instance produces a
    ''' shorter element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class WeightType
        
        Private totalField As ETGmeasurement
        
        Private curbField As ETGmeasurement
        
        Private roofLoadField As ETGmeasurement
        
        Private payLoadField As ETGmeasurement
        
        ''' <summary>
        ''' Trailer loads are held as two independent elements, braked and unbraked. Nothing here
        ''' derives either one from the other or from Total.
        ''' </summary>
        Private trailerUnbrakedLoadField As ETGmeasurement
        
        Private trailerBrakedLoadField As ETGmeasurement
        
        Public Property Total() As ETGmeasurement
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Curb() As ETGmeasurement
            Get
                Return Me.curbField
            End Get
            Set
                Me.curbField = value
            End Set
        End Property
        
        Public Property RoofLoad() As ETGmeasurement
            Get
                Return Me.roofLoadField
            End Get
            Set
                Me.roofLoadField = value
            End Set
        End Property
        
        Public Property PayLoad() As ETGmeasurement
            Get
                Return Me.payLoadField
            End Get
            Set
                Me.payLoadField = value
            End Set
        End Property
        
        Public Property TrailerUnbrakedLoad() As ETGmeasurement
            Get
                Return Me.trailerUnbrakedLoadField
            End Get
            Set
                Me.trailerUnbrakedLoadField = value
            End Set
        End Property
        
        Public Property TrailerBrakedLoad() As ETGmeasurement
            Get
                Return Me.trailerBrakedLoadField
            End Get
            Set
                Me.trailerBrakedLoadField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mixes measurement references with one Integer. Value types cannot be Nothing, so the seat
    ''' count has no way to be left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class CapacityType
        
        ''' <summary>
        ''' No check links the minimum volume to the maximum. A minimum larger than the maximum is
        ''' accepted and serialized exactly as set.
        ''' </summary>
        Private minimumTrunkVolumeField As ETGmeasurement
        
        Private maximumTrunkVolumeField As ETGmeasurement
        
        ''' <summary>
        ''' NumberOfSeat has no Specified companion, so it is always written. An instance that is
        ''' never assigned sends 0 seats, and a receiver cannot tell that apart from a real zero.
        ''' </summary>
        Private numberOfSeatField As Integer
        
        Private fuelTankField As ETGmeasurement
        
        Public Property MinimumTrunkVolume() As ETGmeasurement
            Get
                Return Me.minimumTrunkVolumeField
            End Get
            Set
                Me.minimumTrunkVolumeField = value
            End Set
        End Property
        
        Public Property MaximumTrunkVolume() As ETGmeasurement
            Get
                Return Me.maximumTrunkVolumeField
            End Get
            Set
                Me.maximumTrunkVolumeField = value
            End Set
        End Property
        
        Public Property NumberOfSeat() As Integer
            Get
                Return Me.numberOfSeatField
            End Get
            Set
                Me.numberOfSeatField = value
            End Set
        End Property
        
        Public Property FuelTank() As ETGmeasurement
            Get
                Return Me.fuelTankField
            End Get
            Set
                Me.fuelTankField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds four outer measurements. Each one is optional on the wire, because a Nothing reference
    ''' is skipped during serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class DimensionType
        
        Private lengthField As ETGmeasurement
        
        Private heigthField As ETGmeasurement
        
        Private widthField As ETGmeasurement
        
        Private wheelbaseField As ETGmeasurement
        
        Public Property Length() As ETGmeasurement
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer matches elements by property name, so the spelling Heigth is exactly what
        ''' appears in the XML. Correcting the spelling would make the serializer stop reading and
        ''' writing the element the service uses.
        ''' </summary>
        Public Property Heigth() As ETGmeasurement
            Get
                Return Me.heigthField
            End Get
            Set
                Me.heigthField = value
            End Set
        End Property
        
        Public Property Width() As ETGmeasurement
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property Wheelbase() As ETGmeasurement
            Get
                Return Me.wheelbaseField
            End Get
            Set
                Me.wheelbaseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single named value, so the fuel type appears as a nested element under its own Fuel
    ''' parent instead of as a bare value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class FuelType
        
        Private typeField As ETGnameType
        
        Public Property Type() As ETGnameType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class GearBoxType
        
        ''' <summary>
        ''' This Integer has no Specified flag, so it is always serialized. An unset gearbox reports
        ''' 0 gears.
        ''' </summary>
        Private numberOfGearField As Integer
        
        Private typeField As ETGnameType
        
        Public Property NumberOfGear() As Integer
            Get
                Return Me.numberOfGearField
            End Get
            Set
                Me.numberOfGearField = value
            End Set
        End Property
        
        Public Property Type() As ETGnameType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Most members appear once. Power is the exception: it is the only array here, so one engine
    ''' can report several power figures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class EngineType
        
        ''' <summary>
        ''' The cylinder count and the valve count are both plain Integers without Specified flags.
        ''' Both are always written and default to 0 when not set.
        ''' </summary>
        Private numberOfCylinderField As Integer
        
        Private layoutField As ETGnameType
        
        Private displacementField As ETGmeasurement
        
        ''' <summary>
        ''' Backing array for Power. Nothing and an empty array both produce no Power elements in
        ''' the output.
        ''' </summary>
        Private powerField() As ETGmeasurement
        
        Private torqueField As ETGmeasurement
        
        Private valvesPerCylinderField As Integer
        
        ''' <summary>
        ''' Held separately from Displacement. No rounding is done in this class; each value travels
        ''' exactly as assigned.
        ''' </summary>
        Private roundedDisplacementField As ETGmeasurement
        
        Public Property NumberOfCylinder() As Integer
            Get
                Return Me.numberOfCylinderField
            End Get
            Set
                Me.numberOfCylinderField = value
            End Set
        End Property
        
        Public Property Layout() As ETGnameType
            Get
                Return Me.layoutField
            End Get
            Set
                Me.layoutField = value
            End Set
        End Property
        
        Public Property Displacement() As ETGmeasurement
            Get
                Return Me.displacementField
            End Get
            Set
                Me.displacementField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property makes the serializer write each entry as its own
        ''' sibling Power element, with no wrapping list element. On reading, it gathers those
        ''' elements back into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Power")>  _
        Public Property Power() As ETGmeasurement()
            Get
                Return Me.powerField
            End Get
            Set
                Me.powerField = value
            End Set
        End Property
        
        Public Property Torque() As ETGmeasurement
            Get
                Return Me.torqueField
            End Get
            Set
                Me.torqueField = value
            End Set
        End Property
        
        Public Property ValvesPerCylinder() As Integer
            Get
                Return Me.valvesPerCylinderField
            End Get
            Set
                Me.valvesPerCylinderField = value
            End Set
        End Property
        
        Public Property RoundedDisplacement() As ETGmeasurement
            Get
                Return Me.roundedDisplacementField
            End Get
            Set
                Me.roundedDisplacementField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of a vehicle's technical record and the type returned by
    ''' GetTechnicalSpecificationCompletedEventArgs.Result. Each group is a separate nested element,
    ''' and any group left as Nothing is simply absent from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class VehicleTechnicType
        
        ''' <summary>
        ''' A Long with no Specified flag, so it is always serialized. A record that is never
        ''' assigned a code sends 0.
        ''' </summary>
        Private nationalVehicleCodeField As Long
        
        Private engineField As EngineType
        
        Private gearBoxField As GearBoxType
        
        Private fuelField As FuelType
        
        Private dimensionField As DimensionType
        
        Private capacityField As CapacityType
        
        Private weightField As WeightType
        
        Private performanceField As PerformanceType
        
        Private consumptionField As ConsumptionType
        
        Private exhaustField As ExhaustType
        
        ''' <summary>
        ''' The three insurance groups are independent strings. No parsing or cross-checking happens
        ''' here, so whatever text the service sends is kept as is.
        ''' </summary>
        Private insuranceGroupField As String
        
        Private insuranceGroup20Field As String
        
        Private insuranceGroup50Field As String
        
        Private taxHorsePowerField As ETGmeasurement
        
        ''' <summary>
        ''' Backing array for CertificateID. Like Power, it can hold any number of identifiers, and
        ''' each one becomes its own element.
        ''' </summary>
        Private certificateIDField() As String
        
        Private energyEfficiencyClassField As String
        
        Private wheelInformationField As WheelInformationType
        
        Public Property NationalVehicleCode() As Long
            Get
                Return Me.nationalVehicleCodeField
            End Get
            Set
                Me.nationalVehicleCodeField = value
            End Set
        End Property
        
        Public Property Engine() As EngineType
            Get
                Return Me.engineField
            End Get
            Set
                Me.engineField = value
            End Set
        End Property
        
        Public Property GearBox() As GearBoxType
            Get
                Return Me.gearBoxField
            End Get
            Set
                Me.gearBoxField = value
            End Set
        End Property
        
        Public Property Fuel() As FuelType
            Get
                Return Me.fuelField
            End Get
            Set
                Me.fuelField = value
            End Set
        End Property
        
        Public Property Dimension() As DimensionType
            Get
                Return Me.dimensionField
            End Get
            Set
                Me.dimensionField = value
            End Set
        End Property
        
        Public Property Capacity() As CapacityType
            Get
                Return Me.capacityField
            End Get
            Set
                Me.capacityField = value
            End Set
        End Property
        
        Public Property Weight() As WeightType
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Performance() As PerformanceType
            Get
                Return Me.performanceField
            End Get
            Set
                Me.performanceField = value
            End Set
        End Property
        
        Public Property Consumption() As ConsumptionType
            Get
                Return Me.consumptionField
            End Get
            Set
                Me.consumptionField = value
            End Set
        End Property
        
        Public Property Exhaust() As ExhaustType
            Get
                Return Me.exhaustField
            End Get
            Set
                Me.exhaustField = value
            End Set
        End Property
        
        Public Property InsuranceGroup() As String
            Get
                Return Me.insuranceGroupField
            End Get
            Set
                Me.insuranceGroupField = value
            End Set
        End Property
        
        Public Property InsuranceGroup20() As String
            Get
                Return Me.insuranceGroup20Field
            End Get
            Set
                Me.insuranceGroup20Field = value
            End Set
        End Property
        
        Public Property InsuranceGroup50() As String
            Get
                Return Me.insuranceGroup50Field
            End Get
            Set
                Me.insuranceGroup50Field = value
            End Set
        End Property
        
        Public Property TaxHorsePower() As ETGmeasurement
            Get
                Return Me.taxHorsePowerField
            End Get
            Set
                Me.taxHorsePowerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name without a wrapper writes one CertificateID element per string.
        ''' A Nothing array writes none of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CertificateID")>  _
        Public Property CertificateID() As String()
            Get
                Return Me.certificateIDField
            End Get
            Set
                Me.certificateIDField = value
            End Set
        End Property
        
        Public Property EnergyEfficiencyClass() As String
            Get
                Return Me.energyEfficiencyClassField
            End Get
            Set
                Me.energyEfficiencyClassField = value
            End Set
        End Property
        
        Public Property WheelInformation() As WheelInformationType
            Get
                Return Me.wheelInformationField
            End Get
            Set
                Me.wheelInformationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only a Long element named NationalVehicleCode, the same name and type that
    ''' VehicleTechnicType also declares. The value is always serialized, and it is 0 if never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class VehicleType
        
        Private nationalVehicleCodeField As Long
        
        Public Property NationalVehicleCode() As Long
            Get
                Return Me.nationalVehicleCodeField
            End Get
            Set
                Me.nationalVehicleCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the country, language and currency settings that come back at index 1 of both
    ''' completed-event result arrays. Only the currency has an explicit presence flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class ETGsettingType
        
        Private iSOcountryCodeField As ISOcountryType
        
        Private iSOlanguageCodeField As ISOlanguageType
        
        Private iSOcurrencyCodeField As ISOcurrencyType
        
        ''' <summary>
        ''' Presence flag for iSOcurrencyCodeField. The currency value by itself says nothing about
        ''' whether the element exists.
        ''' </summary>
        Private iSOcurrencyCodeFieldSpecified As Boolean
        
        Public Property ISOcountryCode() As ISOcountryType
            Get
                Return Me.iSOcountryCodeField
            End Get
            Set
                Me.iSOcountryCodeField = value
            End Set
        End Property
        
        Public Property ISOlanguageCode() As ISOlanguageType
            Get
                Return Me.iSOlanguageCodeField
            End Get
            Set
                Me.iSOlanguageCodeField = value
            End Set
        End Property
        
        Public Property ISOcurrencyCode() As ISOcurrencyType
            Get
                Return Me.iSOcurrencyCodeField
            End Get
            Set
                Me.iSOcurrencyCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but the serializer still reads it to decide
        ''' whether to write ISOcurrencyCode, and sets it True when it reads one. Leaving it False
        ''' drops the currency from outgoing XML even after ISOcurrencyCode has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ISOcurrencyCodeSpecified() As Boolean
            Get
                Return Me.iSOcurrencyCodeFieldSpecified
            End Get
            Set
                Me.iSOcurrencyCodeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Success carries only an optional warning status. When ETGWarning is Nothing, the success
    ''' element is written empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class SuccessType
        
        Private eTGWarningField As ETGStatus
        
        Public Property ETGWarning() As ETGStatus
            Get
                Return Me.eTGWarningField
            End Get
            Set
                Me.eTGWarningField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shared status record used by both SuccessType and FailureType. Code is always serialized,
    ''' while the extended code is written only when its flag is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class ETGStatus
        
        ''' <summary>
        ''' A plain Integer without a Specified flag, so a status always carries a code element,
        ''' which is 0 by default.
        ''' </summary>
        Private codeField As Integer
        
        Private descriptionField As String
        
        Private extCodeField As Integer
        
        ''' <summary>
        ''' Presence flag for extCodeField. Because the Integer cannot be Nothing, this flag alone
        ''' decides whether ExtCode appears.
        ''' </summary>
        Private extCodeFieldSpecified As Boolean
        
        Private extDescriptionField As String
        
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ExtCode() As Integer
            Get
                Return Me.extCodeField
            End Get
            Set
                Me.extCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside ExtCode for the extended code to be sent. After
        ''' deserialization, True means the element was present, and this is how a real extended
        ''' code of 0 is told apart from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExtCodeSpecified() As Boolean
            Get
                Return Me.extCodeFieldSpecified
            End Get
            Set
                Me.extCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property ExtDescription() As String
            Get
                Return Me.extDescriptionField
            End Get
            Set
                Me.extDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A failure can carry both an error status and a warning status. Each one is omitted
    ''' independently when it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class FailureType
        
        Private eTGErrorField As ETGStatus
        
        Private eTGWarningField As ETGStatus
        
        Public Property ETGError() As ETGStatus
            Get
                Return Me.eTGErrorField
            End Get
            Set
                Me.eTGErrorField = value
            End Set
        End Property
        
        Public Property ETGWarning() As ETGStatus
            Get
                Return Me.eTGWarningField
            End Get
            Set
                Me.eTGWarningField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both Date fields lack Specified flags, so both are always serialized. An unset one is
    ''' written as the minimum Date value. No check requires the start to come before the end.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class StatisticsType
        
        Private startDateTimeField As Date
        
        Private endDateTimeField As Date
        
        Public Property StartDateTime() As Date
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        Public Property EndDateTime() As Date
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for one service reply. Its metadata fields stand alongside Item, which holds the
    ''' actual outcome of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class ResponseType
        
        Private orderIDField As String
        
        Private versionResponseField As String
        
        Private statisticsField As StatisticsType
        
        ''' <summary>
        ''' Stored and returned as an opaque string. Nothing in this class reads or checks its
        ''' content.
        ''' </summary>
        Private securityTokenField As String
        
        Private timeToLiveField As Date
        
        ''' <summary>
        ''' Presence flag for timeToLiveField. The Date itself cannot signal that it is absent.
        ''' </summary>
        Private timeToLiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as Object so that it can hold either of the two outcome classes. The attributes on
        ''' Item limit which types the serializer accepts.
        ''' </summary>
        Private itemField As Object
        
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        Public Property VersionResponse() As String
            Get
                Return Me.versionResponseField
            End Get
            Set
                Me.versionResponseField = value
            End Set
        End Property
        
        Public Property Statistics() As StatisticsType
            Get
                Return Me.statisticsField
            End Get
            Set
                Me.statisticsField = value
            End Set
        End Property
        
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        Public Property TimeToLive() As Date
            Get
                Return Me.timeToLiveField
            End Get
            Set
                Me.timeToLiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TimeToLive is written only when this flag is True. After a reply is read, False means
        ''' the service sent no expiry, even though TimeToLive still holds a default Date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TimeToLiveSpecified() As Boolean
            Get
                Return Me.timeToLiveFieldSpecified
            End Get
            Set
                Me.timeToLiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer picks the runtime type from the element name: a Success element becomes a
        ''' SuccessType and a Failure element becomes a FailureType. Assigning an object of any
        ''' other type makes serialization fail, and leaving Item as Nothing writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Success", GetType(SuccessType)),  _
         System.Xml.Serialization.XmlElementAttribute("Failure", GetType(FailureType))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for a completed asynchronous technical-specification call. Results are
    ''' exposed only through the properties, and each property enforces the base class's error and
    ''' cancellation checks before reading.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTechnicalSpecificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positional results: slot 0 holds the VehicleTechnicType and slot 1 holds the
        ''' ETGsettingType. Both properties index this array directly, so it needs at least two
        ''' entries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The array reference is stored as passed, so
        ''' changes made later to that same array show up through Result and Settings.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VehicleTechnicType
            Get
                ' Throws if the call failed, wrapping Error in a TargetInvocationException, or if
                ' it was cancelled, throwing an InvalidOperationException. A handler must check
                ' Error and Cancelled first to avoid that exception.
                Me.RaiseExceptionIfNecessary
                ' CType passes a Nothing slot through as Nothing. A slot that holds some other
                ' type throws InvalidCastException.
                Return CType(Me.results(0),VehicleTechnicType)
            End Get
        End Property
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                ' Runs the same failure and cancellation check before reading slot 1. Settings is
                ' therefore unavailable whenever Result is unavailable.
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for a completed asynchronous version call. Its layout matches the
    ''' technical-specification arguments, except that slot 0 holds an ETGversionInformationType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the version information and slot 1 holds the settings. As in the other
        ''' class, the array needs at least two entries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction and the same reference-keeping rule apply: the array is stored as
        ''' passed, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ETGversionInformationType
            Get
                ' Rethrows the stored Error, or reports cancellation, before any result is read.
                ' Reading Result inside a handler for a failed call therefore throws instead of
                ' returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGversionInformationType)
            End Get
        End Property
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                ' Same guard as Result, then a cast of slot 1 to ETGsettingType. A Nothing slot
                ' returns Nothing.
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class
    
End Namespace
