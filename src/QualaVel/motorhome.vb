' Maps one motorhome listing to and from XML with XmlSerializer: every public property except the
' Specified flags becomes a child element of the motorhome root, and each private field backs
' exactly one property with a plain get and set. Optional values are paired with a Boolean named
' after them plus Specified; the serializer writes the element only while that flag is True and
' sets the flag to True when it reads the element. The flags carry XmlIgnore, so they never appear
' in the XML themselves. Unflagged strings and objects are left out while Nothing, and unflagged
' value types are always written.
Imports System.Xml.Serialization

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, _
                 [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=False)> _
Public Class motorhome
    Inherits Object

    ''' <summary>
    ''' Backing store for make; while it is Nothing the make element is omitted on write, and
    ''' reading XML without that element leaves it Nothing.
    ''' </summary>
    Private makeField As String

    Private modelNameField As String

    Private customMakeNameField As String

    Private typeField As String

    ''' <summary>
    ''' Starts False, so assigning type without also setting typeSpecified to True leaves type out
    ''' of the output even though the field holds text.
    ''' </summary>
    Private typeFieldSpecified As Boolean

    Private subtypeField As String

    Private colorField As String

    ''' <summary>
    ''' As a field it is still part of the runtime serialization enabled by the Serializable
    ''' attribute, even though XmlIgnore keeps its property out of the XML.
    ''' </summary>
    Private colorFieldSpecified As Boolean

    Private modelYearField As String

    Private firstRegistrationDateField As String

    Private firstRegistrationDateFieldSpecified As Boolean

    ''' <summary>
    ''' Zero is an ordinary value here: whether mileage is written depends only on
    ''' mileageFieldSpecified, never on the number itself.
    ''' </summary>
    Private mileageField As Integer

    Private mileageFieldSpecified As Boolean

    Private engineSizeField As Integer

    Private engineSizeFieldSpecified As Boolean

    Private powerField As Integer

    Private powerFieldSpecified As Boolean

    Private transmissionField As String

    Private transmissionFieldSpecified As Boolean

    Private fuelField As String

    Private fuelFieldSpecified As Boolean

    Private conditionField As String

    Private conditionFieldSpecified As Boolean

    ''' <summary>
    ''' Count kept as text, so nothing parses or range-checks it; any string assigned is written
    ''' verbatim once its flag is True.
    ''' </summary>
    Private numPreviousOwnersField As String

    Private numPreviousOwnersFieldSpecified As Boolean

    Private roadTaxDateField As String

    Private wheelField As String

    Private wheelFieldSpecified As Boolean

    ''' <summary>
    ''' Has no companion flag, so this Decimal is always written, as 0 when never assigned, and a
    ''' reader cannot tell an unset price from a price of zero.
    ''' </summary>
    Private consumerPriceField As Decimal

    Private vatInformationField As String

    Private vatInformationFieldSpecified As Boolean

    ''' <summary>
    ''' Unlike consumerPriceField this Decimal has a flag, so 0 with the flag set and an absent
    ''' value stay distinguishable.
    ''' </summary>
    Private vatPercentField As Decimal

    Private vatPercentFieldSpecified As Boolean

    ''' <summary>
    ''' Object reference with no flag: when Nothing no bestOffer element is written, otherwise the
    ''' object's own public members are serialized nested inside that element.
    ''' </summary>
    Private bestOfferField As bestOffer

    ''' <summary>
    ''' Follows the same rule as bestOfferField; a missing features element on read leaves this
    ''' Nothing, so callers must check before dereferencing.
    ''' </summary>
    Private featuresField As motorhomeFeatures

    Private fridgeFreezerField As String

    Private fridgeFreezerFieldSpecified As Boolean

    Private grossVehicleWeightField As Integer

    Private grossVehicleWeightFieldSpecified As Boolean

    Private manufacturerWarrantyField As String

    Private manufacturerWarrantyFieldSpecified As Boolean

    Private motDateField As String

    Private motCertificateField As String

    Private motCertificateFieldSpecified As Boolean

    Private numberOfAxlesField As String

    Private numberOfAxlesFieldSpecified As Boolean

    Private numberOfBedroomsField As String

    Private numberOfBedroomsFieldSpecified As Boolean

    Private numberOfSlideOutsField As String

    Private numberOfSlideOutsFieldSpecified As Boolean

    ''' <summary>
    ''' A Boolean alone cannot mean unknown; together with its flag it has three outcomes: no
    ''' element, a written false, or a written true.
    ''' </summary>
    Private previouslyRegisteredOverseasField As Boolean

    Private previouslyRegisteredOverseasFieldSpecified As Boolean

    Private sellersWarrantyField As String

    Private sellersWarrantyFieldSpecified As Boolean

    Private sleepingCapacityField As String

    Private sleepingCapacityFieldSpecified As Boolean

    ''' <summary>
    ''' Decimals are written through the serializer's culture-independent number format, so 7.25
    ''' stays 7.25 in the XML even where the current culture uses a comma.
    ''' </summary>
    Private totalLengthField As Decimal

    Private totalLengthFieldSpecified As Boolean

    Private waterCapacityField As Integer

    Private waterCapacityFieldSpecified As Boolean

    Private waterTemperatureField As String

    Private waterTemperatureFieldSpecified As Boolean

    Private widthField As String

    Private widthFieldSpecified As Boolean

    ''' <summary>
    ''' Without a flag only Nothing suppresses the element; an empty string is still written, as an
    ''' empty vrm element.
    ''' </summary>
    Private vrmField As String

    ''' <summary>
    ''' On read, element text that is not a valid Int32 makes Deserialize fail with an
    ''' InvalidOperationException rather than leave this at 0.
    ''' </summary>
    Private emissionsCO2Field As Integer

    Private emissionsCO2FieldSpecified As Boolean

    Private emissionClassField As String

    Private emissionClassFieldSpecified As Boolean

    ''' <summary>
    ''' Each of the three consumption values has its own flag, so any subset can be written; setting
    ''' one flag leaves the others unchanged.
    ''' </summary>
    Private consumptionMpgCombinedField As Decimal

    Private consumptionMpgCombinedFieldSpecified As Boolean

    Private consumptionMpgUrbanField As Decimal

    Private consumptionMpgUrbanFieldSpecified As Boolean

    Private consumptionMpgExtraUrbanField As Decimal

    Private consumptionMpgExtraUrbanFieldSpecified As Boolean

    ''' <summary>
    ''' Plain pass-through with no validation or trimming; whatever is assigned is what gets
    ''' serialized, and DebuggerStepThrough on the class makes stepping skip over accessors like
    ''' this one.
    ''' </summary>
    Public Property make() As string
        Get
            Return Me.makeField
        End Get
        Set(value As string)
            Me.makeField = value
        End Set
    End Property

    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set(value As String)
            Me.modelNameField = value
        End Set
    End Property

    ''' <summary>
    ''' None of make, modelName and customMakeName is checked against the others; any combination,
    ''' including all Nothing, is serialized as it stands.
    ''' </summary>
    Public Property customMakeName() As String
        Get
            Return Me.customMakeNameField
        End Get
        Set(value As String)
            Me.customMakeNameField = value
        End Set
    End Property

    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set(value As String)
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer links this flag to type purely by the name pattern member name plus Specified,
    ''' so renaming either side breaks the link and changes what is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.typeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Has no flag, unlike type, so subtype is written whenever it is not Nothing, regardless of
    ''' typeSpecified.
    ''' </summary>
    Public Property subtype() As String
        Get
            Return Me.subtypeField
        End Get
        Set(value As String)
            Me.subtypeField = value
        End Set
    End Property

    Public Property color() As String
        Get
            Return Me.colorField
        End Get
        Set(value As String)
            Me.colorField = value
        End Set
    End Property

    ''' <summary>
    ''' After reading, True only if a color element was present; check it before relying on color,
    ''' which otherwise stays Nothing on a freshly deserialized object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property colorSpecified() As Boolean
        Get
            Return Me.colorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.colorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType gYear labels the element as an XSD year, but the property stays a String and is not
    ''' converted; assign text in year form, e.g. "2014".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")> _
    Public Property modelYear() As String
        Get
            Return Me.modelYearField
        End Get
        Set(value As String)
            Me.modelYearField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain String with no DataType and no format; whatever date text is assigned is written
    ''' unchanged once firstRegistrationDateSpecified is True.
    ''' </summary>
    Public Property firstRegistrationDate() As String
        Get
            Return Me.firstRegistrationDateField
        End Get
        Set(value As String)
            Me.firstRegistrationDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property firstRegistrationDateSpecified() As Boolean
        Get
            Return Me.firstRegistrationDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.firstRegistrationDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Int32 holds at most 2,147,483,647; an XML value beyond that fails to deserialize.
    ''' </summary>
    Public Property mileage() As Integer
        Get
            Return Me.mileageField
        End Get
        Set(value As Integer)
            ' Storing a value here does not touch mileageFieldSpecified; no setter in this class
            ' updates its flag, so callers set both.
            Me.mileageField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: mileage = 45000 with this False yields no mileage element; deserializing
    ''' &lt;mileage&gt;45000&lt;/mileage&gt; gives mileage 45000 and this True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property mileageSpecified() As Boolean
        Get
            Return Me.mileageFieldSpecified
        End Get
        Set(value As Boolean)
            Me.mileageFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Read back as 0 with engineSizeSpecified False when the element is absent, so test the flag,
    ''' not the number.
    ''' </summary>
    Public Property engineSize() As Integer
        Get
            Return Me.engineSizeField
        End Get
        Set(value As Integer)
            Me.engineSizeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property engineSizeSpecified() As Boolean
        Get
            Return Me.engineSizeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.engineSizeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer with no unit or range check; negative values are written as given when
    ''' powerSpecified is True.
    ''' </summary>
    Public Property power() As Integer
        Get
            Return Me.powerField
        End Get
        Set(value As Integer)
            Me.powerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property powerSpecified() As Boolean
        Get
            Return Me.powerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerFieldSpecified = value
        End Set
    End Property

    Public Property transmission() As String
        Get
            Return Me.transmissionField
        End Get
        Set(value As String)
            Me.transmissionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property transmissionSpecified() As Boolean
        Get
            Return Me.transmissionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.transmissionFieldSpecified = value
        End Set
    End Property

    Public Property fuel() As String
        Get
            Return Me.fuelField
        End Get
        Set(value As String)
            Me.fuelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fuelSpecified() As Boolean
        Get
            Return Me.fuelFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fuelFieldSpecified = value
        End Set
    End Property

    Public Property condition() As String
        Get
            Return Me.conditionField
        End Get
        Set(value As String)
            Me.conditionField = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag is how a caller removes condition from the output without touching the
    ''' stored text.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property conditionSpecified() As Boolean
        Get
            Return Me.conditionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.conditionFieldSpecified = value
        End Set
    End Property

    Public Property numPreviousOwners() As String
        Get
            Return Me.numPreviousOwnersField
        End Get
        Set(value As String)
            Me.numPreviousOwnersField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property numPreviousOwnersSpecified() As Boolean
        Get
            Return Me.numPreviousOwnersFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numPreviousOwnersFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' gYearMonth marks year and month only, as in "2016-03"; the String is written unconverted
    ''' and, having no flag, is omitted only while Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")> _
    Public Property roadTaxDate() As String
        Get
            Return Me.roadTaxDateField
        End Get
        Set(value As String)
            Me.roadTaxDateField = value
        End Set
    End Property

    Public Property wheel() As String
        Get
            Return Me.wheelField
        End Get
        Set(value As String)
            Me.wheelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property wheelSpecified() As Boolean
        Get
            Return Me.wheelFieldSpecified
        End Get
        Set(value As Boolean)
            Me.wheelFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setter accepts any Decimal, including negative values, and the getter returns it unchanged.
    ''' </summary>
    Public Property consumerPrice() As Decimal
        Get
            Return Me.consumerPriceField
        End Get
        Set(value As Decimal)
            Me.consumerPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' Free text held apart from vatPercent; the two are never reconciled here.
    ''' </summary>
    Public Property vatInformation() As String
        Get
            Return Me.vatInformationField
        End Get
        Set(value As String)
            Me.vatInformationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vatInformationSpecified() As Boolean
        Get
            Return Me.vatInformationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.vatInformationFieldSpecified = value
        End Set
    End Property

    Public Property vatPercent() As Decimal
        Get
            Return Me.vatPercentField
        End Get
        Set(value As Decimal)
            Me.vatPercentField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of vatInformationSpecified; either VAT element can be written without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vatPercentSpecified() As Boolean
        Get
            Return Me.vatPercentFieldSpecified
        End Get
        Set(value As Boolean)
            Me.vatPercentFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element name comes from the property name, which here matches its type name; renaming the
    ''' property renames the XML element.
    ''' </summary>
    Public Property bestOffer() As bestOffer
        Get
            Return Me.bestOfferField
        End Get
        Set(value As bestOffer)
            Me.bestOfferField = value
        End Set
    End Property

    Public Property features() As motorhomeFeatures
        Get
            Return Me.featuresField
        End Get
        Set(value As motorhomeFeatures)
            Me.featuresField = value
        End Set
    End Property

    Public Property fridgeFreezer() As String
        Get
            Return Me.fridgeFreezerField
        End Get
        Set(value As String)
            Me.fridgeFreezerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fridgeFreezerSpecified() As Boolean
        Get
            Return Me.fridgeFreezerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fridgeFreezerFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer, so fractional weights cannot be stored; XML text with a decimal point fails to
    ''' read.
    ''' </summary>
    Public Property grossVehicleWeight() As Integer
        Get
            Return Me.grossVehicleWeightField
        End Get
        Set(value As Integer)
            Me.grossVehicleWeightField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property grossVehicleWeightSpecified() As Boolean
        Get
            Return Me.grossVehicleWeightFieldSpecified
        End Get
        Set(value As Boolean)
            Me.grossVehicleWeightFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored separately from sellersWarranty; either, both or neither may be written, each by its
    ''' own flag.
    ''' </summary>
    Public Property manufacturerWarranty() As String
        Get
            Return Me.manufacturerWarrantyField
        End Get
        Set(value As String)
            Me.manufacturerWarrantyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property manufacturerWarrantySpecified() As Boolean
        Get
            Return Me.manufacturerWarrantyFieldSpecified
        End Get
        Set(value As Boolean)
            Me.manufacturerWarrantyFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Has no flag, so it is written even when motCertificateSpecified is False; the two MOT
    ''' members are not kept consistent here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")> _
    Public Property motDate() As String
        Get
            Return Me.motDateField
        End Get
        Set(value As String)
            Me.motDateField = value
        End Set
    End Property

    ''' <summary>
    ''' String with a flag, so clearing motCertificateSpecified hides it from the XML while the text
    ''' remains available to code.
    ''' </summary>
    Public Property motCertificate() As String
        Get
            Return Me.motCertificateField
        End Get
        Set(value As String)
            Me.motCertificateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property motCertificateSpecified() As Boolean
        Get
            Return Me.motCertificateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.motCertificateFieldSpecified = value
        End Set
    End Property

    Public Property numberOfAxles() As String
        Get
            Return Me.numberOfAxlesField
        End Get
        Set(value As String)
            Me.numberOfAxlesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property numberOfAxlesSpecified() As Boolean
        Get
            Return Me.numberOfAxlesFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numberOfAxlesFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because counts here are strings, "2" and "02" are both kept and written as different text.
    ''' </summary>
    Public Property numberOfBedrooms() As String
        Get
            Return Me.numberOfBedroomsField
        End Get
        Set(value As String)
            Me.numberOfBedroomsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property numberOfBedroomsSpecified() As Boolean
        Get
            Return Me.numberOfBedroomsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numberOfBedroomsFieldSpecified = value
        End Set
    End Property

    Public Property numberOfSlideOuts() As String
        Get
            Return Me.numberOfSlideOutsField
        End Get
        Set(value As String)
            Me.numberOfSlideOutsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property numberOfSlideOutsSpecified() As Boolean
        Get
            Return Me.numberOfSlideOutsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numberOfSlideOutsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Getter returns False both for an explicit false and for an absent element; only
    ''' previouslyRegisteredOverseasSpecified separates the two.
    ''' </summary>
    Public Property previouslyRegisteredOverseas() As Boolean
        Get
            Return Me.previouslyRegisteredOverseasField
        End Get
        Set(value As Boolean)
            Me.previouslyRegisteredOverseasField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property previouslyRegisteredOverseasSpecified() As Boolean
        Get
            Return Me.previouslyRegisteredOverseasFieldSpecified
        End Get
        Set(value As Boolean)
            Me.previouslyRegisteredOverseasFieldSpecified = value
        End Set
    End Property

    Public Property sellersWarranty() As String
        Get
            Return Me.sellersWarrantyField
        End Get
        Set(value As String)
            Me.sellersWarrantyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property sellersWarrantySpecified() As Boolean
        Get
            Return Me.sellersWarrantyFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sellersWarrantyFieldSpecified = value
        End Set
    End Property

    Public Property sleepingCapacity() As String
        Get
            Return Me.sleepingCapacityField
        End Get
        Set(value As String)
            Me.sleepingCapacityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property sleepingCapacitySpecified() As Boolean
        Get
            Return Me.sleepingCapacityFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sleepingCapacityFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the assigned scale, so 7.40 is written with its trailing zero.
    ''' </summary>
    Public Property totalLength() As Decimal
        Get
            Return Me.totalLengthField
        End Get
        Set(value As Decimal)
            Me.totalLengthField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property totalLengthSpecified() As Boolean
        Get
            Return Me.totalLengthFieldSpecified
        End Get
        Set(value As Boolean)
            Me.totalLengthFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer with no unit attached; the number is written as is when waterCapacitySpecified is
    ''' True.
    ''' </summary>
    Public Property waterCapacity() As Integer
        Get
            Return Me.waterCapacityField
        End Get
        Set(value As Integer)
            Me.waterCapacityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property waterCapacitySpecified() As Boolean
        Get
            Return Me.waterCapacityFieldSpecified
        End Get
        Set(value As Boolean)
            Me.waterCapacityFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Despite the shared water prefix it has no link in code to waterCapacity; each has its own
    ''' flag.
    ''' </summary>
    Public Property waterTemperature() As String
        Get
            Return Me.waterTemperatureField
        End Get
        Set(value As String)
            Me.waterTemperatureField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property waterTemperatureSpecified() As Boolean
        Get
            Return Me.waterTemperatureFieldSpecified
        End Get
        Set(value As Boolean)
            Me.waterTemperatureFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Width is text rather than a number, unlike totalLength, so no numeric format is applied to
    ''' it.
    ''' </summary>
    Public Property width() As String
        Get
            Return Me.widthField
        End Get
        Set(value As String)
            Me.widthField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property widthSpecified() As Boolean
        Get
            Return Me.widthFieldSpecified
        End Get
        Set(value As Boolean)
            Me.widthFieldSpecified = value
        End Set
    End Property

    Public Property vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set(value As String)
            Me.vrmField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of emissionClass; setting one flag never sets the other, so each emission
    ''' element appears on its own.
    ''' </summary>
    Public Property emissionsCO2() As Integer
        Get
            Return Me.emissionsCO2Field
        End Get
        Set(value As Integer)
            Me.emissionsCO2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property emissionsCO2Specified() As Boolean
        Get
            Return Me.emissionsCO2FieldSpecified
        End Get
        Set(value As Boolean)
            Me.emissionsCO2FieldSpecified = value
        End Set
    End Property

    Public Property emissionClass() As String
        Get
            Return Me.emissionClassField
        End Get
        Set(value As String)
            Me.emissionClassField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property emissionClassSpecified() As Boolean
        Get
            Return Me.emissionClassFieldSpecified
        End Get
        Set(value As Boolean)
            Me.emissionClassFieldSpecified = value
        End Set
    End Property

    Public Property consumptionMpgCombined() As Decimal
        Get
            Return Me.consumptionMpgCombinedField
        End Get
        Set(value As Decimal)
            Me.consumptionMpgCombinedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property consumptionMpgCombinedSpecified() As Boolean
        Get
            Return Me.consumptionMpgCombinedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.consumptionMpgCombinedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal, so a value such as 28.5 keeps its fraction; assignment alone does not make it
    ''' appear.
    ''' </summary>
    Public Property consumptionMpgUrban() As Decimal
        Get
            Return Me.consumptionMpgUrbanField
        End Get
        Set(value As Decimal)
            Me.consumptionMpgUrbanField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property consumptionMpgUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgUrbanFieldSpecified
        End Get
        Set(value As Boolean)
            Me.consumptionMpgUrbanFieldSpecified = value
        End Set
    End Property

    Public Property consumptionMpgExtraUrban() As Decimal
        Get
            Return Me.consumptionMpgExtraUrbanField
        End Get
        Set(value As Decimal)
            Me.consumptionMpgExtraUrbanField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True while consumptionMpgExtraUrban is still 0 writes a value of 0, not an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property consumptionMpgExtraUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgExtraUrbanFieldSpecified
        End Get
        Set(value As Boolean)
            Me.consumptionMpgExtraUrbanFieldSpecified = value
        End Set
    End Property
End Class
