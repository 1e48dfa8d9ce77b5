' Maps one commercial-truck listing to and from XML through XmlSerializer, with all data held in
' plain fields behind get/set properties and no logic of their own. commercialTruck is the
' document root, and its features property nests a commercialTruckFeatures element holding
' equipment flags. Many values are paired with a Boolean *Specified property, and XmlSerializer
' reads that flag to decide whether the element is written. On reading, the serializer sets the
' flag to true when the element is present. So callers must set a value and its flag together, or
' the value silently drops out of the output. Element names and nesting come from property names
' and declaration order, so renaming or reordering members changes the XML produced.
Imports System.Xml.Serialization

''' <summary>
''' XmlRoot lets this class be the top-level element, and IsNullable false means a Nothing root is
''' not written as an xsi:nil element. AnonymousType true gives the element no named schema type,
''' and both attributes place the element and its children in the inventory URN namespace.
''' Serializable covers runtime field-based serialization, which copies the private fields, flags
''' included, so renaming a field breaks previously stored streams. DebuggerStepThrough makes the
''' debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class commercialTruck
    
    ''' <summary>
    ''' Each private field is the only storage for its property, because the getters and setters
    ''' pass values through unchanged. No validation, trimming or defaulting happens here, so any
    ''' string, including Nothing or an empty one, is stored and serialized as given.
    ''' </summary>
    Private subCategoryField As String
    
    Private makeField As String
    
    Private modelField As String
    
    Private customMakeNameField As String
    
    Private customModelNameField As String
    
    Private typeField As String
    
    Private colorField As String
    
    ''' <summary>
    ''' Companion flag for colorField: while it is False, XmlSerializer omits the color element even
    ''' when colorField holds text. It starts False, so a freshly built object writes no color until
    ''' both the value and the flag are set.
    ''' </summary>
    Private colorFieldSpecified As Boolean
    
    Private modelYearField As String
    
    Private firstRegistrationDateField As String
    
    Private firstRegistrationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' mileageField has no companion flag, so the element is always written, and an unset mileage
    ''' is emitted as 0 rather than left out. A listing with no known mileage therefore cannot be
    ''' told apart from one with zero miles.
    ''' </summary>
    Private mileageField As Integer
    
    Private engineSizeField As Integer
    
    Private engineSizeFieldSpecified As Boolean
    
    Private powerField As Integer
    
    Private powerFieldSpecified As Boolean
    
    Private motDateField As String
    
    Private warrantyManufacturerExpirationDateField As String
    
    Private warrantyOemExpirationField As String
    
    Private transmissionField As String
    
    Private transmissionFieldSpecified As Boolean
    
    Private fuelField As String
    
    Private fuelFieldSpecified As Boolean
    
    Private conditionField As String
    
    Private conditionFieldSpecified As Boolean
    
    Private numPreviousOwnersField As String
    
    Private numPreviousOwnersFieldSpecified As Boolean
    
    Private roadTaxDateField As String
    
    Private wheelField As String
    
    Private wheelFieldSpecified As Boolean
    
    ''' <summary>
    ''' consumerPriceField, like mileageField, is a value type with no flag, so a price element is
    ''' always emitted, holding 0 if nothing was assigned.
    ''' </summary>
    Private consumerPriceField As Decimal
    
    Private vatInformationField As String
    
    Private vatInformationFieldSpecified As Boolean
    
    Private vatPercentField As Decimal
    
    Private vatPercentFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference to a separately defined type; while it is Nothing, the serializer writes no
    ''' bestOffer element.
    ''' </summary>
    Private bestOfferField As bestOffer
    
    Private tradePriceField As Decimal
    
    Private tradePriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the nested equipment object; Nothing means no features element at all, which differs
    ''' from an empty features element whose flags are all unset.
    ''' </summary>
    Private featuresField As commercialTruckFeatures
    
    Private grossVehicleWeightField As Integer
    
    Private grossVehicleWeightFieldSpecified As Boolean
    
    Private loadCapacityField As Integer
    
    Private loadCapacityFieldSpecified As Boolean
    
    Private loadingSpaceHeightField As Decimal
    
    Private loadingSpaceHeightFieldSpecified As Boolean
    
    Private loadingSpaceLengthField As Decimal
    
    Private loadingSpaceLengthFieldSpecified As Boolean
    
    Private loadingSpaceWidthField As Decimal
    
    Private loadingSpaceWidthFieldSpecified As Boolean
    
    Private numberOfAxlesField As String
    
    Private numberOfAxlesFieldSpecified As Boolean
    
    Private previouslyRegisteredOverseasField As Boolean
    
    Private previouslyRegisteredOverseasFieldSpecified As Boolean
    
    Private tankerCapacityField As Integer
    
    Private tankerCapacityFieldSpecified As Boolean
    
    Private totalHeightField As Decimal
    
    Private totalHeightFieldSpecified As Boolean
    
    Private totalLengthField As Decimal
    
    Private totalLengthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed with no flag, so presence is decided by Nothing versus non-Nothing alone.
    ''' </summary>
    Private vrmField As String
    
    Private emissionsCO2Field As Integer
    
    Private emissionsCO2FieldSpecified As Boolean
    
    Private emissionClassField As String
    
    Private emissionClassFieldSpecified As Boolean
    
    Private consumptionMpgCombinedField As Decimal
    
    Private consumptionMpgCombinedFieldSpecified As Boolean
    
    Private consumptionMpgUrbanField As Decimal
    
    Private consumptionMpgUrbanFieldSpecified As Boolean
    
    Private consumptionMpgExtraUrbanField As Decimal
    
    Private consumptionMpgExtraUrbanFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string elements such as this one are omitted when Nothing and written as an empty
    ''' element when set to an empty string, so clearing a value should use Nothing if the element
    ''' must disappear.
    ''' </summary>
    Public Property subCategory() As String
        Get
            Return Me.subCategoryField
        End Get
        Set
            Me.subCategoryField = value
        End Set
    End Property
    
    Public Property make() As String
        Get
            Return Me.makeField
        End Get
        Set
            Me.makeField = value
        End Set
    End Property
    
    Public Property model() As String
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
        End Set
    End Property
    
    Public Property customMakeName() As String
        Get
            Return Me.customMakeNameField
        End Get
        Set
            Me.customMakeNameField = value
        End Set
    End Property
    
    Public Property customModelName() As String
        Get
            Return Me.customModelNameField
        End Get
        Set
            Me.customModelNameField = value
        End Set
    End Property
    
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the plain strings above, color is gated by colorSpecified. Setting color = "Red"
    ''' alone produces no color element, and both color = "Red" and colorSpecified = True are
    ''' needed.
    ''' </summary>
    Public Property color() As String
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself from being written as an element, while the serializer still
    ''' reads and writes it by its name-based pairing with color. The exact name colorSpecified is
    ''' what links the two, so renaming either side breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property colorSpecified() As Boolean
        Get
            Return Me.colorFieldSpecified
        End Get
        Set
            Me.colorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType gYear tells the serializer to treat the text as an XML Schema year, such as "2012",
    ''' though the property stays a plain String. Callers are responsible for supplying that form,
    ''' because the setter performs no check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property modelYear() As String
        Get
            Return Me.modelYearField
        End Get
        Set
            Me.modelYearField = value
        End Set
    End Property
    
    ''' <summary>
    ''' firstRegistrationDate is carried as free text with no DataType, and it is written only while
    ''' firstRegistrationDateSpecified is True.
    ''' </summary>
    Public Property firstRegistrationDate() As String
        Get
            Return Me.firstRegistrationDateField
        End Get
        Set
            Me.firstRegistrationDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside firstRegistrationDate for the date to be written. After
    ''' reading, False means the element was absent from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property firstRegistrationDateSpecified() As Boolean
        Get
            Return Me.firstRegistrationDateFieldSpecified
        End Get
        Set
            Me.firstRegistrationDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always serialized, because no mileageSpecified exists; see mileageField.
    ''' </summary>
    Public Property mileage() As Integer
        Get
            Return Me.mileageField
        End Get
        Set
            Me.mileageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer gated by engineSizeSpecified. On reading, a document without engineSize leaves this
    ''' at 0 with the flag False, so check the flag before treating 0 as a real size.
    ''' </summary>
    Public Property engineSize() As Integer
        Get
            Return Me.engineSizeField
        End Get
        Set
            Me.engineSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property engineSizeSpecified() As Boolean
        Get
            Return Me.engineSizeFieldSpecified
        End Get
        Set
            Me.engineSizeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-plus-flag pattern as engineSize. powerSpecified distinguishes "power not given"
    ''' from a stated 0.
    ''' </summary>
    Public Property power() As Integer
        Get
            Return Me.powerField
        End Get
        Set
            Me.powerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerSpecified() As Boolean
        Get
            Return Me.powerFieldSpecified
        End Get
        Set
            Me.powerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' gYearMonth marks the text as a year and month in schema form, for example "2015-03". Like
    ''' modelYear, it has no flag, so only Nothing suppresses the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property motDate() As String
        Get
            Return Me.motDateField
        End Get
        Set
            Me.motDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shares the gYearMonth form with motDate; a full date such as "2015-03-01" does not match
    ''' that form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property warrantyManufacturerExpirationDate() As String
        Get
            Return Me.warrantyManufacturerExpirationDateField
        End Get
        Set
            Me.warrantyManufacturerExpirationDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType and no flag, so this is written verbatim whenever it is non-Nothing, and the
    ''' serializer imposes no date form on it.
    ''' </summary>
    Public Property warrantyOemExpiration() As String
        Get
            Return Me.warrantyOemExpirationField
        End Get
        Set
            Me.warrantyOemExpirationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String value gated by transmissionSpecified, so both must be assigned for the element to
    ''' appear.
    ''' </summary>
    Public Property transmission() As String
        Get
            Return Me.transmissionField
        End Get
        Set
            Me.transmissionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transmissionSpecified() As Boolean
        Get
            Return Me.transmissionFieldSpecified
        End Get
        Set
            Me.transmissionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by fuelSpecified; a fuel string left unflagged is dropped on write.
    ''' </summary>
    Public Property fuel() As String
        Get
            Return Me.fuelField
        End Get
        Set
            Me.fuelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fuelSpecified() As Boolean
        Get
            Return Me.fuelFieldSpecified
        End Get
        Set
            Me.fuelFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by conditionSpecified, following the same two-step assignment as color and fuel.
    ''' </summary>
    Public Property condition() As String
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property conditionSpecified() As Boolean
        Get
            Return Me.conditionFieldSpecified
        End Get
        Set
            Me.conditionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The owner count is held as a String, not a number, so arithmetic needs an explicit parse,
    ''' and the value is also gated by numPreviousOwnersSpecified.
    ''' </summary>
    Public Property numPreviousOwners() As String
        Get
            Return Me.numPreviousOwnersField
        End Get
        Set
            Me.numPreviousOwnersField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numPreviousOwnersSpecified() As Boolean
        Get
            Return Me.numPreviousOwnersFieldSpecified
        End Get
        Set
            Me.numPreviousOwnersFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another gYearMonth string, such as "2016-09", written whenever non-Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property roadTaxDate() As String
        Get
            Return Me.roadTaxDateField
        End Get
        Set
            Me.roadTaxDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String gated by wheelSpecified.
    ''' </summary>
    Public Property wheel() As String
        Get
            Return Me.wheelField
        End Get
        Set
            Me.wheelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property wheelSpecified() As Boolean
        Get
            Return Me.wheelFieldSpecified
        End Get
        Set
            Me.wheelFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written; a Decimal such as 12500.50 is serialized in invariant form as "12500.50",
    ''' independent of the current culture.
    ''' </summary>
    Public Property consumerPrice() As Decimal
        Get
            Return Me.consumerPriceField
        End Get
        Set
            Me.consumerPriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String gated by vatInformationSpecified.
    ''' </summary>
    Public Property vatInformation() As String
        Get
            Return Me.vatInformationField
        End Get
        Set
            Me.vatInformationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatInformationSpecified() As Boolean
        Get
            Return Me.vatInformationFieldSpecified
        End Get
        Set
            Me.vatInformationFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal gated by vatPercentSpecified. No range is enforced, so the scale of the number is
    ''' whatever the caller supplies.
    ''' </summary>
    Public Property vatPercent() As Decimal
        Get
            Return Me.vatPercentField
        End Get
        Set
            Me.vatPercentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatPercentSpecified() As Boolean
        Get
            Return Me.vatPercentFieldSpecified
        End Get
        Set
            Me.vatPercentFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with its type; inside this class, the bare name bestOffer in a
    ''' type position still resolves to the type.
    ''' </summary>
    Public Property bestOffer() As bestOffer
        Get
            Return Me.bestOfferField
        End Get
        Set
            Me.bestOfferField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike consumerPrice, this price has a flag, so a trade price of 0 is written only when
    ''' tradePriceSpecified is True.
    ''' </summary>
    Public Property tradePrice() As Decimal
        Get
            Return Me.tradePriceField
        End Get
        Set
            Me.tradePriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tradePriceSpecified() As Boolean
        Get
            Return Me.tradePriceFieldSpecified
        End Get
        Set
            Me.tradePriceFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new commercialTruckFeatures replaces the whole equipment block; the setter
    ''' stores the reference given, so later changes through that reference show up here.
    ''' </summary>
    Public Property features() As commercialTruckFeatures
        Get
            Return Me.featuresField
        End Get
        Set
            Me.featuresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer gated by grossVehicleWeightSpecified, where an unflagged 0 means "not provided"
    ''' after reading.
    ''' </summary>
    Public Property grossVehicleWeight() As Integer
        Get
            Return Me.grossVehicleWeightField
        End Get
        Set
            Me.grossVehicleWeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property grossVehicleWeightSpecified() As Boolean
        Get
            Return Me.grossVehicleWeightFieldSpecified
        End Get
        Set
            Me.grossVehicleWeightFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer gated by loadCapacitySpecified.
    ''' </summary>
    Public Property loadCapacity() As Integer
        Get
            Return Me.loadCapacityField
        End Get
        Set
            Me.loadCapacityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property loadCapacitySpecified() As Boolean
        Get
            Return Me.loadCapacityFieldSpecified
        End Get
        Set
            Me.loadCapacityFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three loading-space dimensions are separate Decimals, each with its own flag, so one
    ''' dimension can be written while the others are left out.
    ''' </summary>
    Public Property loadingSpaceHeight() As Decimal
        Get
            Return Me.loadingSpaceHeightField
        End Get
        Set
            Me.loadingSpaceHeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property loadingSpaceHeightSpecified() As Boolean
        Get
            Return Me.loadingSpaceHeightFieldSpecified
        End Get
        Set
            Me.loadingSpaceHeightFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by loadingSpaceLengthSpecified, independently of height and width.
    ''' </summary>
    Public Property loadingSpaceLength() As Decimal
        Get
            Return Me.loadingSpaceLengthField
        End Get
        Set
            Me.loadingSpaceLengthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property loadingSpaceLengthSpecified() As Boolean
        Get
            Return Me.loadingSpaceLengthFieldSpecified
        End Get
        Set
            Me.loadingSpaceLengthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by loadingSpaceWidthSpecified.
    ''' </summary>
    Public Property loadingSpaceWidth() As Decimal
        Get
            Return Me.loadingSpaceWidthField
        End Get
        Set
            Me.loadingSpaceWidthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property loadingSpaceWidthSpecified() As Boolean
        Get
            Return Me.loadingSpaceWidthFieldSpecified
        End Get
        Set
            Me.loadingSpaceWidthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a String and gated by numberOfAxlesSpecified, so a numeric value must be converted
    ''' to text before assignment.
    ''' </summary>
    Public Property numberOfAxles() As String
        Get
            Return Me.numberOfAxlesField
        End Get
        Set
            Me.numberOfAxlesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numberOfAxlesSpecified() As Boolean
        Get
            Return Me.numberOfAxlesFieldSpecified
        End Get
        Set
            Me.numberOfAxlesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Boolean plus its flag gives three states on read: absent (flag False), present true, or
    ''' present false. Setting only this property to True without the flag writes nothing.
    ''' </summary>
    Public Property previouslyRegisteredOverseas() As Boolean
        Get
            Return Me.previouslyRegisteredOverseasField
        End Get
        Set
            Me.previouslyRegisteredOverseasField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Needed for a stated "false" to be written at all, because a False value with a False flag
    ''' and an absent element look the same.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property previouslyRegisteredOverseasSpecified() As Boolean
        Get
            Return Me.previouslyRegisteredOverseasFieldSpecified
        End Get
        Set
            Me.previouslyRegisteredOverseasFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer gated by tankerCapacitySpecified.
    ''' </summary>
    Public Property tankerCapacity() As Integer
        Get
            Return Me.tankerCapacityField
        End Get
        Set
            Me.tankerCapacityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tankerCapacitySpecified() As Boolean
        Get
            Return Me.tankerCapacityFieldSpecified
        End Get
        Set
            Me.tankerCapacityFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal gated by totalHeightSpecified.
    ''' </summary>
    Public Property totalHeight() As Decimal
        Get
            Return Me.totalHeightField
        End Get
        Set
            Me.totalHeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property totalHeightSpecified() As Boolean
        Get
            Return Me.totalHeightFieldSpecified
        End Get
        Set
            Me.totalHeightFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal gated by totalLengthSpecified.
    ''' </summary>
    Public Property totalLength() As Decimal
        Get
            Return Me.totalLengthField
        End Get
        Set
            Me.totalLengthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property totalLengthSpecified() As Boolean
        Get
            Return Me.totalLengthFieldSpecified
        End Get
        Set
            Me.totalLengthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string written whenever non-Nothing, with no flag and no format applied.
    ''' </summary>
    Public Property vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set
            Me.vrmField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer gated by emissionsCO2Specified, so a vehicle with no emissions figure leaves the
    ''' flag False rather than sending 0.
    ''' </summary>
    Public Property emissionsCO2() As Integer
        Get
            Return Me.emissionsCO2Field
        End Get
        Set
            Me.emissionsCO2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionsCO2Specified() As Boolean
        Get
            Return Me.emissionsCO2FieldSpecified
        End Get
        Set
            Me.emissionsCO2FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String gated by emissionClassSpecified.
    ''' </summary>
    Public Property emissionClass() As String
        Get
            Return Me.emissionClassField
        End Get
        Set
            Me.emissionClassField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionClassSpecified() As Boolean
        Get
            Return Me.emissionClassFieldSpecified
        End Get
        Set
            Me.emissionClassFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three consumption figures are independent Decimals, each with its own flag, so any
    ''' subset can appear in the output.
    ''' </summary>
    Public Property consumptionMpgCombined() As Decimal
        Get
            Return Me.consumptionMpgCombinedField
        End Get
        Set
            Me.consumptionMpgCombinedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgCombinedSpecified() As Boolean
        Get
            Return Me.consumptionMpgCombinedFieldSpecified
        End Get
        Set
            Me.consumptionMpgCombinedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by consumptionMpgUrbanSpecified.
    ''' </summary>
    Public Property consumptionMpgUrban() As Decimal
        Get
            Return Me.consumptionMpgUrbanField
        End Get
        Set
            Me.consumptionMpgUrbanField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgUrbanFieldSpecified
        End Get
        Set
            Me.consumptionMpgUrbanFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by consumptionMpgExtraUrbanSpecified. The XML carries whatever value is set here, with
    ''' no derivation from the other two figures.
    ''' </summary>
    Public Property consumptionMpgExtraUrban() As Decimal
        Get
            Return Me.consumptionMpgExtraUrbanField
        End Get
        Set
            Me.consumptionMpgExtraUrbanField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag of the root class; like the others, it is ignored as an element and consulted only
    ''' to decide whether consumptionMpgExtraUrban is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgExtraUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgExtraUrbanFieldSpecified
        End Get
        Set
            Me.consumptionMpgExtraUrbanFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' No XmlRoot here, so this type appears only nested, under the element named by
''' commercialTruck.features, in the same namespace. Its members are all Boolean flags, and each one
''' is paired with a *Specified companion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>  _
Public Class commercialTruckFeatures
    
    ''' <summary>
    ''' Each feature field defaults to False, and its companion defaults to False too, so a new
    ''' instance serializes as an empty features element.
    ''' </summary>
    Private beaverTailField As Boolean
    
    ''' <summary>
    ''' Companion for beaverTailField; like every flag in this class, it decides whether the
    ''' matching element is emitted.
    ''' </summary>
    Private beaverTailFieldSpecified As Boolean
    
    Private cranesField As Boolean
    
    Private cranesFieldSpecified As Boolean
    
    Private crewCabField As Boolean
    
    Private crewCabFieldSpecified As Boolean
    
    Private sleepingAreaField As Boolean
    
    Private sleepingAreaFieldSpecified As Boolean
    
    Private tailLiftField As Boolean
    
    Private tailLiftFieldSpecified As Boolean
    
    Private winchField As Boolean
    
    Private winchFieldSpecified As Boolean
    
    Private fourWheelDriveField As Boolean
    
    Private fourWheelDriveFieldSpecified As Boolean
    
    Private absField As Boolean
    
    Private absFieldSpecified As Boolean
    
    Private alarmField As Boolean
    
    Private alarmFieldSpecified As Boolean
    
    Private discBrakesField As Boolean
    
    Private discBrakesFieldSpecified As Boolean
    
    Private airbagDriverField As Boolean
    
    Private airbagDriverFieldSpecified As Boolean
    
    Private espField As Boolean
    
    Private espFieldSpecified As Boolean
    
    Private immobilizerField As Boolean
    
    Private immobilizerFieldSpecified As Boolean
    
    Private airbagPassengerField As Boolean
    
    Private airbagPassengerFieldSpecified As Boolean
    
    Private airbagSideField As Boolean
    
    Private airbagSideFieldSpecified As Boolean
    
    Private xenonHeadlightsField As Boolean
    
    Private xenonHeadlightsFieldSpecified As Boolean
    
    Private radioField As Boolean
    
    Private radioFieldSpecified As Boolean
    
    Private cassettePlayerField As Boolean
    
    Private cassettePlayerFieldSpecified As Boolean
    
    Private cdMultichangerField As Boolean
    
    Private cdMultichangerFieldSpecified As Boolean
    
    Private cdPlayerField As Boolean
    
    Private cdPlayerFieldSpecified As Boolean
    
    Private mp3PlayerField As Boolean
    
    Private mp3PlayerFieldSpecified As Boolean
    
    Private navigationSystemField As Boolean
    
    Private navigationSystemFieldSpecified As Boolean
    
    Private premiumSoundField As Boolean
    
    Private premiumSoundFieldSpecified As Boolean
    
    Private airConditioningField As Boolean
    
    Private airConditioningFieldSpecified As Boolean
    
    Private auxiliaryHeatingField As Boolean
    
    Private auxiliaryHeatingFieldSpecified As Boolean
    
    Private climateControlField As Boolean
    
    Private climateControlFieldSpecified As Boolean
    
    Private cruiseControlField As Boolean
    
    Private cruiseControlFieldSpecified As Boolean
    
    Private kitchenetteField As Boolean
    
    Private kitchenetteFieldSpecified As Boolean
    
    Private parkingSensorsField As Boolean
    
    Private parkingSensorsFieldSpecified As Boolean
    
    Private powerAssistedSteeringField As Boolean
    
    Private powerAssistedSteeringFieldSpecified As Boolean
    
    Private powerSeatsField As Boolean
    
    Private powerSeatsFieldSpecified As Boolean
    
    Private powerWindowsField As Boolean
    
    Private powerWindowsFieldSpecified As Boolean
    
    Private sleepingBerthField As Boolean
    
    Private sleepingBerthFieldSpecified As Boolean
    
    Private sunroofField As Boolean
    
    Private sunroofFieldSpecified As Boolean
    
    Private tvField As Boolean
    
    Private tvFieldSpecified As Boolean
    
    Private importedVehicleField As Boolean
    
    Private importedVehicleFieldSpecified As Boolean
    
    Private v5RegistrationDocumentField As Boolean
    
    Private v5RegistrationDocumentFieldSpecified As Boolean
    
    Private independentVehicleField As Boolean
    
    Private independentVehicleFieldSpecified As Boolean
    
    ''' <summary>
    ''' To report that a truck has this feature, set beaverTail = True and beaverTailSpecified =
    ''' True. Setting the value alone leaves the element out.
    ''' </summary>
    Public Property beaverTail() As Boolean
        Get
            Return Me.beaverTailField
        End Get
        Set
            Me.beaverTailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, False here means the input did not mention the feature, which is distinct from
    ''' an explicit false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property beaverTailSpecified() As Boolean
        Get
            Return Me.beaverTailFieldSpecified
        End Get
        Set
            Me.beaverTailFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same paired pattern: the value says whether the truck has cranes, and cranesSpecified says
    ''' whether that answer is written at all.
    ''' </summary>
    Public Property cranes() As Boolean
        Get
            Return Me.cranesField
        End Get
        Set
            Me.cranesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cranesSpecified() As Boolean
        Get
            Return Me.cranesFieldSpecified
        End Get
        Set
            Me.cranesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by crewCabSpecified.
    ''' </summary>
    Public Property crewCab() As Boolean
        Get
            Return Me.crewCabField
        End Get
        Set
            Me.crewCabField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property crewCabSpecified() As Boolean
        Get
            Return Me.crewCabFieldSpecified
        End Get
        Set
            Me.crewCabFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' sleepingArea and sleepingBerth are separate elements with separate flags, and setting one
    ''' does not affect the other.
    ''' </summary>
    Public Property sleepingArea() As Boolean
        Get
            Return Me.sleepingAreaField
        End Get
        Set
            Me.sleepingAreaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sleepingAreaSpecified() As Boolean
        Get
            Return Me.sleepingAreaFieldSpecified
        End Get
        Set
            Me.sleepingAreaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by tailLiftSpecified.
    ''' </summary>
    Public Property tailLift() As Boolean
        Get
            Return Me.tailLiftField
        End Get
        Set
            Me.tailLiftField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tailLiftSpecified() As Boolean
        Get
            Return Me.tailLiftFieldSpecified
        End Get
        Set
            Me.tailLiftFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by winchSpecified.
    ''' </summary>
    Public Property winch() As Boolean
        Get
            Return Me.winchField
        End Get
        Set
            Me.winchField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property winchSpecified() As Boolean
        Get
            Return Me.winchFieldSpecified
        End Get
        Set
            Me.winchFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by fourWheelDriveSpecified.
    ''' </summary>
    Public Property fourWheelDrive() As Boolean
        Get
            Return Me.fourWheelDriveField
        End Get
        Set
            Me.fourWheelDriveField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fourWheelDriveSpecified() As Boolean
        Get
            Return Me.fourWheelDriveFieldSpecified
        End Get
        Set
            Me.fourWheelDriveFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is taken directly from the property name, so it is written as "abs" in
    ''' lower case; renaming the property changes the element name.
    ''' </summary>
    Public Property abs() As Boolean
        Get
            Return Me.absField
        End Get
        Set
            Me.absField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property absSpecified() As Boolean
        Get
            Return Me.absFieldSpecified
        End Get
        Set
            Me.absFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by alarmSpecified.
    ''' </summary>
    Public Property alarm() As Boolean
        Get
            Return Me.alarmField
        End Get
        Set
            Me.alarmField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alarmSpecified() As Boolean
        Get
            Return Me.alarmFieldSpecified
        End Get
        Set
            Me.alarmFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by discBrakesSpecified.
    ''' </summary>
    Public Property discBrakes() As Boolean
        Get
            Return Me.discBrakesField
        End Get
        Set
            Me.discBrakesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property discBrakesSpecified() As Boolean
        Get
            Return Me.discBrakesFieldSpecified
        End Get
        Set
            Me.discBrakesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each airbag position (driver, passenger, side) is its own element with its own flag.
    ''' </summary>
    Public Property airbagDriver() As Boolean
        Get
            Return Me.airbagDriverField
        End Get
        Set
            Me.airbagDriverField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagDriverSpecified() As Boolean
        Get
            Return Me.airbagDriverFieldSpecified
        End Get
        Set
            Me.airbagDriverFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is "esp", matching the property name exactly.
    ''' </summary>
    Public Property esp() As Boolean
        Get
            Return Me.espField
        End Get
        Set
            Me.espField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property espSpecified() As Boolean
        Get
            Return Me.espFieldSpecified
        End Get
        Set
            Me.espFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by immobilizerSpecified.
    ''' </summary>
    Public Property immobilizer() As Boolean
        Get
            Return Me.immobilizerField
        End Get
        Set
            Me.immobilizerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property immobilizerSpecified() As Boolean
        Get
            Return Me.immobilizerFieldSpecified
        End Get
        Set
            Me.immobilizerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by airbagPassengerSpecified.
    ''' </summary>
    Public Property airbagPassenger() As Boolean
        Get
            Return Me.airbagPassengerField
        End Get
        Set
            Me.airbagPassengerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagPassengerSpecified() As Boolean
        Get
            Return Me.airbagPassengerFieldSpecified
        End Get
        Set
            Me.airbagPassengerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by airbagSideSpecified.
    ''' </summary>
    Public Property airbagSide() As Boolean
        Get
            Return Me.airbagSideField
        End Get
        Set
            Me.airbagSideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagSideSpecified() As Boolean
        Get
            Return Me.airbagSideFieldSpecified
        End Get
        Set
            Me.airbagSideFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by xenonHeadlightsSpecified.
    ''' </summary>
    Public Property xenonHeadlights() As Boolean
        Get
            Return Me.xenonHeadlightsField
        End Get
        Set
            Me.xenonHeadlightsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property xenonHeadlightsSpecified() As Boolean
        Get
            Return Me.xenonHeadlightsFieldSpecified
        End Get
        Set
            Me.xenonHeadlightsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The audio entries (radio, cassette, CD, CD changer, MP3, premium sound) are independent
    ''' flags, so no relationship among them is enforced.
    ''' </summary>
    Public Property radio() As Boolean
        Get
            Return Me.radioField
        End Get
        Set
            Me.radioField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property radioSpecified() As Boolean
        Get
            Return Me.radioFieldSpecified
        End Get
        Set
            Me.radioFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by cassettePlayerSpecified.
    ''' </summary>
    Public Property cassettePlayer() As Boolean
        Get
            Return Me.cassettePlayerField
        End Get
        Set
            Me.cassettePlayerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cassettePlayerSpecified() As Boolean
        Get
            Return Me.cassettePlayerFieldSpecified
        End Get
        Set
            Me.cassettePlayerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by cdMultichangerSpecified, independently of cdPlayer.
    ''' </summary>
    Public Property cdMultichanger() As Boolean
        Get
            Return Me.cdMultichangerField
        End Get
        Set
            Me.cdMultichangerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cdMultichangerSpecified() As Boolean
        Get
            Return Me.cdMultichangerFieldSpecified
        End Get
        Set
            Me.cdMultichangerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by cdPlayerSpecified.
    ''' </summary>
    Public Property cdPlayer() As Boolean
        Get
            Return Me.cdPlayerField
        End Get
        Set
            Me.cdPlayerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cdPlayerSpecified() As Boolean
        Get
            Return Me.cdPlayerFieldSpecified
        End Get
        Set
            Me.cdPlayerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by mp3PlayerSpecified.
    ''' </summary>
    Public Property mp3Player() As Boolean
        Get
            Return Me.mp3PlayerField
        End Get
        Set
            Me.mp3PlayerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property mp3PlayerSpecified() As Boolean
        Get
            Return Me.mp3PlayerFieldSpecified
        End Get
        Set
            Me.mp3PlayerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by navigationSystemSpecified.
    ''' </summary>
    Public Property navigationSystem() As Boolean
        Get
            Return Me.navigationSystemField
        End Get
        Set
            Me.navigationSystemField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property navigationSystemSpecified() As Boolean
        Get
            Return Me.navigationSystemFieldSpecified
        End Get
        Set
            Me.navigationSystemFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by premiumSoundSpecified.
    ''' </summary>
    Public Property premiumSound() As Boolean
        Get
            Return Me.premiumSoundField
        End Get
        Set
            Me.premiumSoundField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property premiumSoundSpecified() As Boolean
        Get
            Return Me.premiumSoundFieldSpecified
        End Get
        Set
            Me.premiumSoundFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' airConditioning and climateControl are separate elements, and the class does not derive one
    ''' from the other.
    ''' </summary>
    Public Property airConditioning() As Boolean
        Get
            Return Me.airConditioningField
        End Get
        Set
            Me.airConditioningField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airConditioningSpecified() As Boolean
        Get
            Return Me.airConditioningFieldSpecified
        End Get
        Set
            Me.airConditioningFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by auxiliaryHeatingSpecified.
    ''' </summary>
    Public Property auxiliaryHeating() As Boolean
        Get
            Return Me.auxiliaryHeatingField
        End Get
        Set
            Me.auxiliaryHeatingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property auxiliaryHeatingSpecified() As Boolean
        Get
            Return Me.auxiliaryHeatingFieldSpecified
        End Get
        Set
            Me.auxiliaryHeatingFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by climateControlSpecified.
    ''' </summary>
    Public Property climateControl() As Boolean
        Get
            Return Me.climateControlField
        End Get
        Set
            Me.climateControlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property climateControlSpecified() As Boolean
        Get
            Return Me.climateControlFieldSpecified
        End Get
        Set
            Me.climateControlFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by cruiseControlSpecified.
    ''' </summary>
    Public Property cruiseControl() As Boolean
        Get
            Return Me.cruiseControlField
        End Get
        Set
            Me.cruiseControlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cruiseControlSpecified() As Boolean
        Get
            Return Me.cruiseControlFieldSpecified
        End Get
        Set
            Me.cruiseControlFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by kitchenetteSpecified.
    ''' </summary>
    Public Property kitchenette() As Boolean
        Get
            Return Me.kitchenetteField
        End Get
        Set
            Me.kitchenetteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kitchenetteSpecified() As Boolean
        Get
            Return Me.kitchenetteFieldSpecified
        End Get
        Set
            Me.kitchenetteFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by parkingSensorsSpecified.
    ''' </summary>
    Public Property parkingSensors() As Boolean
        Get
            Return Me.parkingSensorsField
        End Get
        Set
            Me.parkingSensorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property parkingSensorsSpecified() As Boolean
        Get
            Return Me.parkingSensorsFieldSpecified
        End Get
        Set
            Me.parkingSensorsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by powerAssistedSteeringSpecified.
    ''' </summary>
    Public Property powerAssistedSteering() As Boolean
        Get
            Return Me.powerAssistedSteeringField
        End Get
        Set
            Me.powerAssistedSteeringField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerAssistedSteeringSpecified() As Boolean
        Get
            Return Me.powerAssistedSteeringFieldSpecified
        End Get
        Set
            Me.powerAssistedSteeringFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by powerSeatsSpecified.
    ''' </summary>
    Public Property powerSeats() As Boolean
        Get
            Return Me.powerSeatsField
        End Get
        Set
            Me.powerSeatsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerSeatsSpecified() As Boolean
        Get
            Return Me.powerSeatsFieldSpecified
        End Get
        Set
            Me.powerSeatsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by powerWindowsSpecified.
    ''' </summary>
    Public Property powerWindows() As Boolean
        Get
            Return Me.powerWindowsField
        End Get
        Set
            Me.powerWindowsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerWindowsSpecified() As Boolean
        Get
            Return Me.powerWindowsFieldSpecified
        End Get
        Set
            Me.powerWindowsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by sleepingBerthSpecified, independently of sleepingArea.
    ''' </summary>
    Public Property sleepingBerth() As Boolean
        Get
            Return Me.sleepingBerthField
        End Get
        Set
            Me.sleepingBerthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sleepingBerthSpecified() As Boolean
        Get
            Return Me.sleepingBerthFieldSpecified
        End Get
        Set
            Me.sleepingBerthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by sunroofSpecified.
    ''' </summary>
    Public Property sunroof() As Boolean
        Get
            Return Me.sunroofField
        End Get
        Set
            Me.sunroofField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sunroofSpecified() As Boolean
        Get
            Return Me.sunroofFieldSpecified
        End Get
        Set
            Me.sunroofFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named "tv", exactly as the property is spelled.
    ''' </summary>
    Public Property tv() As Boolean
        Get
            Return Me.tvField
        End Get
        Set
            Me.tvField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tvSpecified() As Boolean
        Get
            Return Me.tvFieldSpecified
        End Get
        Set
            Me.tvFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag lives in the features block, while previouslyRegisteredOverseas lives on
    ''' commercialTruck, and nothing here keeps the two consistent.
    ''' </summary>
    Public Property importedVehicle() As Boolean
        Get
            Return Me.importedVehicleField
        End Get
        Set
            Me.importedVehicleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property importedVehicleSpecified() As Boolean
        Get
            Return Me.importedVehicleFieldSpecified
        End Get
        Set
            Me.importedVehicleFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated by v5RegistrationDocumentSpecified; the leading digit is part of the element name as
    ''' written.
    ''' </summary>
    Public Property v5RegistrationDocument() As Boolean
        Get
            Return Me.v5RegistrationDocumentField
        End Get
        Set
            Me.v5RegistrationDocumentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property v5RegistrationDocumentSpecified() As Boolean
        Get
            Return Me.v5RegistrationDocumentFieldSpecified
        End Get
        Set
            Me.v5RegistrationDocumentFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last feature, and the last element written inside features when it is specified.
    ''' </summary>
    Public Property independentVehicle() As Boolean
        Get
            Return Me.independentVehicleField
        End Get
        Set
            Me.independentVehicleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with every companion here, leaving this False omits independentVehicle from the output
    ''' whatever its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property independentVehicleSpecified() As Boolean
        Get
            Return Me.independentVehicleFieldSpecified
        End Get
        Set
            Me.independentVehicleFieldSpecified = value
        End Set
    End Property
End Class
