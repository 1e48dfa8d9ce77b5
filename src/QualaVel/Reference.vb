' Holds a motorcycle listing and its feature checklist as plain data classes that XmlSerializer
' converts to and from XML elements in the namespace named in the class attributes. The motorcycle
' class can be a document root, and its features property carries a motorcycleFeatures object
' nested inside it. Most optional members come in pairs: a value property, plus a Boolean property
' with the same name and a Specified suffix. The serializer reads that flag to decide whether the
' element is written, and it sets the flag when the element is read. Callers therefore set the
' value and its flag together, and check the flag before trusting a value read back.
Option Strict Off
Option Explicit On


''' <summary>
''' XmlRoot makes this class usable as the top element of a document, and AnonymousType means the
''' schema declares the type inline, so there is no separate named type. Serializable also lets the
''' runtime formatters copy every private field, including the Specified flags. DebuggerStepThrough
''' makes the debugger step over these trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class motorcycle
    
    ''' <summary>
    ''' Reference-typed fields without a Specified companion, such as this one, are left out of the
    ''' XML when they hold Nothing and come back as Nothing when the element is missing.
    ''' </summary>
    Private makeField As String
    
    Private modelField As String
    
    Private customMakeNameField As String
    
    Private customModelNameField As String
    
    Private typeField As String
    
    Private colorField As String
    
    ''' <summary>
    ''' The companion flag for color. While it is False, color is not written even if it holds text.
    ''' After a read, it is True only if a color element was present.
    ''' </summary>
    Private colorFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean defaults to False, so without metallicPaintFieldSpecified an absent element could
    ''' not be told apart from an explicit False.
    ''' </summary>
    Private metallicPaintField As Boolean
    
    Private metallicPaintFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a string, not a date, because the element carries only a year; see the modelYear
    ''' property.
    ''' </summary>
    Private modelYearField As String
    
    Private firstRegistrationDateField As String
    
    Private firstRegistrationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This value-typed field has no Specified flag, so it is always written. A listing that never
    ''' sets it is sent as 0, and a missing element also reads back as 0.
    ''' </summary>
    Private mileageField As Integer
    
    Private engineSizeField As Integer
    
    Private engineSizeFieldSpecified As Boolean
    
    Private powerField As Integer
    
    Private powerFieldSpecified As Boolean
    
    Private conditionField As String
    
    Private conditionFieldSpecified As Boolean
    
    Private numPreviousOwnersField As String
    
    Private numPreviousOwnersFieldSpecified As Boolean
    
    Private roadTaxDateField As String
    
    Private motDateField As String
    
    Private motExpirationField As String
    
    Private motExpirationFieldSpecified As Boolean
    
    Private remainingMonthsOfWarrantyField As Integer
    
    Private remainingMonthsOfWarrantyFieldSpecified As Boolean
    
    Private gearTypeField As String
    
    Private gearTypeFieldSpecified As Boolean
    
    Private driveTypeField As String
    
    Private driveTypeFieldSpecified As Boolean
    
    Private startTypeField As String
    
    Private startTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like mileage, this field is always emitted, and it defaults to 0 when unset or absent from
    ''' the input.
    ''' </summary>
    Private consumerPriceField As Decimal
    
    Private vatInformationField As String
    
    Private vatInformationFieldSpecified As Boolean
    
    Private vatPercentField As Decimal
    
    Private vatPercentFieldSpecified As Boolean
    
    ''' <summary>
    ''' An object reference, so the whole bestOffer element is omitted while this is Nothing.
    ''' </summary>
    Private bestOfferField As bestOffer
    
    ''' <summary>
    ''' Holds the nested feature flags. When this is Nothing, no features element is written, and a
    ''' document without one leaves it Nothing after a read.
    ''' </summary>
    Private featuresField As motorcycleFeatures
    
    Private previouslyRegisteredOverseasField As Boolean
    
    Private previouslyRegisteredOverseasFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no flag, so whether it appears depends only on whether it is Nothing.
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
    ''' Every property in both classes stores and returns its backing field unchanged, with no
    ''' validation. Range or format rules must be enforced by the code that fills the object or by
    ''' the schema.
    ''' </summary>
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
    
    ''' <summary>
    ''' customMakeName and customModelName sit beside make and model as separate elements. Nothing
    ''' here links them, so each one is written or left out independently.
    ''' </summary>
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
    ''' Although this is a string, it is paired with colorSpecified. Setting only this property
    ''' leaves the color out of the XML; colorSpecified must also be set to True.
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
    ''' XmlIgnore keeps the flag itself from becoming an element. XmlSerializer still finds it by
    ''' name, because the name is the member name plus Specified, and uses it to control output of
    ''' color.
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
    ''' Written as the XML Boolean text true or false, but only when metallicPaintSpecified is True.
    ''' </summary>
    Public Property metallicPaint() As Boolean
        Get
            Return Me.metallicPaintField
        End Get
        Set
            Me.metallicPaintField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property metallicPaintSpecified() As Boolean
        Get
            Return Me.metallicPaintFieldSpecified
        End Get
        Set
            Me.metallicPaintFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The gYear data type makes the serializer treat this string as an XML year value, so it is
    ''' expected in a form such as 2014 rather than a full date.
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
    ''' This string has no DataType, so the serializer passes its text through as is. Like color, it
    ''' needs its Specified flag set to appear.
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
    ''' On read, True means the input had a firstRegistrationDate element; False means the string
    ''' was never filled from the XML.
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
    ''' Always serialized. If an input lacks mileage, the property simply stays 0, with no flag to
    ''' show that it was missing.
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
    ''' Optional integer. To send a size of 600, set engineSize to 600 and engineSizeSpecified to
    ''' True; with the flag left False, nothing is written at all.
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
    ''' power follows the same pair rule as engineSize: after a read, a False powerSpecified means
    ''' the 0 here is a default, not data.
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
    ''' condition is a string that is still gated by conditionSpecified, so a non-empty value is
    ''' dropped from output unless the flag is set.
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
    ''' Held as a string, not an integer, so any text assigned here is written verbatim when
    ''' numPreviousOwnersSpecified is True.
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
    ''' gYearMonth means a year and a month with no day, for example 2015-03. This element has no
    ''' Specified flag, so it is omitted only when the string is Nothing.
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
    ''' motDate has the same year-month form and Nothing-only omission rule as roadTaxDate.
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
    ''' Unlike motDate, this has no DataType and is gated by motExpirationSpecified, so the two MOT
    ''' elements follow different presence rules.
    ''' </summary>
    Public Property motExpiration() As String
        Get
            Return Me.motExpirationField
        End Get
        Set
            Me.motExpirationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property motExpirationSpecified() As Boolean
        Get
            Return Me.motExpirationFieldSpecified
        End Get
        Set
            Me.motExpirationFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional count of months. When remainingMonthsOfWarrantySpecified is False, a 0 here does
    ''' not mean that no warranty is left; the value simply was not given.
    ''' </summary>
    Public Property remainingMonthsOfWarranty() As Integer
        Get
            Return Me.remainingMonthsOfWarrantyField
        End Get
        Set
            Me.remainingMonthsOfWarrantyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property remainingMonthsOfWarrantySpecified() As Boolean
        Get
            Return Me.remainingMonthsOfWarrantyFieldSpecified
        End Get
        Set
            Me.remainingMonthsOfWarrantyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' gearType, driveType and startType are all strings paired with flags. Each needs both halves
    ''' set before it is written.
    ''' </summary>
    Public Property gearType() As String
        Get
            Return Me.gearTypeField
        End Get
        Set
            Me.gearTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property gearTypeSpecified() As Boolean
        Get
            Return Me.gearTypeFieldSpecified
        End Get
        Set
            Me.gearTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' driveTypeSpecified must be True for driveType to be written; after a read, a False flag
    ''' means the string was not filled from the input.
    ''' </summary>
    Public Property driveType() As String
        Get
            Return Me.driveTypeField
        End Get
        Set
            Me.driveTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property driveTypeSpecified() As Boolean
        Get
            Return Me.driveTypeFieldSpecified
        End Get
        Set
            Me.driveTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' startType behaves like gearType: text without its flag is silently left out of the XML.
    ''' </summary>
    Public Property startType() As String
        Get
            Return Me.startTypeField
        End Get
        Set
            Me.startTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property startTypeSpecified() As Boolean
        Get
            Return Me.startTypeFieldSpecified
        End Get
        Set
            Me.startTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only Decimal here without a flag. The price is therefore always present in the output,
    ''' and an unset price goes out as 0.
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
    ''' vatInformation and vatPercent are independent pairs. Either can be written without the
    ''' other, since nothing here checks that they agree.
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
    ''' The serializer writes Decimal values with invariant formatting, using a dot as the
    ''' separator, whatever the current culture. The number is only written when vatPercentSpecified
    ''' is True.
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
    ''' The property shares its name with its type. This is legal in VB, and the element is named
    ''' after the property. A Nothing value omits the element.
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
    ''' The nested motorcycleFeatures object. Its own Specified flags decide which features appear
    ''' inside the features element.
    ''' </summary>
    Public Property features() As motorcycleFeatures
        Get
            Return Me.featuresField
        End Get
        Set
            Me.featuresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean with a flag, so a listing can state an explicit False, or leave the fact out
    ''' entirely by keeping previouslyRegisteredOverseasSpecified False.
    ''' </summary>
    Public Property previouslyRegisteredOverseas() As Boolean
        Get
            Return Me.previouslyRegisteredOverseasField
        End Get
        Set
            Me.previouslyRegisteredOverseasField = value
        End Set
    End Property
    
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
    ''' vrm has no flag, so whether it is written depends only on whether it is Nothing.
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
    ''' Optional integer. As with engineSize, 0 with a False emissionsCO2Specified means the value
    ''' was not supplied.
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
    ''' emissionClass is string text gated by emissionClassSpecified, following the same pair rule
    ''' as color.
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
    ''' The three consumption values are separate optional Decimals. A listing may send any subset,
    ''' and each is controlled only by its own Specified flag.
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
    ''' consumptionMpgUrban has no tie to consumptionMpgCombined; nothing here derives one from the
    ''' other.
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
    ''' The last optional Decimal in the class; it is written only when
    ''' consumptionMpgExtraUrbanSpecified is True.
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
    ''' When reading, this flag is the only way to tell a missing extra-urban figure from a stated
    ''' 0.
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
''' Has no XmlRoot, so it is meant to be serialized as the features child of motorcycle rather than
''' as a document on its own. It is also an anonymous schema type in the same namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>  _
Public Class motorcycleFeatures
    
    ''' <summary>
    ''' Every feature is a Boolean paired with a Specified flag. Three states are possible: absent,
    ''' explicitly false, or explicitly true.
    ''' </summary>
    Private bodyworkFairingField As Boolean
    
    Private bodyworkFairingFieldSpecified As Boolean
    
    Private handlebarsClipOnsField As Boolean
    
    Private handlebarsClipOnsFieldSpecified As Boolean
    
    Private headlightsField As Boolean
    
    Private headlightsFieldSpecified As Boolean
    
    Private mirrorsField As Boolean
    
    Private mirrorsFieldSpecified As Boolean
    
    Private paintJobField As Boolean
    
    Private paintJobFieldSpecified As Boolean
    
    Private rearLightsIndicatorsField As Boolean
    
    Private rearLightsIndicatorsFieldSpecified As Boolean
    
    Private windshieldField As Boolean
    
    Private windshieldFieldSpecified As Boolean
    
    Private antiLockBrakesField As Boolean
    
    Private antiLockBrakesFieldSpecified As Boolean
    
    Private caseTopcaseField As Boolean
    
    Private caseTopcaseFieldSpecified As Boolean
    
    Private immobiliserField As Boolean
    
    Private immobiliserFieldSpecified As Boolean
    
    Private rollingBarsFrameSliderField As Boolean
    
    Private rollingBarsFrameSliderFieldSpecified As Boolean
    
    Private seatCoverSoloSeatField As Boolean
    
    Private seatCoverSoloSeatFieldSpecified As Boolean
    
    Private securityAlarmField As Boolean
    
    Private securityAlarmFieldSpecified As Boolean
    
    Private steeringDamperField As Boolean
    
    Private steeringDamperFieldSpecified As Boolean
    
    Private brakesField As Boolean
    
    Private brakesFieldSpecified As Boolean
    
    Private specialExhaustSlipOnField As Boolean
    
    Private specialExhaustSlipOnFieldSpecified As Boolean
    
    Private suspensionField As Boolean
    
    Private suspensionFieldSpecified As Boolean
    
    Private tunedEngineField As Boolean
    
    Private tunedEngineFieldSpecified As Boolean
    
    Private v5RegistrationDocumentField As Boolean
    
    Private v5RegistrationDocumentFieldSpecified As Boolean
    
    Private independentVehicleField As Boolean
    
    Private independentVehicleFieldSpecified As Boolean
    
    ''' <summary>
    ''' Setting bodyworkFairing to True has no effect on the output until bodyworkFairingSpecified
    ''' is also True.
    ''' </summary>
    Public Property bodyworkFairing() As Boolean
        Get
            Return Me.bodyworkFairingField
        End Get
        Set
            Me.bodyworkFairingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides the flag from the XML, while the serializer still reads it by name to decide
    ''' whether bodyworkFairing is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bodyworkFairingSpecified() As Boolean
        Get
            Return Me.bodyworkFairingFieldSpecified
        End Get
        Set
            Me.bodyworkFairingFieldSpecified = value
        End Set
    End Property
    
    Public Property handlebarsClipOns() As Boolean
        Get
            Return Me.handlebarsClipOnsField
        End Get
        Set
            Me.handlebarsClipOnsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property handlebarsClipOnsSpecified() As Boolean
        Get
            Return Me.handlebarsClipOnsFieldSpecified
        End Get
        Set
            Me.handlebarsClipOnsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' headlights, mirrors, paintJob and the other flags after it repeat the same pair rule. No
    ''' property depends on or changes another.
    ''' </summary>
    Public Property headlights() As Boolean
        Get
            Return Me.headlightsField
        End Get
        Set
            Me.headlightsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property headlightsSpecified() As Boolean
        Get
            Return Me.headlightsFieldSpecified
        End Get
        Set
            Me.headlightsFieldSpecified = value
        End Set
    End Property
    
    Public Property mirrors() As Boolean
        Get
            Return Me.mirrorsField
        End Get
        Set
            Me.mirrorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property mirrorsSpecified() As Boolean
        Get
            Return Me.mirrorsFieldSpecified
        End Get
        Set
            Me.mirrorsFieldSpecified = value
        End Set
    End Property
    
    Public Property paintJob() As Boolean
        Get
            Return Me.paintJobField
        End Get
        Set
            Me.paintJobField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property paintJobSpecified() As Boolean
        Get
            Return Me.paintJobFieldSpecified
        End Get
        Set
            Me.paintJobFieldSpecified = value
        End Set
    End Property
    
    Public Property rearLightsIndicators() As Boolean
        Get
            Return Me.rearLightsIndicatorsField
        End Get
        Set
            Me.rearLightsIndicatorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rearLightsIndicatorsSpecified() As Boolean
        Get
            Return Me.rearLightsIndicatorsFieldSpecified
        End Get
        Set
            Me.rearLightsIndicatorsFieldSpecified = value
        End Set
    End Property
    
    Public Property windshield() As Boolean
        Get
            Return Me.windshieldField
        End Get
        Set
            Me.windshieldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property windshieldSpecified() As Boolean
        Get
            Return Me.windshieldFieldSpecified
        End Get
        Set
            Me.windshieldFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' antiLockBrakes and the later brakes flag are independent elements; setting one does not
    ''' imply or change the other.
    ''' </summary>
    Public Property antiLockBrakes() As Boolean
        Get
            Return Me.antiLockBrakesField
        End Get
        Set
            Me.antiLockBrakesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property antiLockBrakesSpecified() As Boolean
        Get
            Return Me.antiLockBrakesFieldSpecified
        End Get
        Set
            Me.antiLockBrakesFieldSpecified = value
        End Set
    End Property
    
    Public Property caseTopcase() As Boolean
        Get
            Return Me.caseTopcaseField
        End Get
        Set
            Me.caseTopcaseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property caseTopcaseSpecified() As Boolean
        Get
            Return Me.caseTopcaseFieldSpecified
        End Get
        Set
            Me.caseTopcaseFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, check immobiliserSpecified first. A False value with a False flag means the
    ''' input did not mention an immobiliser at all.
    ''' </summary>
    Public Property immobiliser() As Boolean
        Get
            Return Me.immobiliserField
        End Get
        Set
            Me.immobiliserField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property immobiliserSpecified() As Boolean
        Get
            Return Me.immobiliserFieldSpecified
        End Get
        Set
            Me.immobiliserFieldSpecified = value
        End Set
    End Property
    
    Public Property rollingBarsFrameSlider() As Boolean
        Get
            Return Me.rollingBarsFrameSliderField
        End Get
        Set
            Me.rollingBarsFrameSliderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rollingBarsFrameSliderSpecified() As Boolean
        Get
            Return Me.rollingBarsFrameSliderFieldSpecified
        End Get
        Set
            Me.rollingBarsFrameSliderFieldSpecified = value
        End Set
    End Property
    
    Public Property seatCoverSoloSeat() As Boolean
        Get
            Return Me.seatCoverSoloSeatField
        End Get
        Set
            Me.seatCoverSoloSeatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property seatCoverSoloSeatSpecified() As Boolean
        Get
            Return Me.seatCoverSoloSeatFieldSpecified
        End Get
        Set
            Me.seatCoverSoloSeatFieldSpecified = value
        End Set
    End Property
    
    Public Property securityAlarm() As Boolean
        Get
            Return Me.securityAlarmField
        End Get
        Set
            Me.securityAlarmField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property securityAlarmSpecified() As Boolean
        Get
            Return Me.securityAlarmFieldSpecified
        End Get
        Set
            Me.securityAlarmFieldSpecified = value
        End Set
    End Property
    
    Public Property steeringDamper() As Boolean
        Get
            Return Me.steeringDamperField
        End Get
        Set
            Me.steeringDamperField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property steeringDamperSpecified() As Boolean
        Get
            Return Me.steeringDamperFieldSpecified
        End Get
        Set
            Me.steeringDamperFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' brakes follows the pair rule: without brakesSpecified, both True and False are left out of
    ''' the output.
    ''' </summary>
    Public Property brakes() As Boolean
        Get
            Return Me.brakesField
        End Get
        Set
            Me.brakesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property brakesSpecified() As Boolean
        Get
            Return Me.brakesFieldSpecified
        End Get
        Set
            Me.brakesFieldSpecified = value
        End Set
    End Property
    
    Public Property specialExhaustSlipOn() As Boolean
        Get
            Return Me.specialExhaustSlipOnField
        End Get
        Set
            Me.specialExhaustSlipOnField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property specialExhaustSlipOnSpecified() As Boolean
        Get
            Return Me.specialExhaustSlipOnFieldSpecified
        End Get
        Set
            Me.specialExhaustSlipOnFieldSpecified = value
        End Set
    End Property
    
    Public Property suspension() As Boolean
        Get
            Return Me.suspensionField
        End Get
        Set
            Me.suspensionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property suspensionSpecified() As Boolean
        Get
            Return Me.suspensionFieldSpecified
        End Get
        Set
            Me.suspensionFieldSpecified = value
        End Set
    End Property
    
    Public Property tunedEngine() As Boolean
        Get
            Return Me.tunedEngineField
        End Get
        Set
            Me.tunedEngineField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tunedEngineSpecified() As Boolean
        Get
            Return Me.tunedEngineFieldSpecified
        End Get
        Set
            Me.tunedEngineFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gated like every other feature. A True here without v5RegistrationDocumentSpecified is never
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
    ''' The last feature pair. Its element is written only when independentVehicleSpecified is True.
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
    ''' When deserializing, this becomes True only if the input contains an independentVehicle
    ''' element; otherwise it stays False and independentVehicle keeps its default of False.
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
