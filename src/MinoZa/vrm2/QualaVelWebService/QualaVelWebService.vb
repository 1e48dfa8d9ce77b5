' Holds the vehicle record types that XmlSerializer turns to and from XML, and the completion
' arguments handed to handlers when an asynchronous call finishes. SolvaTixData adds its own
' lookup fields to the identification fields of the abstract SolvaTixStd, while QualaVelTechnics
' and QualaVelIdentification stand alone. Each record keeps one private field per public property
' and does no checking, so whatever the XML holds is stored as it arrives. Each completion class
' keeps the call's results array. Its Result property first rethrows any error or cancellation
' through RaiseExceptionIfNecessary, and only then casts the array's first element to the expected
' type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace vrm2.QualaVelWebService
    
    ''' <summary>
    ''' Result of a registration lookup. It extends SolvaTixStd, so its XML carries the base class's
    ''' elements as well as its own. Every member is a public read-write property because
    ''' XmlSerializer only fills public settable members when it rebuilds the object from the
    ''' response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vehicledata.example/")>  _
    Public Class SolvaTixData
        Inherits SolvaTixStd
        
        ''' <summary>
        ''' Each field stays Nothing until the serializer meets an element with the matching name.
        ''' An omitted element therefore leaves Nothing, while an element with no text gives an
        ''' empty string. String.IsNullOrEmpty treats both alike, but a test for the empty string
        ''' alone misses the omitted case.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Dates in this class are plain text, so no format is checked while reading. Any parsing,
        ''' and the culture or pattern it assumes, happens in calling code, and text that will not
        ''' parse fails there rather than during deserialization.
        ''' </summary>
        Private cherishedTransferDateField As String
        
        Private startDateOfCurrentKeeperField As String
        
        ''' <summary>
        ''' Markers are strings, not Booleans, so the exact token from the response is kept. Any
        ''' test on a marker must match that text, including its case, using whatever comparison the
        ''' caller chooses.
        ''' </summary>
        Private scrappingMarkerField As String
        
        Private scrappingDateField As String
        
        Private scrappedRemovedMarkerField As String
        
        ''' <summary>
        ''' Consumption figures arrive in two unit families, miles per gallon and litres per 100 km.
        ''' Each is stored as received, and nothing here derives one from the other or checks that
        ''' they agree.
        ''' </summary>
        Private fuelConsumptionExtraUrbanMPGField As String
        
        Private fuelConsumptionCombinedMPGField As String
        
        ''' <summary>
        ''' With no XmlElementAttribute, the element name is taken from the property name. The
        ''' property for this field must keep exactly the spelling the response uses, or the
        ''' serializer skips the element and the value is left as Nothing without any error.
        ''' </summary>
        Private fuelComsumptionUrbanColdMPGField As String
        
        Private fuelConsumptionExtraUrbanLtr100KmField As String
        
        Private fuelConsumptionCombinedField As String
        
        Private fuelConsumptionUrbanColdLtr100KmField As String
        
        Private maximumSpeedMPHField As String
        
        Private accelerationTo100KPHSecsField As String
        
        Private particulatesGtoKmField As String
        
        ''' <summary>
        ''' Numeric values such as CO2, speed and weights are text, so a reply with a unit suffix or
        ''' a non-numeric placeholder still deserializes. Converting later with Integer.Parse or
        ''' Double.Parse throws on such text, while TryParse with an explicit culture reports the
        ''' failure without an exception.
        ''' </summary>
        Private cO2Field As String
        
        Private grossWeightKGField As String
        
        ''' <summary>
        ''' The van measurements are ordinary optional strings, and nothing checks body style. For
        ''' any vehicle they hold whatever the response sends, or Nothing when it leaves them out.
        ''' </summary>
        Private unladenWeightForVansField As String
        
        Private payloadForVansField As String
        
        Private loadLengthForVansField As String
        
        Private wheelbaseForVansField As String
        
        Private seatsField As String
        
        Private maximumTechnicallyPermissibleMassField As String
        
        ''' <summary>
        ''' Braked and unbraked towing limits are separate strings, and neither is compared with the
        ''' other or with MaximumTechnicallyPermissibleMass.
        ''' </summary>
        Private techPermMaxTowableMassOfTrailer_BrakedField As String
        
        Private techPermMaxTowableMassOfTrailer_UnbrakedField As String
        
        Private kerbWeightMinField As String
        
        ''' <summary>
        ''' NCAP scores are text too, so sorting or averaging them needs parsing first. A missing
        ''' score is Nothing rather than zero, which keeps it apart from a real low score.
        ''' </summary>
        Private nCAPAdultField As String
        
        Private nCAPChildField As String
        
        Private nCAPPedestrianField As String
        
        Private nCAPSafetyField As String
        
        Private nCAPOverallField As String
        
        ''' <summary>
        ''' An array field stays Nothing when its element is absent, so check for Nothing before
        ''' reading Length. A For Each over a Nothing array throws NullReferenceException.
        ''' </summary>
        Private capNetworkCodesField() As String
        
        ''' <summary>
        ''' Without XmlArrayAttribute or XmlArrayItemAttribute, the serializer treats this array as
        ''' a wrapper element named after the property, holding one child element per string.
        ''' </summary>
        Private eTGlassCodesField() As String
        
        ''' <summary>
        ''' ErrorMessage is not tied to the other properties: a result can carry a message and
        ''' vehicle data together, or neither. Callers must decide which one to act on.
        ''' </summary>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property CherishedTransferDate() As String
            Get
                Return Me.cherishedTransferDateField
            End Get
            Set
                Me.cherishedTransferDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each accessor only moves the reference, with no trimming, parsing or validation. Reading
        ''' twice returns the same string object, and setting Nothing is allowed.
        ''' </summary>
        Public Property StartDateOfCurrentKeeper() As String
            Get
                Return Me.startDateOfCurrentKeeperField
            End Get
            Set
                Me.startDateOfCurrentKeeperField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ScrappingMarker, ScrappingDate and ScrappedRemovedMarker are independent, so the class
        ''' can hold a date without a marker or a marker without a date. Code that needs them to
        ''' agree must check all three.
        ''' </summary>
        Public Property ScrappingMarker() As String
            Get
                Return Me.scrappingMarkerField
            End Get
            Set
                Me.scrappingMarkerField = value
            End Set
        End Property
        
        Public Property ScrappingDate() As String
            Get
                Return Me.scrappingDateField
            End Get
            Set
                Me.scrappingDateField = value
            End Set
        End Property
        
        Public Property ScrappedRemovedMarker() As String
            Get
                Return Me.scrappedRemovedMarkerField
            End Get
            Set
                Me.scrappedRemovedMarkerField = value
            End Set
        End Property
        
        Public Property FuelConsumptionExtraUrbanMPG() As String
            Get
                Return Me.fuelConsumptionExtraUrbanMPGField
            End Get
            Set
                Me.fuelConsumptionExtraUrbanMPGField = value
            End Set
        End Property
        
        Public Property FuelConsumptionCombinedMPG() As String
            Get
                Return Me.fuelConsumptionCombinedMPGField
            End Get
            Set
                Me.fuelConsumptionCombinedMPGField = value
            End Set
        End Property
        
        Public Property FuelComsumptionUrbanColdMPG() As String
            Get
                Return Me.fuelComsumptionUrbanColdMPGField
            End Get
            Set
                Me.fuelComsumptionUrbanColdMPGField = value
            End Set
        End Property
        
        Public Property FuelConsumptionExtraUrbanLtr100Km() As String
            Get
                Return Me.fuelConsumptionExtraUrbanLtr100KmField
            End Get
            Set
                Me.fuelConsumptionExtraUrbanLtr100KmField = value
            End Set
        End Property
        
        Public Property FuelConsumptionCombined() As String
            Get
                Return Me.fuelConsumptionCombinedField
            End Get
            Set
                Me.fuelConsumptionCombinedField = value
            End Set
        End Property
        
        Public Property FuelConsumptionUrbanColdLtr100Km() As String
            Get
                Return Me.fuelConsumptionUrbanColdLtr100KmField
            End Get
            Set
                Me.fuelConsumptionUrbanColdLtr100KmField = value
            End Set
        End Property
        
        Public Property MaximumSpeedMPH() As String
            Get
                Return Me.maximumSpeedMPHField
            End Get
            Set
                Me.maximumSpeedMPHField = value
            End Set
        End Property
        
        Public Property AccelerationTo100KPHSecs() As String
            Get
                Return Me.accelerationTo100KPHSecsField
            End Get
            Set
                Me.accelerationTo100KPHSecsField = value
            End Set
        End Property
        
        Public Property ParticulatesGtoKm() As String
            Get
                Return Me.particulatesGtoKmField
            End Get
            Set
                Me.particulatesGtoKmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This CO2 and QualaVelTechnics.CO2Emission are separate members of separate types.
        ''' Nothing links them, so for the same vehicle they can hold different text.
        ''' </summary>
        Public Property CO2() As String
            Get
                Return Me.cO2Field
            End Get
            Set
                Me.cO2Field = value
            End Set
        End Property
        
        Public Property GrossWeightKG() As String
            Get
                Return Me.grossWeightKGField
            End Get
            Set
                Me.grossWeightKGField = value
            End Set
        End Property
        
        Public Property UnladenWeightForVans() As String
            Get
                Return Me.unladenWeightForVansField
            End Get
            Set
                Me.unladenWeightForVansField = value
            End Set
        End Property
        
        Public Property PayloadForVans() As String
            Get
                Return Me.payloadForVansField
            End Get
            Set
                Me.payloadForVansField = value
            End Set
        End Property
        
        Public Property LoadLengthForVans() As String
            Get
                Return Me.loadLengthForVansField
            End Get
            Set
                Me.loadLengthForVansField = value
            End Set
        End Property
        
        Public Property WheelbaseForVans() As String
            Get
                Return Me.wheelbaseForVansField
            End Get
            Set
                Me.wheelbaseForVansField = value
            End Set
        End Property
        
        Public Property Seats() As String
            Get
                Return Me.seatsField
            End Get
            Set
                Me.seatsField = value
            End Set
        End Property
        
        Public Property MaximumTechnicallyPermissibleMass() As String
            Get
                Return Me.maximumTechnicallyPermissibleMassField
            End Get
            Set
                Me.maximumTechnicallyPermissibleMassField = value
            End Set
        End Property
        
        Public Property TechPermMaxTowableMassOfTrailer_Braked() As String
            Get
                Return Me.techPermMaxTowableMassOfTrailer_BrakedField
            End Get
            Set
                Me.techPermMaxTowableMassOfTrailer_BrakedField = value
            End Set
        End Property
        
        Public Property TechPermMaxTowableMassOfTrailer_Unbraked() As String
            Get
                Return Me.techPermMaxTowableMassOfTrailer_UnbrakedField
            End Get
            Set
                Me.techPermMaxTowableMassOfTrailer_UnbrakedField = value
            End Set
        End Property
        
        Public Property KerbWeightMin() As String
            Get
                Return Me.kerbWeightMinField
            End Get
            Set
                Me.kerbWeightMinField = value
            End Set
        End Property
        
        Public Property NCAPAdult() As String
            Get
                Return Me.nCAPAdultField
            End Get
            Set
                Me.nCAPAdultField = value
            End Set
        End Property
        
        Public Property NCAPChild() As String
            Get
                Return Me.nCAPChildField
            End Get
            Set
                Me.nCAPChildField = value
            End Set
        End Property
        
        Public Property NCAPPedestrian() As String
            Get
                Return Me.nCAPPedestrianField
            End Get
            Set
                Me.nCAPPedestrianField = value
            End Set
        End Property
        
        Public Property NCAPSafety() As String
            Get
                Return Me.nCAPSafetyField
            End Get
            Set
                Me.nCAPSafetyField = value
            End Set
        End Property
        
        Public Property NCAPOverall() As String
            Get
                Return Me.nCAPOverallField
            End Get
            Set
                Me.nCAPOverallField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the caller's array itself, not a copy, so later changes to that array
        ''' show through this property. Pass a copy if the source array will be reused.
        ''' </summary>
        Public Property CapNetworkCodes() As String()
            Get
                Return Me.capNetworkCodesField
            End Get
            Set
                Me.capNetworkCodesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands out the live array, so writing into one of its elements changes this
        ''' object's data as well.
        ''' </summary>
        Public Property ETGlassCodes() As String()
            Get
                Return Me.eTGlassCodesField
            End Get
            Set
                Me.eTGlassCodesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identification fields shared by every vehicle result. Being MustInherit, it is never created
    ''' directly, so a response typed as SolvaTixStd must name a concrete subclass with xsi:type.
    ''' XmlIncludeAttribute registers SolvaTixData for that. A subclass added without its own include
    ''' makes XmlSerializer throw InvalidOperationException when serializing or deserializing it.
    ''' SerializableAttribute also allows formatter-based serialization, which copies the private
    ''' fields rather than the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vehicledata.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolvaTixData))>  _
    Public MustInherit Class SolvaTixStd
        
        ''' <summary>
        ''' When a SolvaTixData is serialized, these base-class fields are written before the
        ''' subclass's own fields, because the serializer handles inherited members first.
        ''' </summary>
        Private vrmCurrField As String
        
        ''' <summary>
        ''' Make, model and transmission are single strings that the class never splits or joins, so
        ''' each holds exactly the text of its own element.
        ''' </summary>
        Private combinedMakeField As String
        
        Private combinedModelField As String
        
        ''' <summary>
        ''' EngineCapacity is text, as are QualaVelTechnics.EngineDisplacement and
        ''' EngineRoundedDisplacement. The types share no code, so moving a value between them is a
        ''' manual copy, with any parsing done by the caller.
        ''' </summary>
        Private engineCapacityField As String
        
        Private fuelTypeField As String
        
        Private combinedTransmissionField As String
        
        Private bodyStyleField As String
        
        Private modelYearField As String
        
        ''' <summary>
        ''' No length or character check is made on the VIN, so a short, padded or empty value is
        ''' stored exactly as received.
        ''' </summary>
        Private combinedVINField As String
        
        Private engineNumberField As String
        
        Private colourCurrentField As String
        
        ''' <summary>
        ''' This RegistrationDate is a String, while QualaVelIdentification.RegistrationDate
        ''' is a Date. Convert one before comparing them.
        ''' </summary>
        Private registrationDateField As String
        
        ''' <summary>
        ''' Because the class is MustInherit, these properties are only reached through a subclass
        ''' instance such as SolvaTixData. The serializer fills them as part of that instance.
        ''' </summary>
        Public Property VrmCurr() As String
            Get
                Return Me.vrmCurrField
            End Get
            Set
                Me.vrmCurrField = value
            End Set
        End Property
        
        Public Property CombinedMake() As String
            Get
                Return Me.combinedMakeField
            End Get
            Set
                Me.combinedMakeField = value
            End Set
        End Property
        
        Public Property CombinedModel() As String
            Get
                Return Me.combinedModelField
            End Get
            Set
                Me.combinedModelField = value
            End Set
        End Property
        
        Public Property EngineCapacity() As String
            Get
                Return Me.engineCapacityField
            End Get
            Set
                Me.engineCapacityField = value
            End Set
        End Property
        
        Public Property FuelType() As String
            Get
                Return Me.fuelTypeField
            End Get
            Set
                Me.fuelTypeField = value
            End Set
        End Property
        
        Public Property CombinedTransmission() As String
            Get
                Return Me.combinedTransmissionField
            End Get
            Set
                Me.combinedTransmissionField = value
            End Set
        End Property
        
        Public Property BodyStyle() As String
            Get
                Return Me.bodyStyleField
            End Get
            Set
                Me.bodyStyleField = value
            End Set
        End Property
        
        Public Property ModelYear() As String
            Get
                Return Me.modelYearField
            End Get
            Set
                Me.modelYearField = value
            End Set
        End Property
        
        Public Property CombinedVIN() As String
            Get
                Return Me.combinedVINField
            End Get
            Set
                Me.combinedVINField = value
            End Set
        End Property
        
        Public Property EngineNumber() As String
            Get
                Return Me.engineNumberField
            End Get
            Set
                Me.engineNumberField = value
            End Set
        End Property
        
        Public Property ColourCurrent() As String
            Get
                Return Me.colourCurrentField
            End Get
            Set
                Me.colourCurrentField = value
            End Set
        End Property
        
        Public Property RegistrationDate() As String
            Get
                Return Me.registrationDateField
            End Get
            Set
                Me.registrationDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Technical specification for one vehicle. Unlike in SolvaTixData, some counts here are Integer
    ''' rather than String, which changes how a missing value shows up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vehicledata.example/")>  _
    Public Class QualaVelTechnics
        
        ''' <summary>
        ''' A code kept as text keeps its leading zeros, which a numeric type would drop, so compare
        ''' codes as strings.
        ''' </summary>
        Private nationalVehicleCodeField As String
        
        ''' <summary>
        ''' An Integer field starts at 0 and keeps that value when the element is missing, so an
        ''' absent cylinder count and one sent as 0 look the same. Text that is not a whole number,
        ''' such as 4.0, makes deserialization throw InvalidOperationException with a
        ''' FormatException inside.
        ''' </summary>
        Private numberOfCylindersField As Integer
        
        Private engineLayoutNameField As String
        
        Private engineLayoutNameExField As String
        
        Private engineDisplacementField As String
        
        ''' <summary>
        ''' EnginePower is an array while EngineTorque is one string, so display code has to choose
        ''' which element to show. An empty array and Nothing both mean there is no figure, but they
        ''' need different checks.
        ''' </summary>
        Private enginePowerField() As String
        
        Private engineTorqueField As String
        
        ''' <summary>
        ''' When serializing, an Integer member is always written, even when it is 0, because there
        ''' is no matching Specified member. A record built in code without this value therefore
        ''' sends 0 rather than leaving the element out.
        ''' </summary>
        Private valvesPerCylinderField As Integer
        
        Private engineRoundedDisplacementField As String
        
        ''' <summary>
        ''' Text outside the Integer range, such as a number above 2147483647, fails deserialization
        ''' the same way non-numeric text does.
        ''' </summary>
        Private numberOfGearsField As Integer
        
        Private gearBoxTypeField As String
        
        ''' <summary>
        ''' Each Ex string sits beside its counterpart as a separate field, and nothing here fills
        ''' one from the other.
        ''' </summary>
        Private gearBoxTypeNameExField As String
        
        Private fuelField As String
        
        Private fuelNameExField As String
        
        ''' <summary>
        ''' Dimensions are text, and this class records no unit for them. Comparing them with
        ''' SolvaTixData's van measurements means settling units and parsing in the caller.
        ''' </summary>
        Private dimensionLengthField As String
        
        Private dimensionHeightField As String
        
        Private dimensionWidthField As String
        
        Private dimensionWheelbaseField As String
        
        ''' <summary>
        ''' MinTrunkVolume and MaxTrunkVolume are not checked against each other, so a minimum
        ''' larger than the maximum is stored unchanged.
        ''' </summary>
        Private minTrunkVolumeField As String
        
        Private maxTrunkVolumeField As String
        
        ''' <summary>
        ''' NumberOfSeats is an Integer here but Seats in SolvaTixData is a String, so the two only
        ''' compare after parsing Seats.
        ''' </summary>
        Private numberOfSeatsField As Integer
        
        Private fuelTankCapacityField As String
        
        Private totalWeightField As String
        
        ''' <summary>
        ''' CurbWeight here and KerbWeightMin in SolvaTixData are unrelated members of different
        ''' types, and a caller holding both may find different text in them.
        ''' </summary>
        Private curbWeightField As String
        
        Private roofLoadWeightField As String
        
        Private payLoadWeightField As String
        
        ''' <summary>
        ''' These trailer loads are independent of SolvaTixData's TechPermMaxTowableMassOfTrailer
        ''' properties, and neither type reads the other.
        ''' </summary>
        Private trailerUnbrakedLoadField As String
        
        Private trailerBrakeLoadField As String
        
        Private topSpeedField As String
        
        Private accelerationTimeField As String
        
        ''' <summary>
        ''' These arrays are not linked to the single-value consumption strings in SolvaTixData. Any
        ''' match between them is by name only.
        ''' </summary>
        Private urbanConsumptionField() As String
        
        ''' <summary>
        ''' The three consumption arrays can differ in length, and nothing pairs the nth entry of
        ''' one with the nth entry of another.
        ''' </summary>
        Private overLandConsumptionField() As String
        
        Private mixedConsumptionField() As String
        
        Private cO2EmissionField As String
        
        Private exhaustTreatmentSystemField As String
        
        ''' <summary>
        ''' The three insurance group strings are stored side by side with no conversion between
        ''' them, so each one is read on its own.
        ''' </summary>
        Private insuranceGroup20Field As String
        
        Private insuranceGroupField As String
        
        Private insuranceGroup50Field As String
        
        Private taxHorsePowerField As String
        
        Private energyEfficiencyClassField As String
        
        ''' <summary>
        ''' Tyre notations are free text and are not split into parts by this class.
        ''' </summary>
        Private frontTyreNotationField As String
        
        Private rearTyreNotationField As String
        
        Public Property NationalVehicleCode() As String
            Get
                Return Me.nationalVehicleCodeField
            End Get
            Set
                Me.nationalVehicleCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property hands back the Integer as stored, so a caller cannot tell 0 from a missing
        ''' element; see the note on the backing field.
        ''' </summary>
        Public Property NumberOfCylinders() As Integer
            Get
                Return Me.numberOfCylindersField
            End Get
            Set
                Me.numberOfCylindersField = value
            End Set
        End Property
        
        Public Property EngineLayoutName() As String
            Get
                Return Me.engineLayoutNameField
            End Get
            Set
                Me.engineLayoutNameField = value
            End Set
        End Property
        
        Public Property EngineLayoutNameEx() As String
            Get
                Return Me.engineLayoutNameExField
            End Get
            Set
                Me.engineLayoutNameExField = value
            End Set
        End Property
        
        Public Property EngineDisplacement() As String
            Get
                Return Me.engineDisplacementField
            End Get
            Set
                Me.engineDisplacementField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, so a caller that sorts or edits it changes
        ''' this object too.
        ''' </summary>
        Public Property EnginePower() As String()
            Get
                Return Me.enginePowerField
            End Get
            Set
                Me.enginePowerField = value
            End Set
        End Property
        
        Public Property EngineTorque() As String
            Get
                Return Me.engineTorqueField
            End Get
            Set
                Me.engineTorqueField = value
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
        
        Public Property EngineRoundedDisplacement() As String
            Get
                Return Me.engineRoundedDisplacementField
            End Get
            Set
                Me.engineRoundedDisplacementField = value
            End Set
        End Property
        
        Public Property NumberOfGears() As Integer
            Get
                Return Me.numberOfGearsField
            End Get
            Set
                Me.numberOfGearsField = value
            End Set
        End Property
        
        Public Property GearBoxType() As String
            Get
                Return Me.gearBoxTypeField
            End Get
            Set
                Me.gearBoxTypeField = value
            End Set
        End Property
        
        Public Property GearBoxTypeNameEx() As String
            Get
                Return Me.gearBoxTypeNameExField
            End Get
            Set
                Me.gearBoxTypeNameExField = value
            End Set
        End Property
        
        Public Property Fuel() As String
            Get
                Return Me.fuelField
            End Get
            Set
                Me.fuelField = value
            End Set
        End Property
        
        Public Property FuelNameEx() As String
            Get
                Return Me.fuelNameExField
            End Get
            Set
                Me.fuelNameExField = value
            End Set
        End Property
        
        Public Property DimensionLength() As String
            Get
                Return Me.dimensionLengthField
            End Get
            Set
                Me.dimensionLengthField = value
            End Set
        End Property
        
        Public Property DimensionHeight() As String
            Get
                Return Me.dimensionHeightField
            End Get
            Set
                Me.dimensionHeightField = value
            End Set
        End Property
        
        Public Property DimensionWidth() As String
            Get
                Return Me.dimensionWidthField
            End Get
            Set
                Me.dimensionWidthField = value
            End Set
        End Property
        
        Public Property DimensionWheelbase() As String
            Get
                Return Me.dimensionWheelbaseField
            End Get
            Set
                Me.dimensionWheelbaseField = value
            End Set
        End Property
        
        Public Property MinTrunkVolume() As String
            Get
                Return Me.minTrunkVolumeField
            End Get
            Set
                Me.minTrunkVolumeField = value
            End Set
        End Property
        
        Public Property MaxTrunkVolume() As String
            Get
                Return Me.maxTrunkVolumeField
            End Get
            Set
                Me.maxTrunkVolumeField = value
            End Set
        End Property
        
        Public Property NumberOfSeats() As Integer
            Get
                Return Me.numberOfSeatsField
            End Get
            Set
                Me.numberOfSeatsField = value
            End Set
        End Property
        
        Public Property FuelTankCapacity() As String
            Get
                Return Me.fuelTankCapacityField
            End Get
            Set
                Me.fuelTankCapacityField = value
            End Set
        End Property
        
        Public Property TotalWeight() As String
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        Public Property CurbWeight() As String
            Get
                Return Me.curbWeightField
            End Get
            Set
                Me.curbWeightField = value
            End Set
        End Property
        
        Public Property RoofLoadWeight() As String
            Get
                Return Me.roofLoadWeightField
            End Get
            Set
                Me.roofLoadWeightField = value
            End Set
        End Property
        
        Public Property PayLoadWeight() As String
            Get
                Return Me.payLoadWeightField
            End Get
            Set
                Me.payLoadWeightField = value
            End Set
        End Property
        
        Public Property TrailerUnbrakedLoad() As String
            Get
                Return Me.trailerUnbrakedLoadField
            End Get
            Set
                Me.trailerUnbrakedLoadField = value
            End Set
        End Property
        
        Public Property TrailerBrakeLoad() As String
            Get
                Return Me.trailerBrakeLoadField
            End Get
            Set
                Me.trailerBrakeLoadField = value
            End Set
        End Property
        
        Public Property TopSpeed() As String
            Get
                Return Me.topSpeedField
            End Get
            Set
                Me.topSpeedField = value
            End Set
        End Property
        
        Public Property AccelerationTime() As String
            Get
                Return Me.accelerationTimeField
            End Get
            Set
                Me.accelerationTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Indexing the result at 0 throws NullReferenceException when the element was absent and
        ''' IndexOutOfRangeException when the array is empty, so check both before reading an entry.
        ''' </summary>
        Public Property UrbanConsumption() As String()
            Get
                Return Me.urbanConsumptionField
            End Get
            Set
                Me.urbanConsumptionField = value
            End Set
        End Property
        
        Public Property OverLandConsumption() As String()
            Get
                Return Me.overLandConsumptionField
            End Get
            Set
                Me.overLandConsumptionField = value
            End Set
        End Property
        
        Public Property MixedConsumption() As String()
            Get
                Return Me.mixedConsumptionField
            End Get
            Set
                Me.mixedConsumptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CO2Emission is text like SolvaTixData.CO2, so compare the two only after parsing both
        ''' with the same culture.
        ''' </summary>
        Public Property CO2Emission() As String
            Get
                Return Me.cO2EmissionField
            End Get
            Set
                Me.cO2EmissionField = value
            End Set
        End Property
        
        Public Property ExhaustTreatmentSystem() As String
            Get
                Return Me.exhaustTreatmentSystemField
            End Get
            Set
                Me.exhaustTreatmentSystemField = value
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
        
        Public Property InsuranceGroup() As String
            Get
                Return Me.insuranceGroupField
            End Get
            Set
                Me.insuranceGroupField = value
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
        
        Public Property TaxHorsePower() As String
            Get
                Return Me.taxHorsePowerField
            End Get
            Set
                Me.taxHorsePowerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The efficiency class is kept as text, so any label is stored without being checked
        ''' against a list of allowed values.
        ''' </summary>
        Public Property EnergyEfficiencyClass() As String
            Get
                Return Me.energyEfficiencyClassField
            End Get
            Set
                Me.energyEfficiencyClassField = value
            End Set
        End Property
        
        Public Property FrontTyreNotation() As String
            Get
                Return Me.frontTyreNotationField
            End Get
            Set
                Me.frontTyreNotationField = value
            End Set
        End Property
        
        Public Property RearTyreNotation() As String
            Get
                Return Me.rearTyreNotationField
            End Get
            Set
                Me.rearTyreNotationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Vehicle identity record, the type returned by
    ''' EtgVehicleIdentificationCompletedEventArgs.Result, mixing strings with a Date and a Boolean.
    ''' Like the other record types, it relies on its implicit public parameterless constructor,
    ''' which XmlSerializer needs to create instances. Adding a constructor with parameters and no
    ''' parameterless one stops the type from being deserialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vehicledata.example/")>  _
    Public Class QualaVelIdentification
        
        Private alternativeNameField As String
        
        Private bodyStyleDescriptionField As String
        
        Private driveTypeField As String
        
        Private importerField As String
        
        Private internationalCodeField As String
        
        ''' <summary>
        ''' Make, MakeCode, ModelCode and ModelName are separate strings. Codes kept as text keep
        ''' their leading zeros, and no check ties a code to its name.
        ''' </summary>
        Private makeField As String
        
        Private makeCodeField As String
        
        Private modelCodeField As String
        
        Private modelNameField As String
        
        ''' <summary>
        ''' A missing element leaves the Date default, midnight on 1 January of year 1, which equals
        ''' Date.MinValue, so test for that before showing the date. Text that XmlConvert cannot
        ''' read as a date and time makes deserialization throw.
        ''' </summary>
        Private registrationDateField As Date
        
        ''' <summary>
        ''' Boolean elements accept true, false, 1 and 0. Other text, such as True with a capital,
        ''' fails deserialization, and a missing element leaves False, which cannot be told apart
        ''' from an explicit false.
        ''' </summary>
        Private vATReclaimableField As Boolean
        
        Public Property AlternativeName() As String
            Get
                Return Me.alternativeNameField
            End Get
            Set
                Me.alternativeNameField = value
            End Set
        End Property
        
        Public Property BodyStyleDescription() As String
            Get
                Return Me.bodyStyleDescriptionField
            End Get
            Set
                Me.bodyStyleDescriptionField = value
            End Set
        End Property
        
        Public Property DriveType() As String
            Get
                Return Me.driveTypeField
            End Get
            Set
                Me.driveTypeField = value
            End Set
        End Property
        
        Public Property Importer() As String
            Get
                Return Me.importerField
            End Get
            Set
                Me.importerField = value
            End Set
        End Property
        
        Public Property InternationalCode() As String
            Get
                Return Me.internationalCodeField
            End Get
            Set
                Me.internationalCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Make is independent of SolvaTixStd.CombinedMake; the two types are filled separately and
        ''' nothing reconciles them.
        ''' </summary>
        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property
        
        Public Property MakeCode() As String
            Get
                Return Me.makeCodeField
            End Get
            Set
                Me.makeCodeField = value
            End Set
        End Property
        
        Public Property ModelCode() As String
            Get
                Return Me.modelCodeField
            End Get
            Set
                Me.modelCodeField = value
            End Set
        End Property
        
        Public Property ModelName() As String
            Get
                Return Me.modelNameField
            End Get
            Set
                Me.modelNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The returned Date is a value copy, so changing it does not alter this object; assign the
        ''' property to change the stored date.
        ''' </summary>
        Public Property RegistrationDate() As Date
            Get
                Return Me.registrationDateField
            End Get
            Set
                Me.registrationDateField = value
            End Set
        End Property
        
        Public Property VATReclaimable() As Boolean
            Get
                Return Me.vATReclaimableField
            End Get
            Set
                Me.vATReclaimableField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous call whose return value is a String. The constructor is
    ''' Friend, so only code in this assembly creates these objects, and handlers only read them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EtgResponseXmlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is stored as given, not copied, and index 0 holds the call's return value.
        ''' Later writes to the same array by its creator would show up in Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor keeps the error, cancel flag and user state that
            ' RaiseExceptionIfNecessary, Error, Cancelled and UserState read later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' This check comes first so that a failed or cancelled call throws before results
                ' is touched. A failure raises TargetInvocationException with the original error
                ' as InnerException, and a cancellation raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' CType passes a Nothing element through as Nothing, so a call that returned no
                ' string gives a Result of Nothing rather than an exception.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for a lookup whose result is a SolvaTixData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VrmLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results array; Result casts its first element on every read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached: each read repeats the error check and the cast, so reading Result
        ''' again after a failure throws again.
        ''' </summary>
        Public ReadOnly Property Result() As SolvaTixData
            Get
                Me.RaiseExceptionIfNecessary
                ' An element that is not a SolvaTixData makes the cast throw InvalidCastException.
                Return CType(Me.results(0),SolvaTixData)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CapNetworkValuationHistoricalDatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as EtgResponseXmlCompletedEventArgs; only the class name differs, so both
        ''' follow the same rules for errors, cancellation and Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception and cancel flag go to the base class. Result reads results only when
            ' both show success, so it depends on them being passed correctly.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read, so any further elements are ignored, and an empty results
                ' array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CapNetworkValuationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Another String-returning completion class; its fields and its order of checks match the
        ''' others in this file.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Handlers that want to avoid catching the exception this call can raise should
                ' read Error or Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for a call returning a QualaVelIdentification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EtgVehicleIdentificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the results array whose first element Result casts to QualaVelIdentification.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As QualaVelIdentification
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is a reference conversion, so the object returned is the one in the
                ' array, not a copy. Changes made by one handler are seen by any other handler
                ' that reads Result.
                Return CType(Me.results(0),QualaVelIdentification)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EtgVehicleSpecificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Arguments go straight to the base constructor and the field with no null check, so a
        ''' Nothing results array only fails when Result reads it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for a call returning a QualaVelTechnics. Result throws if the call
    ''' failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EtgVehicleTechnicsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor call must come first in a Visual Basic constructor; the results
            ' array is stored after it and is read only through Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result hands back the QualaVelTechnics held in the array; its Integer members may be 0
        ''' because their elements were missing, as noted on that record's fields.
        ''' </summary>
        Public ReadOnly Property Result() As QualaVelTechnics
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),QualaVelTechnics)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for another String-returning call, built and read exactly like
    ''' EtgResponseXmlCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EtgVehicleValuationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error check on the previous line also covers cancellation, so this cast runs
                ' only for a call that completed normally.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String-returning completion data whose Result follows the same check-then-cast order as
    ''' every other completion class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ThatchamCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Constructed from the same four values as every other completion class here: results,
        ''' error, cancel flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The first element is returned unchanged after the cast, with no trimming, so any
                ' whitespace it carries stays in the string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
