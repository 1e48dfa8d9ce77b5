' Holds plain data classes that XmlSerializer maps to and from XML elements of one shared
' namespace; each public read/write property becomes a child element named after the property,
' except where an XmlArray attribute gives another name. Every accessor only passes its value to
' or from a private field, with no checks or conversions. VehicleRegistration and the certificate,
' search and change items hold typed Integer, Date, Boolean and enum values, so malformed text in
' those elements makes deserialization fail. The weight, engine, performance, duty and make/model
' classes keep every value as a String and leave parsing to the caller. The collection classes
' pair an item array with a count that is stored on its own, and nothing here derives that count
' from the array or checks it against the array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.automotivemxin.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VehicleRegistration
        Inherits MinoZa.com.automotivemxin.www.EnumStore
        
        ''' <summary>
        ''' VehicleRegistration inherits EnumStore, so XmlSerializer also reads and writes any
        ''' public read/write members that EnumStore exposes. For the Serializable attribute to work
        ''' at runtime, every type in the hierarchy must be serializable too. vRMField is a String,
        ''' so a missing VRM element leaves it Nothing, and XmlSerializer leaves a Nothing string
        ''' out of its output.
        ''' </summary>
        Private vRMField As String
        
        Private vehicleCategoryField As String
        
        ''' <summary>
        ''' Integer fields start at 0 and stay 0 when their element is absent, so callers cannot
        ''' tell "not sent" from zero. If the text is empty or not a whole number, for example "5
        ''' seats", XmlSerializer throws and the whole VehicleRegistration fails to load.
        ''' </summary>
        Private seatingCapacityField As Integer
        
        Private maxPermissibleMassField As Integer
        
        ''' <summary>
        ''' Date fields default to Date.MinValue (1 January 0001) when the element is absent. In VB,
        ''' a test such as "value = Nothing" matches that default, because Nothing for a Date is
        ''' Date.MinValue. The element text must be a valid xs:dateTime, or deserialization throws.
        ''' </summary>
        Private uKDateFirstRegisteredField As Date
        
        Private gBVRMField As String
        
        Private nIVRMField As String
        
        ''' <summary>
        ''' Boolean starts False, so an absent element reads the same as an explicit false.
        ''' XmlSerializer accepts only true, false, 1 or 0 as text and throws on anything else.
        ''' </summary>
        Private vehicleUsedBeforeFirstRegistrationField As Boolean
        
        ''' <summary>
        ''' Kept as text rather than a number, so no numeric check happens when it is read.
        ''' VehicleExiseDuty and PerformanceAndConsumption each carry their own CO2 string, and
        ''' nothing in these classes copies one value into another.
        ''' </summary>
        Private cO2EmissionsField As String
        
        Private fuelField As String
        
        Private gearsField As Integer
        
        Private transmissionCodeField As String
        
        Private dTPModelCodeField As String
        
        Private dTPMakeCodeField As String
        
        Private mVRISModelCodeField As String
        
        ''' <summary>
        ''' Enum fields start at the enum's zero value and keep it when the element is absent.
        ''' Element text that matches none of the enum's serialized names makes deserialization
        ''' throw, so any new value sent in the XML needs a matching member in
        ''' ImportedFromOutsideEUValues.
        ''' </summary>
        Private importNonEUField As MinoZa.com.automotivemxin.www.ImportedFromOutsideEUValues
        
        Private mVRISmakeCodeField As String
        
        ''' <summary>
        ''' DoorPlanLiteral and DoorPlan are separate strings. Neither property reads or updates the
        ''' other, so they can disagree if the XML sends different values.
        ''' </summary>
        Private doorPlanLiteralField As String
        
        Private wheelPlanField As String
        
        ''' <summary>
        ''' Integer here, while WeightAndDimension keeps its weight figures as strings. A caller
        ''' comparing GrossWeight with WeightAndDimension.GrossVehicleWeight must parse the string
        ''' side first and allow for it being Nothing.
        ''' </summary>
        Private grossWeightField As Integer
        
        ''' <summary>
        ''' DateExported and DateScrapped are independent of the Exported and Scrapped enums below,
        ''' and nothing keeps them consistent. To tell whether a date was actually supplied, compare
        ''' it with Date.MinValue.
        ''' </summary>
        Private dateExportedField As Date
        
        Private dateScrappedField As Date
        
        ''' <summary>
        ''' Same enum rules as importNonEUField: absent text leaves the zero value, and unknown text
        ''' throws.
        ''' </summary>
        Private vINConfirmationFlagField As MinoZa.com.automotivemxin.www.VinConfirmationFlagValues
        
        Private vINSerialNumberField As String
        
        Private aBIBrokerNetCodeField As String
        
        Private engineNumberField As String
        
        Private transmissionField As String
        
        Private colourField As String
        
        Private modelField As String
        
        Private makeModelField As String
        
        Private makeField As String
        
        ''' <summary>
        ''' Imported, Exported and Scrapped use three separate enum types, so each element's text is
        ''' matched only against the members of its own enum.
        ''' </summary>
        Private importedField As MinoZa.com.automotivemxin.www.ImportedValues
        
        Private exportedField As MinoZa.com.automotivemxin.www.ExportedValues
        
        Private scrappedField As MinoZa.com.automotivemxin.www.ScrappedValues
        
        ''' <summary>
        ''' A plain Integer year with no range check. A record without the element gives
        ''' YearOfManufacture = 0 rather than an error, so treat 0 as "unknown" before using it in
        ''' date arithmetic.
        ''' </summary>
        Private yearOfManufactureField As Integer
        
        ''' <summary>
        ''' Separate from uKDateFirstRegisteredField. Both are read independently, and either can be
        ''' Date.MinValue while the other holds a real date.
        ''' </summary>
        Private dateFirstRegisteredField As Date
        
        Private doorPlanField As String
        
        ''' <summary>
        ''' Integer here, but AdditionalSmmt.EngineCapacity is a String. A value such as "1598"
        ''' there has to be parsed before the two can be compared.
        ''' </summary>
        Private engineCapacityField As Integer
        
        ''' <summary>
        ''' DateOfTransaction also appears in PreviousSearchItem, ColourChangesDataItem and
        ''' KeeperChangesDataItem. Each is its own field filled from its own element.
        ''' </summary>
        Private dateOfTransactionField As Date
        
        ''' <summary>
        ''' Each property here stores exactly what it is given, including Nothing or negative
        ''' numbers. XmlSerializer writes that value back out unchanged.
        ''' </summary>
        Public Property VRM() As String
            Get
                Return Me.vRMField
            End Get
            Set
                Me.vRMField = value
            End Set
        End Property
        
        Public Property VehicleCategory() As String
            Get
                Return Me.vehicleCategoryField
            End Get
            Set
                Me.vehicleCategoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No bound is enforced. A negative or very large seat count set in code is accepted and
        ''' serialized as is.
        ''' </summary>
        Public Property SeatingCapacity() As Integer
            Get
                Return Me.seatingCapacityField
            End Get
            Set
                Me.seatingCapacityField = value
            End Set
        End Property
        
        Public Property MaxPermissibleMass() As Integer
            Get
                Return Me.maxPermissibleMassField
            End Get
            Set
                Me.maxPermissibleMassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Date, including Date.MinValue. That value is serialized as a real
        ''' xs:dateTime rather than being left out, because value types are always written.
        ''' </summary>
        Public Property UKDateFirstRegistered() As Date
            Get
                Return Me.uKDateFirstRegisteredField
            End Get
            Set
                Me.uKDateFirstRegisteredField = value
            End Set
        End Property
        
        Public Property GBVRM() As String
            Get
                Return Me.gBVRMField
            End Get
            Set
                Me.gBVRMField = value
            End Set
        End Property
        
        Public Property NIVRM() As String
            Get
                Return Me.nIVRMField
            End Get
            Set
                Me.nIVRMField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because Boolean always serializes, an object built in code without setting this writes
        ''' false to the XML.
        ''' </summary>
        Public Property VehicleUsedBeforeFirstRegistration() As Boolean
            Get
                Return Me.vehicleUsedBeforeFirstRegistrationField
            End Get
            Set
                Me.vehicleUsedBeforeFirstRegistrationField = value
            End Set
        End Property
        
        Public Property CO2Emissions() As String
            Get
                Return Me.cO2EmissionsField
            End Get
            Set
                Me.cO2EmissionsField = value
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
        
        Public Property Gears() As Integer
            Get
                Return Me.gearsField
            End Get
            Set
                Me.gearsField = value
            End Set
        End Property
        
        Public Property TransmissionCode() As String
            Get
                Return Me.transmissionCodeField
            End Get
            Set
                Me.transmissionCodeField = value
            End Set
        End Property
        
        Public Property DTPModelCode() As String
            Get
                Return Me.dTPModelCodeField
            End Get
            Set
                Me.dTPModelCodeField = value
            End Set
        End Property
        
        Public Property DTPMakeCode() As String
            Get
                Return Me.dTPMakeCodeField
            End Get
            Set
                Me.dTPMakeCodeField = value
            End Set
        End Property
        
        Public Property MVRISModelCode() As String
            Get
                Return Me.mVRISModelCodeField
            End Get
            Set
                Me.mVRISModelCodeField = value
            End Set
        End Property
        
        Public Property ImportNonEU() As MinoZa.com.automotivemxin.www.ImportedFromOutsideEUValues
            Get
                Return Me.importNonEUField
            End Get
            Set
                Me.importNonEUField = value
            End Set
        End Property
        
        Public Property MVRISmakeCode() As String
            Get
                Return Me.mVRISmakeCodeField
            End Get
            Set
                Me.mVRISmakeCodeField = value
            End Set
        End Property
        
        Public Property DoorPlanLiteral() As String
            Get
                Return Me.doorPlanLiteralField
            End Get
            Set
                Me.doorPlanLiteralField = value
            End Set
        End Property
        
        Public Property WheelPlan() As String
            Get
                Return Me.wheelPlanField
            End Get
            Set
                Me.wheelPlanField = value
            End Set
        End Property
        
        Public Property GrossWeight() As Integer
            Get
                Return Me.grossWeightField
            End Get
            Set
                Me.grossWeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Date.MinValue for a vehicle whose XML had no DateExported element. Callers
        ''' displaying it should test for that first.
        ''' </summary>
        Public Property DateExported() As Date
            Get
                Return Me.dateExportedField
            End Get
            Set
                Me.dateExportedField = value
            End Set
        End Property
        
        Public Property DateScrapped() As Date
            Get
                Return Me.dateScrappedField
            End Get
            Set
                Me.dateScrappedField = value
            End Set
        End Property
        
        Public Property VINConfirmationFlag() As MinoZa.com.automotivemxin.www.VinConfirmationFlagValues
            Get
                Return Me.vINConfirmationFlagField
            End Get
            Set
                Me.vINConfirmationFlagField = value
            End Set
        End Property
        
        Public Property VINSerialNumber() As String
            Get
                Return Me.vINSerialNumberField
            End Get
            Set
                Me.vINSerialNumberField = value
            End Set
        End Property
        
        Public Property ABIBrokerNetCode() As String
            Get
                Return Me.aBIBrokerNetCodeField
            End Get
            Set
                Me.aBIBrokerNetCodeField = value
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
        
        Public Property Transmission() As String
            Get
                Return Me.transmissionField
            End Get
            Set
                Me.transmissionField = value
            End Set
        End Property
        
        Public Property Colour() As String
            Get
                Return Me.colourField
            End Get
            Set
                Me.colourField = value
            End Set
        End Property
        
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        Public Property MakeModel() As String
            Get
                Return Me.makeModelField
            End Get
            Set
                Me.makeModelField = value
            End Set
        End Property
        
        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The enum types used by Imported, Exported and Scrapped decide which XML strings are
        ''' legal. Renaming one of their members changes what this property accepts and writes.
        ''' </summary>
        Public Property Imported() As MinoZa.com.automotivemxin.www.ImportedValues
            Get
                Return Me.importedField
            End Get
            Set
                Me.importedField = value
            End Set
        End Property
        
        Public Property Exported() As MinoZa.com.automotivemxin.www.ExportedValues
            Get
                Return Me.exportedField
            End Get
            Set
                Me.exportedField = value
            End Set
        End Property
        
        Public Property Scrapped() As MinoZa.com.automotivemxin.www.ScrappedValues
            Get
                Return Me.scrappedField
            End Get
            Set
                Me.scrappedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Settable to any Integer; for example, 0 set by a caller is written out as a year of 0.
        ''' </summary>
        Public Property YearOfManufacture() As Integer
            Get
                Return Me.yearOfManufactureField
            End Get
            Set
                Me.yearOfManufactureField = value
            End Set
        End Property
        
        Public Property DateFirstRegistered() As Date
            Get
                Return Me.dateFirstRegisteredField
            End Get
            Set
                Me.dateFirstRegisteredField = value
            End Set
        End Property
        
        Public Property DoorPlan() As String
            Get
                Return Me.doorPlanField
            End Get
            Set
                Me.doorPlanField = value
            End Set
        End Property
        
        Public Property EngineCapacity() As Integer
            Get
                Return Me.engineCapacityField
            End Get
            Set
                Me.engineCapacityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from xs:dateTime text in the same way as the other Date properties, and
        ''' Date.MinValue when absent.
        ''' </summary>
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class WeightAndDimension
        
        ''' <summary>
        ''' WeightAndDimension stores every measure as a String, including counts such as
        ''' NumberOfAxles and NumberOfSeats. XmlSerializer copies the element text unchanged and
        ''' never throws on empty or non-numeric values. A caller doing arithmetic must parse, for
        ''' example with Integer.TryParse(NumberOfSeats, n), and handle Nothing when the element was
        ''' missing.
        ''' </summary>
        Private versionNumberField As String
        
        Private bodyShapeField As String
        
        Private grossCombinedWeightField As String
        
        Private grossTrainWeightField As String
        
        Private grossVehicleWeightField As String
        
        Private heightField As String
        
        Private kerbWeightField As String
        
        Private carLengthField As String
        
        Private loadLengthField As String
        
        Private numberOfAxlesField As String
        
        ''' <summary>
        ''' Overlaps VehicleRegistration.SeatingCapacity, which is an Integer. The two are
        ''' independent, so "5" here and 0 there can exist together when one element was omitted.
        ''' </summary>
        Private numberOfSeatsField As String
        
        Private payloadVolumeField As String
        
        Private payloadWeightField As String
        
        Private rigidArticField As String
        
        Private unladenWeightField As String
        
        Private wheelBaseField As String
        
        Private widthField As String
        
        ''' <summary>
        ''' VersionNumber appears in WeightAndDimension, EngineAndTechnical,
        ''' PerformanceAndConsumption and AdditionalSmmt as a separate String in each. These classes
        ''' share no base, so a value set in one is not seen by the others.
        ''' </summary>
        Public Property VersionNumber() As String
            Get
                Return Me.versionNumberField
            End Get
            Set
                Me.versionNumberField = value
            End Set
        End Property
        
        Public Property BodyShape() As String
            Get
                Return Me.bodyShapeField
            End Get
            Set
                Me.bodyShapeField = value
            End Set
        End Property
        
        Public Property GrossCombinedWeight() As String
            Get
                Return Me.grossCombinedWeightField
            End Get
            Set
                Me.grossCombinedWeightField = value
            End Set
        End Property
        
        Public Property GrossTrainWeight() As String
            Get
                Return Me.grossTrainWeightField
            End Get
            Set
                Me.grossTrainWeightField = value
            End Set
        End Property
        
        Public Property GrossVehicleWeight() As String
            Get
                Return Me.grossVehicleWeightField
            End Get
            Set
                Me.grossVehicleWeightField = value
            End Set
        End Property
        
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property KerbWeight() As String
            Get
                Return Me.kerbWeightField
            End Get
            Set
                Me.kerbWeightField = value
            End Set
        End Property
        
        Public Property CarLength() As String
            Get
                Return Me.carLengthField
            End Get
            Set
                Me.carLengthField = value
            End Set
        End Property
        
        Public Property LoadLength() As String
            Get
                Return Me.loadLengthField
            End Get
            Set
                Me.loadLengthField = value
            End Set
        End Property
        
        Public Property NumberOfAxles() As String
            Get
                Return Me.numberOfAxlesField
            End Get
            Set
                Me.numberOfAxlesField = value
            End Set
        End Property
        
        Public Property NumberOfSeats() As String
            Get
                Return Me.numberOfSeatsField
            End Get
            Set
                Me.numberOfSeatsField = value
            End Set
        End Property
        
        Public Property PayloadVolume() As String
            Get
                Return Me.payloadVolumeField
            End Get
            Set
                Me.payloadVolumeField = value
            End Set
        End Property
        
        Public Property PayloadWeight() As String
            Get
                Return Me.payloadWeightField
            End Get
            Set
                Me.payloadWeightField = value
            End Set
        End Property
        
        Public Property RigidArtic() As String
            Get
                Return Me.rigidArticField
            End Get
            Set
                Me.rigidArticField = value
            End Set
        End Property
        
        Public Property UnladenWeight() As String
            Get
                Return Me.unladenWeightField
            End Get
            Set
                Me.unladenWeightField = value
            End Set
        End Property
        
        Public Property WheelBase() As String
            Get
                Return Me.wheelBaseField
            End Get
            Set
                Me.wheelBaseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No unit is attached to Width or the other dimensions. The string carries whatever text
        ''' the XML holds, units included if the source sends them.
        ''' </summary>
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class EngineAndTechnical
        
        ''' <summary>
        ''' EngineAndTechnical has no base class and keeps every value as a String. Numeric-looking
        ''' elements such as Bore, Stroke and NumberOfCylinders are therefore not checked when read.
        ''' </summary>
        Private versionNumberField As String
        
        Private drivingAxleField As String
        
        Private powerDeliveryField As String
        
        Private typeApprovalCategoryField As String
        
        Private primaryFuelFlagField As String
        
        Private engineDescriptionField As String
        
        Private engineLocationField As String
        
        Private engineMakeField As String
        
        Private euroStatusField As String
        
        ''' <summary>
        ''' Bore and Stroke are separate strings. Any figure derived from both needs both parsed
        ''' first, and either may be Nothing if its element was missing.
        ''' </summary>
        Private boreField As String
        
        Private strokeField As String
        
        Private aspirationField As String
        
        Private cylinderArrangementField As String
        
        Private numberOfCylindersField As String
        
        Private valvesPerCylinderField As String
        
        Private valveGearField As String
        
        Public Property VersionNumber() As String
            Get
                Return Me.versionNumberField
            End Get
            Set
                Me.versionNumberField = value
            End Set
        End Property
        
        Public Property DrivingAxle() As String
            Get
                Return Me.drivingAxleField
            End Get
            Set
                Me.drivingAxleField = value
            End Set
        End Property
        
        Public Property PowerDelivery() As String
            Get
                Return Me.powerDeliveryField
            End Get
            Set
                Me.powerDeliveryField = value
            End Set
        End Property
        
        Public Property TypeApprovalCategory() As String
            Get
                Return Me.typeApprovalCategoryField
            End Get
            Set
                Me.typeApprovalCategoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag held as text rather than Boolean, so values other than true or false pass through
        ''' deserialization without error.
        ''' </summary>
        Public Property PrimaryFuelFlag() As String
            Get
                Return Me.primaryFuelFlagField
            End Get
            Set
                Me.primaryFuelFlagField = value
            End Set
        End Property
        
        Public Property EngineDescription() As String
            Get
                Return Me.engineDescriptionField
            End Get
            Set
                Me.engineDescriptionField = value
            End Set
        End Property
        
        Public Property EngineLocation() As String
            Get
                Return Me.engineLocationField
            End Get
            Set
                Me.engineLocationField = value
            End Set
        End Property
        
        Public Property EngineMake() As String
            Get
                Return Me.engineMakeField
            End Get
            Set
                Me.engineMakeField = value
            End Set
        End Property
        
        Public Property EuroStatus() As String
            Get
                Return Me.euroStatusField
            End Get
            Set
                Me.euroStatusField = value
            End Set
        End Property
        
        Public Property Bore() As String
            Get
                Return Me.boreField
            End Get
            Set
                Me.boreField = value
            End Set
        End Property
        
        Public Property Stroke() As String
            Get
                Return Me.strokeField
            End Get
            Set
                Me.strokeField = value
            End Set
        End Property
        
        Public Property Aspiration() As String
            Get
                Return Me.aspirationField
            End Get
            Set
                Me.aspirationField = value
            End Set
        End Property
        
        Public Property CylinderArrangement() As String
            Get
                Return Me.cylinderArrangementField
            End Get
            Set
                Me.cylinderArrangementField = value
            End Set
        End Property
        
        Public Property NumberOfCylinders() As String
            Get
                Return Me.numberOfCylindersField
            End Get
            Set
                Me.numberOfCylindersField = value
            End Set
        End Property
        
        Public Property ValvesPerCylinder() As String
            Get
                Return Me.valvesPerCylinderField
            End Get
            Set
                Me.valvesPerCylinderField = value
            End Set
        End Property
        
        Public Property ValveGear() As String
            Get
                Return Me.valveGearField
            End Get
            Set
                Me.valveGearField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class PerformanceAndConsumption
        
        ''' <summary>
        ''' PerformanceAndConsumption stores each quantity in paired units as two independent
        ''' strings: Bhp and Kw, Ft and Nm, Mpg and Lkm, Mph and Kph. No property converts one unit
        ''' into the other, so changing one of a pair in code leaves its partner stale.
        ''' </summary>
        Private versionNumberField As String
        
        Private powerBhpField As String
        
        Private powerKwField As String
        
        Private powerRpmField As String
        
        Private torqueFtField As String
        
        Private torqueNmField As String
        
        Private torqueRpmField As String
        
        ''' <summary>
        ''' A third separate CO2 value, alongside VehicleRegistration.CO2Emissions and
        ''' VehicleExiseDuty.CO2Emissions. No code here ties them together.
        ''' </summary>
        Private co2Field As String
        
        Private urbanColdMpgField As String
        
        Private extraUrbanMpgField As String
        
        Private combinedMpgField As String
        
        Private urbanColdLkmField As String
        
        Private extraUrbanLkmField As String
        
        Private combinedLkmField As String
        
        Private maxSpeedMphField As String
        
        Private maxSpeedKphField As String
        
        Private accelerationMphField As String
        
        Private accelerationKphField As String
        
        Public Property VersionNumber() As String
            Get
                Return Me.versionNumberField
            End Get
            Set
                Me.versionNumberField = value
            End Set
        End Property
        
        Public Property PowerBhp() As String
            Get
                Return Me.powerBhpField
            End Get
            Set
                Me.powerBhpField = value
            End Set
        End Property
        
        Public Property PowerKw() As String
            Get
                Return Me.powerKwField
            End Get
            Set
                Me.powerKwField = value
            End Set
        End Property
        
        Public Property PowerRpm() As String
            Get
                Return Me.powerRpmField
            End Get
            Set
                Me.powerRpmField = value
            End Set
        End Property
        
        Public Property TorqueFt() As String
            Get
                Return Me.torqueFtField
            End Get
            Set
                Me.torqueFtField = value
            End Set
        End Property
        
        Public Property TorqueNm() As String
            Get
                Return Me.torqueNmField
            End Get
            Set
                Me.torqueNmField = value
            End Set
        End Property
        
        Public Property TorqueRpm() As String
            Get
                Return Me.torqueRpmField
            End Get
            Set
                Me.torqueRpmField = value
            End Set
        End Property
        
        Public Property Co2() As String
            Get
                Return Me.co2Field
            End Get
            Set
                Me.co2Field = value
            End Set
        End Property
        
        Public Property UrbanColdMpg() As String
            Get
                Return Me.urbanColdMpgField
            End Get
            Set
                Me.urbanColdMpgField = value
            End Set
        End Property
        
        Public Property ExtraUrbanMpg() As String
            Get
                Return Me.extraUrbanMpgField
            End Get
            Set
                Me.extraUrbanMpgField = value
            End Set
        End Property
        
        Public Property CombinedMpg() As String
            Get
                Return Me.combinedMpgField
            End Get
            Set
                Me.combinedMpgField = value
            End Set
        End Property
        
        Public Property UrbanColdLkm() As String
            Get
                Return Me.urbanColdLkmField
            End Get
            Set
                Me.urbanColdLkmField = value
            End Set
        End Property
        
        Public Property ExtraUrbanLkm() As String
            Get
                Return Me.extraUrbanLkmField
            End Get
            Set
                Me.extraUrbanLkmField = value
            End Set
        End Property
        
        Public Property CombinedLkm() As String
            Get
                Return Me.combinedLkmField
            End Get
            Set
                Me.combinedLkmField = value
            End Set
        End Property
        
        Public Property MaxSpeedMph() As String
            Get
                Return Me.maxSpeedMphField
            End Get
            Set
                Me.maxSpeedMphField = value
            End Set
        End Property
        
        Public Property MaxSpeedKph() As String
            Get
                Return Me.maxSpeedKphField
            End Get
            Set
                Me.maxSpeedKphField = value
            End Set
        End Property
        
        Public Property AccelerationMph() As String
            Get
                Return Me.accelerationMphField
            End Get
            Set
                Me.accelerationMphField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last performance value. Like the rest, it is text with no parsing, and it is Nothing
        ''' when the element was absent.
        ''' </summary>
        Public Property AccelerationKph() As String
            Get
                Return Me.accelerationKphField
            End Get
            Set
                Me.accelerationKphField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class AdditionalSmmt
        
        ''' <summary>
        ''' AdditionalSmmt repeats several values found elsewhere, such as Transmission,
        ''' EngineCapacity and FuelType, but holds them as Strings. They are filled only from this
        ''' element's own children, never from VehicleRegistration.
        ''' </summary>
        Private versionNumberField As String
        
        Private marketSectorCodeField As String
        
        Private marqueField As String
        
        Private rangeField As String
        
        Private seriesField As String
        
        Private nominalEngineCapacityField As String
        
        Private modelVariantField As String
        
        Private countryOfOriginField As String
        
        Private numberOfDoorsField As String
        
        Private bodyStyleField As String
        
        Private cabTypeField As String
        
        Private transmissionField As String
        
        Private numberOfGearsField As String
        
        Private fuelTypeField As String
        
        Private marqueCodeField As String
        
        Private modelCodeField As String
        
        Private driveTypeField As String
        
        ''' <summary>
        ''' SysSetupDate, TerminateDate and VisibilityDate are Strings, not Date, so XmlSerializer
        ''' does no date parsing. An empty element gives "" instead of an error, and whatever date
        ''' format the XML uses reaches the caller unchanged.
        ''' </summary>
        Private sysSetupDateField As String
        
        Private terminateDateField As String
        
        ''' <summary>
        ''' A String here while VehicleRegistration.EngineCapacity is an Integer. "1598" here and
        ''' 1598 there hold the same figure only after parsing.
        ''' </summary>
        Private engineCapacityField As String
        
        Private visibilityDateField As String
        
        Public Property VersionNumber() As String
            Get
                Return Me.versionNumberField
            End Get
            Set
                Me.versionNumberField = value
            End Set
        End Property
        
        Public Property MarketSectorCode() As String
            Get
                Return Me.marketSectorCodeField
            End Get
            Set
                Me.marketSectorCodeField = value
            End Set
        End Property
        
        Public Property Marque() As String
            Get
                Return Me.marqueField
            End Get
            Set
                Me.marqueField = value
            End Set
        End Property
        
        Public Property Range() As String
            Get
                Return Me.rangeField
            End Get
            Set
                Me.rangeField = value
            End Set
        End Property
        
        Public Property Series() As String
            Get
                Return Me.seriesField
            End Get
            Set
                Me.seriesField = value
            End Set
        End Property
        
        Public Property NominalEngineCapacity() As String
            Get
                Return Me.nominalEngineCapacityField
            End Get
            Set
                Me.nominalEngineCapacityField = value
            End Set
        End Property
        
        Public Property ModelVariant() As String
            Get
                Return Me.modelVariantField
            End Get
            Set
                Me.modelVariantField = value
            End Set
        End Property
        
        Public Property CountryOfOrigin() As String
            Get
                Return Me.countryOfOriginField
            End Get
            Set
                Me.countryOfOriginField = value
            End Set
        End Property
        
        Public Property NumberOfDoors() As String
            Get
                Return Me.numberOfDoorsField
            End Get
            Set
                Me.numberOfDoorsField = value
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
        
        Public Property CabType() As String
            Get
                Return Me.cabTypeField
            End Get
            Set
                Me.cabTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its name with VehicleRegistration.Transmission, but belongs to a different class
        ''' and element, so the two are read separately.
        ''' </summary>
        Public Property Transmission() As String
            Get
                Return Me.transmissionField
            End Get
            Set
                Me.transmissionField = value
            End Set
        End Property
        
        Public Property NumberOfGears() As String
            Get
                Return Me.numberOfGearsField
            End Get
            Set
                Me.numberOfGearsField = value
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
        
        Public Property MarqueCode() As String
            Get
                Return Me.marqueCodeField
            End Get
            Set
                Me.marqueCodeField = value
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
        
        Public Property DriveType() As String
            Get
                Return Me.driveTypeField
            End Get
            Set
                Me.driveTypeField = value
            End Set
        End Property
        
        Public Property SysSetupDate() As String
            Get
                Return Me.sysSetupDateField
            End Get
            Set
                Me.sysSetupDateField = value
            End Set
        End Property
        
        Public Property TerminateDate() As String
            Get
                Return Me.terminateDateField
            End Get
            Set
                Me.terminateDateField = value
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
        
        Public Property VisibilityDate() As String
            Get
                Return Me.visibilityDateField
            End Get
            Set
                Me.visibilityDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VehicleExiseDuty
        
        ''' <summary>
        ''' VehicleExiseDuty holds four strings. The band and twelve-month values are kept exactly
        ''' as received and are not looked up or calculated here.
        ''' </summary>
        Private cO2BandField As String
        
        Private cO2EmissionsField As String
        
        Private vEDBandField As String
        
        ''' <summary>
        ''' A figure kept as a String, so no decimal or currency parsing happens on read. Converting
        ''' it for arithmetic needs an explicit culture, because the text format is whatever the XML
        ''' carries.
        ''' </summary>
        Private vED12MonthsField As String
        
        Public Property CO2Band() As String
            Get
                Return Me.cO2BandField
            End Get
            Set
                Me.cO2BandField = value
            End Set
        End Property
        
        Public Property CO2Emissions() As String
            Get
                Return Me.cO2EmissionsField
            End Get
            Set
                Me.cO2EmissionsField = value
            End Set
        End Property
        
        Public Property VEDBand() As String
            Get
                Return Me.vEDBandField
            End Get
            Set
                Me.vEDBandField = value
            End Set
        End Property
        
        Public Property VED12Months() As String
            Get
                Return Me.vED12MonthsField
            End Get
            Set
                Me.vED12MonthsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VehicleIDCheck
        
        ''' <summary>
        ''' VehicleIDCheck holds an array of VICDataItems and a count. The array can be Nothing when
        ''' its wrapper element is absent, and zero-length when the wrapper is present but empty.
        ''' </summary>
        Private vehicleIDCheck1Field() As VICDataItems
        
        ''' <summary>
        ''' Stored independently of the array and never set from vehicleIDCheck1Field.Length. After
        ''' deserialization it holds whatever the VICCount element said, or 0 if that element was
        ''' absent. Loops should use the array's Length and guard against Nothing.
        ''' </summary>
        Private vICCountField As Integer
        
        ''' <summary>
        ''' The attribute names the wrapper element VehicleIDCheck. Without it, the wrapper would
        ''' take the property name VehicleIDCheck1, and XML using VehicleIDCheck would no longer
        ''' bind to this array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("VehicleIDCheck")>  _
        Public Property VehicleIDCheck1() As VICDataItems()
            Get
                Return Me.vehicleIDCheck1Field
            End Get
            Set
                Me.vehicleIDCheck1Field = value
            End Set
        End Property
        
        Public Property VICCount() As Integer
            Get
                Return Me.vICCountField
            End Get
            Set
                Me.vICCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class V5CCertificate
        
        ''' <summary>
        ''' The single-Date item used as the element type of VehicleRegCerts. A certificate element
        ''' with no CertificateDate child still deserializes, to an instance holding Date.MinValue.
        ''' </summary>
        Private certificateDateField As Date
        
        Public Property CertificateDate() As Date
            Get
                Return Me.certificateDateField
            End Get
            Set
                Me.certificateDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VehicleRegCerts
        
        ''' <summary>
        ''' Array items are written as elements named V5CCertificate, the item type's name, because
        ''' no XmlArrayItem attribute overrides it. The wrapper takes its name from the attribute on
        ''' the property below.
        ''' </summary>
        Private vehicleRegCerts1Field() As V5CCertificate
        
        ''' <summary>
        ''' Kept separately, like VICCount. XML listing 3 certificates with a VehicleRegCertCount of
        ''' 2 loads as an array Length of 3 and a count of 2, without complaint.
        ''' </summary>
        Private vehicleRegCertCountField As Integer
        
        ''' <summary>
        ''' Renames the wrapper from VehicleRegCerts1 to VehicleRegCerts, so the XML element matches
        ''' the class name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("VehicleRegCerts")>  _
        Public Property VehicleRegCerts1() As V5CCertificate()
            Get
                Return Me.vehicleRegCerts1Field
            End Get
            Set
                Me.vehicleRegCerts1Field = value
            End Set
        End Property
        
        Public Property VehicleRegCertCount() As Integer
            Get
                Return Me.vehicleRegCertCountField
            End Get
            Set
                Me.vehicleRegCertCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class DVLASMMT
        
        ''' <summary>
        ''' DVLASMMT keeps two parallel sets of make, model and code strings side by side: the
        ''' SMMT-prefixed fields and the DVLA-prefixed fields. The class does not map one set onto
        ''' the other, so any correspondence between them has to be worked out by the caller.
        ''' </summary>
        Private sMMTMakeField As String
        
        Private sMMTRangeField As String
        
        Private sMMTMVRISMakeCodeField As String
        
        Private sMMTMVRISModelCodeField As String
        
        Private sMMTTrimField As String
        
        Private dVLAMakeField As String
        
        Private dVLAModelField As String
        
        Private dVLAMakeCodeField As String
        
        Private dVLAModelCodeField As String
        
        Public Property SMMTMake() As String
            Get
                Return Me.sMMTMakeField
            End Get
            Set
                Me.sMMTMakeField = value
            End Set
        End Property
        
        Public Property SMMTRange() As String
            Get
                Return Me.sMMTRangeField
            End Get
            Set
                Me.sMMTRangeField = value
            End Set
        End Property
        
        Public Property SMMTMVRISMakeCode() As String
            Get
                Return Me.sMMTMVRISMakeCodeField
            End Get
            Set
                Me.sMMTMVRISMakeCodeField = value
            End Set
        End Property
        
        Public Property SMMTMVRISModelCode() As String
            Get
                Return Me.sMMTMVRISModelCodeField
            End Get
            Set
                Me.sMMTMVRISModelCodeField = value
            End Set
        End Property
        
        Public Property SMMTTrim() As String
            Get
                Return Me.sMMTTrimField
            End Get
            Set
                Me.sMMTTrimField = value
            End Set
        End Property
        
        Public Property DVLAMake() As String
            Get
                Return Me.dVLAMakeField
            End Get
            Set
                Me.dVLAMakeField = value
            End Set
        End Property
        
        Public Property DVLAModel() As String
            Get
                Return Me.dVLAModelField
            End Get
            Set
                Me.dVLAModelField = value
            End Set
        End Property
        
        Public Property DVLAMakeCode() As String
            Get
                Return Me.dVLAMakeCodeField
            End Get
            Set
                Me.dVLAMakeCodeField = value
            End Set
        End Property
        
        Public Property DVLAModelCode() As String
            Get
                Return Me.dVLAModelCodeField
            End Get
            Set
                Me.dVLAModelCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class PreviousSearchItem
        
        ''' <summary>
        ''' The transaction's date and time are split. DateOfTransaction is parsed as a Date, while
        ''' TimeOfTransaction stays text, so building a single instant means parsing the time string
        ''' separately and combining the two.
        ''' </summary>
        Private dateOfTransactionField As Date
        
        Private timeOfTransactionField As String
        
        Private typeOfBusinessField As String
        
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
        
        Public Property TimeOfTransaction() As String
            Get
                Return Me.timeOfTransactionField
            End Get
            Set
                Me.timeOfTransactionField = value
            End Set
        End Property
        
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class PreviousSearches
        
        ''' <summary>
        ''' Unlike the other collection classes, SearchItems has no XmlArray attribute. Its wrapper
        ''' element is named SearchItems after the property, and each item is a PreviousSearchItem
        ''' element.
        ''' </summary>
        Private searchItemsField() As PreviousSearchItem
        
        ''' <summary>
        ''' Read straight from the XML and never compared with SearchItems.Length; it is 0 when the
        ''' element is missing, even if items are present.
        ''' </summary>
        Private searchItemsCountField As Integer
        
        Public Property SearchItems() As PreviousSearchItem()
            Get
                Return Me.searchItemsField
            End Get
            Set
                Me.searchItemsField = value
            End Set
        End Property
        
        Public Property SearchItemsCount() As Integer
            Get
                Return Me.searchItemsCountField
            End Get
            Set
                Me.searchItemsCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class ColourChangesDataItem
        
        ''' <summary>
        ''' NumberOfPreviousColours is an Integer and DateOfLastColourChange a Date, so an absent
        ''' element reads as 0 or Date.MinValue. An item holding 0 and Date.MinValue looks the same
        ''' whether the XML sent those values or sent nothing.
        ''' </summary>
        Private dateOfTransactionField As Date
        
        Private numberOfPreviousColoursField As Integer
        
        Private dateOfLastColourChangeField As Date
        
        ''' <summary>
        ''' Text only, not compared with VehicleRegistration.Colour or any other colour value.
        ''' </summary>
        Private lastColourField As String
        
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
        
        Public Property NumberOfPreviousColours() As Integer
            Get
                Return Me.numberOfPreviousColoursField
            End Get
            Set
                Me.numberOfPreviousColoursField = value
            End Set
        End Property
        
        Public Property DateOfLastColourChange() As Date
            Get
                Return Me.dateOfLastColourChangeField
            End Get
            Set
                Me.dateOfLastColourChangeField = value
            End Set
        End Property
        
        Public Property LastColour() As String
            Get
                Return Me.lastColourField
            End Get
            Set
                Me.lastColourField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class ColourChanges
        
        ''' <summary>
        ''' The attribute on ColourChanges1 names the wrapper element ColourChanges, and each item
        ''' element is named ColourChangesDataItem after its type. The array is Nothing when the
        ''' wrapper is absent.
        ''' </summary>
        Private colourChanges1Field() As ColourChangesDataItem
        
        ''' <summary>
        ''' Independent of colourChanges1Field.Length, like the other counts. Use the array length
        ''' when iterating.
        ''' </summary>
        Private colourChangeCountField As Integer
        
        <System.Xml.Serialization.XmlArrayAttribute("ColourChanges")>  _
        Public Property ColourChanges1() As ColourChangesDataItem()
            Get
                Return Me.colourChanges1Field
            End Get
            Set
                Me.colourChanges1Field = value
            End Set
        End Property
        
        Public Property ColourChangeCount() As Integer
            Get
                Return Me.colourChangeCountField
            End Get
            Set
                Me.colourChangeCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class KeeperChangesDataItem
        
        ''' <summary>
        ''' The same shape as ColourChangesDataItem without a colour value. An absent
        ''' NumberOfPreviousKeepers reads as 0 and an absent DateOfLastKeeperChange as
        ''' Date.MinValue, with no error.
        ''' </summary>
        Private dateOfTransactionField As Date
        
        Private numberOfPreviousKeepersField As Integer
        
        Private dateOfLastKeeperChangeField As Date
        
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
        
        Public Property NumberOfPreviousKeepers() As Integer
            Get
                Return Me.numberOfPreviousKeepersField
            End Get
            Set
                Me.numberOfPreviousKeepersField = value
            End Set
        End Property
        
        Public Property DateOfLastKeeperChange() As Date
            Get
                Return Me.dateOfLastKeeperChangeField
            End Get
            Set
                Me.dateOfLastKeeperChangeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class KeeperChanges
        
        ''' <summary>
        ''' Holds the keeper-change items. The attribute on KeeperChanges1 makes the wrapper element
        ''' KeeperChanges, and each item is written as a KeeperChangesDataItem element.
        ''' </summary>
        Private keeperChanges1Field() As KeeperChangesDataItem
        
        ''' <summary>
        ''' Not derived from keeperChanges1Field. A count of 0 can accompany a non-empty array, and
        ''' a positive count can accompany Nothing.
        ''' </summary>
        Private keeperChangesCountField As Integer
        
        ''' <summary>
        ''' Removing this attribute would rename the wrapper to KeeperChanges1 and stop XML that
        ''' uses KeeperChanges from filling the array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("KeeperChanges")>  _
        Public Property KeeperChanges1() As KeeperChangesDataItem()
            Get
                Return Me.keeperChanges1Field
            End Get
            Set
                Me.keeperChanges1Field = value
            End Set
        End Property
        
        Public Property KeeperChangesCount() As Integer
            Get
                Return Me.keeperChangesCountField
            End Get
            Set
                Me.keeperChangesCountField = value
            End Set
        End Property
    End Class
    
End Namespace
