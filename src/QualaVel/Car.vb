''' <summary>
''' This class serializes as the root element car in the namespace given below. XmlSerializer
''' rejects a document whose root name or namespace differs. AnonymousType means the schema defines
''' this type inline rather than by name. IsNullable False means a Nothing root is never written
''' with xsi:nil. Edits here are lost if the class is generated again from the schema with xsd.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
    System.SerializableAttribute(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"), _
    System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)> _
    Public Class car

    ''' <summary>
    ''' Every value lives in a private field, and XmlSerializer reads and writes only the public
    ''' properties, so these fields reach the XML only through their accessors. A new car starts
    ''' with language defaults: Nothing for strings and object references, False for Booleans and
    ''' flags, and 0 for Integer and Decimal. The class declares no constructor, so VB supplies the
    ''' public parameterless one, which XmlSerializer needs to create an instance on read.
    ''' </summary>
    Private makeField As String

    Private modelField As String

    ''' <summary>
    ''' customMakeNameField and customModelNameField are stored apart from makeField and modelField.
    ''' No code here links the custom names to the plain ones or checks them against each other.
    ''' </summary>
    Private customMakeNameField As String

    Private customModelNameField As String

    ''' <summary>
    ''' typeField holds free text. The class applies no list of allowed values to it, and the same
    ''' holds for the other string fields below.
    ''' </summary>
    Private typeField As String

    Private doorsField As String

    ''' <summary>
    ''' Each ...FieldSpecified Boolean is the hidden half of a pair with the field just above it.
    ''' The two are set independently, so changing doorsField never touches this flag, and the
    ''' reverse holds too. Because the class is Serializable, formatters that copy private fields
    ''' carry these flags along with their values.
    ''' </summary>
    Private doorsFieldSpecified As Boolean

    Private colorField As String

    Private colorFieldSpecified As Boolean

    ''' <summary>
    ''' metallicPaintField defaults to False. That is the same value a document with metallicPaint
    ''' set to false produces, so the flag next to it is the only way to tell the two cases apart in
    ''' memory.
    ''' </summary>
    Private metallicPaintField As Boolean

    Private metallicPaintFieldSpecified As Boolean

    Private modelYearField As String

    Private firstRegistrationDateField As String

    Private firstRegistrationDateFieldSpecified As Boolean

    ''' <summary>
    ''' Unlike most numeric fields here, mileageField has no companion flag. No in-memory state
    ''' means "mileage not given": an unset mileage and a mileage of 0 look identical.
    ''' </summary>
    Private mileageField As Integer

    Private engineSizeField As Integer

    Private engineSizeFieldSpecified As Boolean

    Private powerField As Integer

    Private powerFieldSpecified As Boolean

    ''' <summary>
    ''' motDateField and the two warranty fields below keep dates as strings. No DateTime parsing,
    ''' culture formatting or time zone shift ever applies to them in this class.
    ''' </summary>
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

    Private numSeatsField As String

    Private numSeatsFieldSpecified As Boolean

    ''' <summary>
    ''' Like motDateField, roadTaxDateField is a string with no flag. It is dropped from the output
    ''' only when it is Nothing.
    ''' </summary>
    Private roadTaxDateField As String

    Private wheelField As String

    Private wheelFieldSpecified As Boolean

    ''' <summary>
    ''' consumerPriceField and the other Decimal fields keep the exact base-ten digits they are
    ''' given, such as 12999.99. A floating-point type could bring rounding error; Decimal does not.
    ''' </summary>
    Private consumerPriceField As Decimal

    Private vatInformationField As String

    Private vatInformationFieldSpecified As Boolean

    Private vatPercentField As Decimal

    Private vatPercentFieldSpecified As Boolean

    ''' <summary>
    ''' bestOfferField and featuresField hold instances of types defined elsewhere. Neither has a
    ''' flag field, so a Nothing reference is their only "absent" state.
    ''' </summary>
    Private bestOfferField As bestOffer

    Private tradePriceField As Decimal

    Private tradePriceFieldSpecified As Boolean

    Private featuresField As features

    ''' <summary>
    ''' vrmField is a plain string with no flag. Nothing in this class checks its length or format.
    ''' </summary>
    Private vrmField As String

    ''' <summary>
    ''' emissionsCO2Field is an Integer and cannot hold a fractional value. On read, text such as
    ''' 120.5 in the emissionsCO2 element makes Deserialize throw instead of rounding the number.
    ''' </summary>
    Private emissionsCO2Field As Integer

    Private emissionsCO2FieldSpecified As Boolean

    Private emissionClassField As String

    Private emissionClassFieldSpecified As Boolean

    ''' <summary>
    ''' The three consumption fields are Decimal, so a figure such as 52.3 keeps its exact digits on
    ''' the way out and back in.
    ''' </summary>
    Private consumptionMpgCombinedField As Decimal

    Private consumptionMpgCombinedFieldSpecified As Boolean

    Private consumptionMpgUrbanField As Decimal

    Private consumptionMpgUrbanFieldSpecified As Boolean

    Private consumptionMpgExtraUrbanField As Decimal

    Private consumptionMpgExtraUrbanFieldSpecified As Boolean

    ''' <summary>
    ''' insuranceGroupField is a plain Integer. The Int32 range is the only limit on it, and on read
    ''' a number outside that range makes Deserialize throw.
    ''' </summary>
    Private insuranceGroupField As Integer

    Private insuranceGroupFieldSpecified As Boolean

    ''' <summary>
    ''' XmlSerializer writes elements in the order the properties are declared. Moving a property
    ''' changes the element sequence in the feed. String members without a Specified flag are
    ''' omitted when Nothing, and an empty string is written as an empty element.
    ''' </summary>
    Public Property make() As String
        Get
            ' The class carries DebuggerStepThrough, so the debugger skips over these accessor
            ' bodies when stepping into a property call.
            Return Me.makeField
        End Get
        Set(value As String)
            ' Setters store the value exactly as given. They do no trimming, no validation and no
            ' change notification, so whatever a caller sets is what the serializer writes.
            Me.makeField = value
        End Set
    End Property

    ''' <summary>
    ''' No ElementName is given, so each element takes its name from its property. Renaming this
    ''' property renames the model element, and a reader that expects the old name would then leave
    ''' its value unset.
    ''' </summary>
    Public Property model() As String
        Get
            Return Me.modelField
        End Get
        Set(value As String)
            Me.modelField = value
        End Set
    End Property

    ''' <summary>
    ''' make and customMakeName are both written whenever both are non-Nothing. No code here makes
    ''' one replace or exclude the other.
    ''' </summary>
    Public Property customMakeName() As String
        Get
            Return Me.customMakeNameField
        End Get
        Set(value As String)
            Me.customMakeNameField = value
        End Set
    End Property

    ''' <summary>
    ''' On read, customModelName stays Nothing when the element is missing and becomes an empty
    ''' string when the element is present but empty. Nothing after Deserialize therefore means the
    ''' document had no such element.
    ''' </summary>
    Public Property customModelName() As String
        Get
            Return Me.customModelNameField
        End Get
        Set(value As String)
            Me.customModelNameField = value
        End Set
    End Property

    ''' <summary>
    ''' type accepts any string. A value the schema does not list is still written as given, because
    ''' no check runs in this class.
    ''' </summary>
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set(value As String)
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' doors, numPreviousOwners and numSeats are strings. The text goes out unchanged, with no
    ''' numeric check here.
    ''' </summary>
    Public Property doors() As String
        Get
            Return Me.doorsField
        End Get
        Set(value As String)
            Me.doorsField = value
        End Set
    End Property

    ''' <summary>
    ''' Any member paired with a ...Specified flag is written only while that flag is True. Setting
    ''' doors alone writes nothing; set doorsSpecified as well. On read, XmlSerializer sets the flag
    ''' to True when the element is present. XmlIgnore keeps the flag itself out of the XML; the
    ''' serializer finds it by the ...Specified name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property doorsSpecified() As Boolean
        Get
            ' This getter returns only the stored flag and never looks at doors. The flag does not
            ' turn False by itself when doors is changed or cleared; callers reset it themselves.
            Return Me.doorsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.doorsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' After reading a document that has no color element, color is Nothing and colorSpecified is
    ''' False. When the element is present, both are filled together.
    ''' </summary>
    Public Property color() As String
        Get
            Return Me.colorField
        End Get
        Set(value As String)
            Me.colorField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this flag with color only through the exact name colorSpecified and the
    ''' Boolean type. If either property is renamed the pair breaks, and color is then written
    ''' whenever it is not Nothing.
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
    ''' While metallicPaintSpecified is False, nothing is written. Absent and False therefore stay
    ''' distinct on read.
    ''' </summary>
    Public Property metallicPaint() As Boolean
        Get
            Return Me.metallicPaintField
        End Get
        Set(value As Boolean)
            Me.metallicPaintField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: metallicPaint False with metallicPaintSpecified True writes
    ''' &lt;metallicPaint&gt;false&lt;/metallicPaint&gt;. With the flag False, the element is left
    ''' out whatever the value holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property metallicPaintSpecified() As Boolean
        Get
            Return Me.metallicPaintFieldSpecified
        End Get
        Set(value As Boolean)
            Me.metallicPaintFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string is written as given, so it must already be a gYear value, a four-digit year
    ''' (YYYY). No DateTime conversion happens here.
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
    ''' This is a plain string with no DataType, unlike motDate, so nothing here constrains its
    ''' format. It is written only while firstRegistrationDateSpecified is True, even when the
    ''' string is set.
    ''' </summary>
    Public Property firstRegistrationDate() As String
        Get
            Return Me.firstRegistrationDateField
        End Get
        Set(value As String)
            Me.firstRegistrationDateField = value
        End Set
    End Property

    ''' <summary>
    ''' On read, this flag turns True as soon as the firstRegistrationDate element appears, even one
    ''' with empty text, because the value is taken as a string without parsing.
    ''' </summary>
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
    ''' Mileage has no Specified flag, so it is always written. An unset car emits 0, not an empty
    ''' or missing element.
    ''' </summary>
    Public Property mileage() As Integer
        Get
            Return Me.mileageField
        End Get
        Set(value As Integer)
            Me.mileageField = value
        End Set
    End Property

    ''' <summary>
    ''' engineSize is written as invariant digits only while engineSizeSpecified is True. For
    ''' example, 1998 becomes &lt;engineSize&gt;1998&lt;/engineSize&gt;, and a negative value keeps
    ''' its minus sign.
    ''' </summary>
    Public Property engineSize() As Integer
        Get
            Return Me.engineSizeField
        End Get
        Set(value As Integer)
            Me.engineSizeField = value
        End Set
    End Property

    ''' <summary>
    ''' When a document has an engineSize element, reading it sets this flag True and stores the
    ''' number. Text that is not a whole number within Int32 range, such as 1.6, makes Deserialize
    ''' throw.
    ''' </summary>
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
    ''' power has no unit or range check here. Any Integer, including 0 or a negative one, is
    ''' written as given while powerSpecified is True.
    ''' </summary>
    Public Property power() As Integer
        Get
            Return Me.powerField
        End Get
        Set(value As Integer)
            Me.powerField = value
        End Set
    End Property

    ''' <summary>
    ''' powerSpecified and engineSizeSpecified are separate flags, so either figure can be sent
    ''' without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property powerSpecified() As Boolean
        Get
            Return Me.powerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string must already be in gYearMonth form, year and month as YYYY-MM. Day or time parts
    ''' do not belong in this value.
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
    ''' Same YYYY-MM gYearMonth form as motDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")> _
    Public Property warrantyManufacturerExpirationDate() As String
        Get
            Return Me.warrantyManufacturerExpirationDateField
        End Get
        Set(value As String)
            Me.warrantyManufacturerExpirationDateField = value
        End Set
    End Property

    ''' <summary>
    ''' This is a plain string with no DataType and no Specified flag. It is omitted only when
    ''' Nothing, unlike warrantyManufacturerExpirationDate, which carries the gYearMonth type.
    ''' </summary>
    Public Property warrantyOemExpiration() As String
        Get
            Return Me.warrantyOemExpirationField
        End Get
        Set(value As String)
            Me.warrantyOemExpirationField = value
        End Set
    End Property

    ''' <summary>
    ''' transmission carries a flag, but it is still free text, and no value list is applied to it
    ''' here.
    ''' </summary>
    Public Property transmission() As String
        Get
            Return Me.transmissionField
        End Get
        Set(value As String)
            Me.transmissionField = value
        End Set
    End Property

    ''' <summary>
    ''' If transmissionSpecified is left False, the element is dropped even when transmission holds
    ''' text. That is an easy way to lose a value the caller did set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property transmissionSpecified() As Boolean
        Get
            Return Me.transmissionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.transmissionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' fuel, condition and wheel use the same string-and-flag pattern as transmission. The text
    ''' goes out unchanged, and only while that member's own flag is True.
    ''' </summary>
    Public Property fuel() As String
        Get
            Return Me.fuelField
        End Get
        Set(value As String)
            Me.fuelField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: fuel set to some text with fuelSpecified False writes no fuel element. Setting the
    ''' flag True writes the element with that same text.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fuelSpecified() As Boolean
        Get
            Return Me.fuelFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fuelFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' condition is independent of mileage, numPreviousOwners and the other history fields. No
    ''' combination of them is checked here.
    ''' </summary>
    Public Property condition() As String
        Get
            Return Me.conditionField
        End Get
        Set(value As String)
            Me.conditionField = value
        End Set
    End Property

    ''' <summary>
    ''' conditionSpecified is False on a new car. Reading a document that has a condition element
    ''' turns it True, and writing that object back out then keeps the element.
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

    ''' <summary>
    ''' Because numPreviousOwners is a string, the texts 2 and 02 remain different values, and each
    ''' is written exactly as it was set.
    ''' </summary>
    Public Property numPreviousOwners() As String
        Get
            Return Me.numPreviousOwnersField
        End Get
        Set(value As String)
            Me.numPreviousOwnersField = value
        End Set
    End Property

    ''' <summary>
    ''' numPreviousOwnersSpecified must be True for numPreviousOwners to appear. A count set as text
    ''' alone is dropped on write without any error.
    ''' </summary>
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
    ''' numSeats is not converted to a number anywhere in this class. Text read from one document is
    ''' written back in the same form it arrived.
    ''' </summary>
    Public Property numSeats() As String
        Get
            Return Me.numSeatsField
        End Get
        Set(value As String)
            Me.numSeatsField = value
        End Set
    End Property

    ''' <summary>
    ''' numSeatsSpecified is set apart from doorsSpecified. Sending the seat count does not also
    ''' send the door count, and the reverse holds too.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property numSeatsSpecified() As Boolean
        Get
            Return Me.numSeatsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numSeatsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same YYYY-MM gYearMonth form as motDate.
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

    ''' <summary>
    ''' wheel is free text with a flag. Its element is written only while wheelSpecified is True.
    ''' </summary>
    Public Property wheel() As String
        Get
            Return Me.wheelField
        End Get
        Set(value As String)
            Me.wheelField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document with a wheel element sets this flag True. With no wheel element, the flag
    ''' stays False and wheel stays Nothing.
    ''' </summary>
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
    ''' consumerPrice is always written, like mileage, so an unset price goes out as 0. Decimals are
    ''' written in invariant form with a dot as the decimal separator, whatever the thread culture.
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
    ''' vatInformation and vatPercent are stored apart. Nothing here derives one from the other or
    ''' checks that they agree.
    ''' </summary>
    Public Property vatInformation() As String
        Get
            Return Me.vatInformationField
        End Get
        Set(value As String)
            Me.vatInformationField = value
        End Set
    End Property

    ''' <summary>
    ''' vatInformationSpecified governs only vatInformation. Whether vatPercent is written depends
    ''' on its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vatInformationSpecified() As Boolean
        Get
            Return Me.vatInformationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.vatInformationFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' vatPercent is written only while vatPercentSpecified is True. A True flag with the default
    ''' value writes 0.
    ''' </summary>
    Public Property vatPercent() As Decimal
        Get
            Return Me.vatPercentField
        End Get
        Set(value As Decimal)
            Me.vatPercentField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: vatPercent 20 with this flag True writes &lt;vatPercent&gt;20&lt;/vatPercent&gt;.
    ''' Clearing the flag afterwards drops the element on the next write, but 20 stays in the field.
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
    ''' bestOffer is an object reference. It is omitted from the XML while Nothing.
    ''' </summary>
    Public Property bestOffer() As bestOffer
        Get
            Return Me.bestOfferField
        End Get
        Set(value As bestOffer)
            Me.bestOfferField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike consumerPrice, tradePrice is optional. It is left out unless tradePriceSpecified is
    ''' True, and a True flag with an unset value writes 0.
    ''' </summary>
    Public Property tradePrice() As Decimal
        Get
            Return Me.tradePriceField
        End Get
        Set(value As Decimal)
            Me.tradePriceField = value
        End Set
    End Property

    ''' <summary>
    ''' tradePrice and consumerPrice are stored apart. Nothing here compares them or derives one
    ''' from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tradePriceSpecified() As Boolean
        Get
            Return Me.tradePriceFieldSpecified
        End Get
        Set(value As Boolean)
            Me.tradePriceFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' features is omitted from the XML while Nothing.
    ''' </summary>
    Public Property features() As features
        Get
            ' This property is typed as features, not busFeatures, and busFeatures declares no
            ' base type. A busFeatures instance therefore cannot be stored here.
            Return Me.featuresField
        End Get
        Set(value As features)
            Me.featuresField = value
        End Set
    End Property

    ''' <summary>
    ''' vrm has no Specified flag. It is omitted only when Nothing.
    ''' </summary>
    Public Property vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set(value As String)
            ' vrm is stored as set. No case change, space removal or other normalisation happens
            ' before it is written.
            Me.vrmField = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 0 with emissionsCO2Specified True is written as 0, which differs from leaving the
    ''' element out.
    ''' </summary>
    Public Property emissionsCO2() As Integer
        Get
            Return Me.emissionsCO2Field
        End Get
        Set(value As Integer)
            Me.emissionsCO2Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading turns this flag True only when the element exists. After Deserialize, a False flag
    ''' with emissionsCO2 at 0 means the document held no value, not a reading of zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property emissionsCO2Specified() As Boolean
        Get
            Return Me.emissionsCO2FieldSpecified
        End Get
        Set(value As Boolean)
            Me.emissionsCO2FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' emissionClass is text and emissionsCO2 is a number. The two are unrelated in this class, and
    ''' neither is computed from the other.
    ''' </summary>
    Public Property emissionClass() As String
        Get
            Return Me.emissionClassField
        End Get
        Set(value As String)
            Me.emissionClassField = value
        End Set
    End Property

    ''' <summary>
    ''' emissionClassSpecified must be True for emissionClass to appear. It starts False on a new
    ''' car.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property emissionClassSpecified() As Boolean
        Get
            Return Me.emissionClassFieldSpecified
        End Get
        Set(value As Boolean)
            Me.emissionClassFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The three mpg values each have their own flag. Any one of them can be sent without the
    ''' others.
    ''' </summary>
    Public Property consumptionMpgCombined() As Decimal
        Get
            Return Me.consumptionMpgCombinedField
        End Get
        Set(value As Decimal)
            Me.consumptionMpgCombinedField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: combined set to 52.3 with this flag True and the urban and extra-urban flags False
    ''' writes only &lt;consumptionMpgCombined&gt;52.3&lt;/consumptionMpgCombined&gt;.
    ''' </summary>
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
    ''' No relation between the urban, extra-urban and combined figures is checked or computed here.
    ''' Each one is written exactly as it was set.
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
    ''' When the consumptionMpgExtraUrban element is missing on read, this flag stays False and the
    ''' value stays 0.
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

    ''' <summary>
    ''' There is no range check. Any Integer is written as given while insuranceGroupSpecified is
    ''' True.
    ''' </summary>
    Public Property insuranceGroup() As Integer
        Get
            Return Me.insuranceGroupField
        End Get
        Set(value As Integer)
            Me.insuranceGroupField = value
        End Set
    End Property

    ''' <summary>
    ''' insuranceGroupSpecified belongs to the last member pair of car. When present, insuranceGroup
    ''' is the final element written inside car.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property insuranceGroupSpecified() As Boolean
        Get
            Return Me.insuranceGroupFieldSpecified
        End Get
        Set(value As Boolean)
            Me.insuranceGroupFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' This nested type has no XmlRoot, so it is written only as a child element, never as a document
''' root. Each feature is a Boolean plus a ...Specified flag, which gives three states in the XML:
''' absent (flag False), true, or false. A new instance writes no feature elements at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Class busFeatures

    ''' <summary>
    ''' Setting disabledLift to True without also setting disabledLiftSpecified writes nothing. The
    ''' same holds for every value and flag pair below. On read, an absent element leaves both
    ''' False, so check the flag to tell "not sent" from "sent as false".
    ''' </summary>
    Private disabledLiftField As Boolean

    ''' <summary>
    ''' Every pair in busFeatures starts with both halves False. The value and its flag are stored
    ''' separately, so changing one never alters the other.
    ''' </summary>
    Private disabledLiftFieldSpecified As Boolean

    ''' <summary>
    ''' XmlSerializer ignores private fields, so the order of these fields has no effect on the XML.
    ''' The order of the public properties below decides where each element is written.
    ''' </summary>
    Private doubleDeckerField As Boolean

    Private doubleDeckerFieldSpecified As Boolean

    Private electricDoorField As Boolean

    Private electricDoorFieldSpecified As Boolean

    Private slidingDoorField As Boolean

    Private slidingDoorFieldSpecified As Boolean

    Private fourWheelDriveField As Boolean

    Private fourWheelDriveFieldSpecified As Boolean

    ''' <summary>
    ''' alarmField, like every value field in this class, is a plain Boolean. Absence is expressed
    ''' only through the flag beside it.
    ''' </summary>
    Private alarmField As Boolean

    Private alarmFieldSpecified As Boolean

    Private antiLockBrakesField As Boolean

    Private antiLockBrakesFieldSpecified As Boolean

    Private rearSeatBeltsField As Boolean

    Private rearSeatBeltsFieldSpecified As Boolean

    Private airbagDriverField As Boolean

    Private airbagDriverFieldSpecified As Boolean

    ''' <summary>
    ''' espField is stored under the odd name esp as it stands. Its property below uses the same
    ''' name, and that name becomes the element.
    ''' </summary>
    Private espField As Boolean

    Private espFieldSpecified As Boolean

    Private immobilizerField As Boolean

    Private immobilizerFieldSpecified As Boolean

    Private airbagPassengerField As Boolean

    Private airbagPassengerFieldSpecified As Boolean

    Private reversingCameraField As Boolean

    Private reversingCameraFieldSpecified As Boolean

    Private safetyBeltPretensionersField As Boolean

    Private safetyBeltPretensionersFieldSpecified As Boolean

    Private airbagSideField As Boolean

    Private airbagSideFieldSpecified As Boolean

    Private xenonHeadlightsField As Boolean

    Private xenonHeadlightsFieldSpecified As Boolean

    Private alloyWheelsField As Boolean

    Private alloyWheelsFieldSpecified As Boolean

    Private catalyticConverterField As Boolean

    Private catalyticConverterFieldSpecified As Boolean

    Private rearSpoilerField As Boolean

    Private rearSpoilerFieldSpecified As Boolean

    Private towBarField As Boolean

    Private towBarFieldSpecified As Boolean

    Private tuningField As Boolean

    Private tuningFieldSpecified As Boolean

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

    Private electricHeatedSeatsField As Boolean

    Private electricHeatedSeatsFieldSpecified As Boolean

    Private leatherSeatsField As Boolean

    Private leatherSeatsFieldSpecified As Boolean

    Private parkingSensorsField As Boolean

    Private parkingSensorsFieldSpecified As Boolean

    Private powerAssistedSteeringField As Boolean

    Private powerAssistedSteeringFieldSpecified As Boolean

    Private powerLocksField As Boolean

    Private powerLocksFieldSpecified As Boolean

    Private powerSeatsField As Boolean

    Private powerSeatsFieldSpecified As Boolean

    Private powerWindowsField As Boolean

    Private powerWindowsFieldSpecified As Boolean

    Private sunroofField As Boolean

    Private sunroofFieldSpecified As Boolean

    Private tiltSteeringWheelField As Boolean

    Private tiltSteeringWheelFieldSpecified As Boolean

    Private independentVehicleField As Boolean

    Private independentVehicleFieldSpecified As Boolean

    Private v5RegistrationDocumentField As Boolean

    Private v5RegistrationDocumentFieldSpecified As Boolean

    Private fullServiceHistoryField As Boolean

    Private fullServiceHistoryFieldSpecified As Boolean

    ''' <summary>
    ''' Each Boolean is written as the lowercase text true or false. On read, XmlSerializer also
    ''' accepts 1 and 0 for the same values.
    ''' </summary>
    Public Property disabledLift() As Boolean
        Get
            Return Me.disabledLiftField
        End Get
        Set(value As Boolean)
            Me.disabledLiftField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag True while disabledLift is still False sends an explicit false. That
    ''' differs from leaving the feature out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property disabledLiftSpecified() As Boolean
        Get
            Return Me.disabledLiftFieldSpecified
        End Get
        Set(value As Boolean)
            Me.disabledLiftFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The features in this class are independent: setting one never changes another one or its
    ''' flag.
    ''' </summary>
    Public Property doubleDecker() As Boolean
        Get
            Return Me.doubleDeckerField
        End Get
        Set(value As Boolean)
            Me.doubleDeckerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property doubleDeckerSpecified() As Boolean
        Get
            Return Me.doubleDeckerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.doubleDeckerFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' electricDoor and slidingDoor are separate pairs. No check stops both from being sent as
    ''' true, or both from being left out.
    ''' </summary>
    Public Property electricDoor() As Boolean
        Get
            Return Me.electricDoorField
        End Get
        Set(value As Boolean)
            Me.electricDoorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property electricDoorSpecified() As Boolean
        Get
            Return Me.electricDoorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.electricDoorFieldSpecified = value
        End Set
    End Property

    Public Property slidingDoor() As Boolean
        Get
            Return Me.slidingDoorField
        End Get
        Set(value As Boolean)
            Me.slidingDoorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property slidingDoorSpecified() As Boolean
        Get
            Return Me.slidingDoorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.slidingDoorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' fourWheelDrive is written only while fourWheelDriveSpecified is True, like every other pair
    ''' here.
    ''' </summary>
    Public Property fourWheelDrive() As Boolean
        Get
            Return Me.fourWheelDriveField
        End Get
        Set(value As Boolean)
            Me.fourWheelDriveField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property fourWheelDriveSpecified() As Boolean
        Get
            Return Me.fourWheelDriveFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fourWheelDriveFieldSpecified = value
        End Set
    End Property

    Public Property alarm() As Boolean
        Get
            Return Me.alarmField
        End Get
        Set(value As Boolean)
            Me.alarmField = value
        End Set
    End Property

    ''' <summary>
    ''' After Deserialize, alarmSpecified True with alarm False means the document listed the alarm
    ''' element with the value false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property alarmSpecified() As Boolean
        Get
            Return Me.alarmFieldSpecified
        End Get
        Set(value As Boolean)
            Me.alarmFieldSpecified = value
        End Set
    End Property

    Public Property antiLockBrakes() As Boolean
        Get
            Return Me.antiLockBrakesField
        End Get
        Set(value As Boolean)
            Me.antiLockBrakesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property antiLockBrakesSpecified() As Boolean
        Get
            Return Me.antiLockBrakesFieldSpecified
        End Get
        Set(value As Boolean)
            Me.antiLockBrakesFieldSpecified = value
        End Set
    End Property

    Public Property rearSeatBelts() As Boolean
        Get
            Return Me.rearSeatBeltsField
        End Get
        Set(value As Boolean)
            Me.rearSeatBeltsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property rearSeatBeltsSpecified() As Boolean
        Get
            Return Me.rearSeatBeltsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.rearSeatBeltsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The driver, passenger and side airbag features each have their own flag. Sending one says
    ''' nothing about the other two.
    ''' </summary>
    Public Property airbagDriver() As Boolean
        Get
            Return Me.airbagDriverField
        End Get
        Set(value As Boolean)
            Me.airbagDriverField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property airbagDriverSpecified() As Boolean
        Get
            Return Me.airbagDriverFieldSpecified
        End Get
        Set(value As Boolean)
            Me.airbagDriverFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is exactly esp, spelled as the property. XML names are case-sensitive, so
    ''' an element named ESP in a document would not fill this property and would be skipped as
    ''' unknown.
    ''' </summary>
    Public Property esp() As Boolean
        Get
            Return Me.espField
        End Get
        Set(value As Boolean)
            Me.espField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property espSpecified() As Boolean
        Get
            Return Me.espFieldSpecified
        End Get
        Set(value As Boolean)
            Me.espFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' immobilizer and alarm are separate pairs. Nothing here derives one from the other.
    ''' </summary>
    Public Property immobilizer() As Boolean
        Get
            Return Me.immobilizerField
        End Get
        Set(value As Boolean)
            Me.immobilizerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property immobilizerSpecified() As Boolean
        Get
            Return Me.immobilizerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.immobilizerFieldSpecified = value
        End Set
    End Property

    Public Property airbagPassenger() As Boolean
        Get
            Return Me.airbagPassengerField
        End Get
        Set(value As Boolean)
            Me.airbagPassengerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property airbagPassengerSpecified() As Boolean
        Get
            Return Me.airbagPassengerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.airbagPassengerFieldSpecified = value
        End Set
    End Property

    Public Property reversingCamera() As Boolean
        Get
            Return Me.reversingCameraField
        End Get
        Set(value As Boolean)
            Me.reversingCameraField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property reversingCameraSpecified() As Boolean
        Get
            Return Me.reversingCameraFieldSpecified
        End Get
        Set(value As Boolean)
            Me.reversingCameraFieldSpecified = value
        End Set
    End Property

    Public Property safetyBeltPretensioners() As Boolean
        Get
            Return Me.safetyBeltPretensionersField
        End Get
        Set(value As Boolean)
            Me.safetyBeltPretensionersField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property safetyBeltPretensionersSpecified() As Boolean
        Get
            Return Me.safetyBeltPretensionersFieldSpecified
        End Get
        Set(value As Boolean)
            Me.safetyBeltPretensionersFieldSpecified = value
        End Set
    End Property

    Public Property airbagSide() As Boolean
        Get
            Return Me.airbagSideField
        End Get
        Set(value As Boolean)
            Me.airbagSideField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property airbagSideSpecified() As Boolean
        Get
            Return Me.airbagSideFieldSpecified
        End Get
        Set(value As Boolean)
            Me.airbagSideFieldSpecified = value
        End Set
    End Property

    Public Property xenonHeadlights() As Boolean
        Get
            Return Me.xenonHeadlightsField
        End Get
        Set(value As Boolean)
            Me.xenonHeadlightsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property xenonHeadlightsSpecified() As Boolean
        Get
            Return Me.xenonHeadlightsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.xenonHeadlightsFieldSpecified = value
        End Set
    End Property

    Public Property alloyWheels() As Boolean
        Get
            Return Me.alloyWheelsField
        End Get
        Set(value As Boolean)
            Me.alloyWheelsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property alloyWheelsSpecified() As Boolean
        Get
            Return Me.alloyWheelsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.alloyWheelsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' catalyticConverter is handled like every other feature here, with no link to the emission
    ''' fields of car.
    ''' </summary>
    Public Property catalyticConverter() As Boolean
        Get
            Return Me.catalyticConverterField
        End Get
        Set(value As Boolean)
            Me.catalyticConverterField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property catalyticConverterSpecified() As Boolean
        Get
            Return Me.catalyticConverterFieldSpecified
        End Get
        Set(value As Boolean)
            Me.catalyticConverterFieldSpecified = value
        End Set
    End Property

    Public Property rearSpoiler() As Boolean
        Get
            Return Me.rearSpoilerField
        End Get
        Set(value As Boolean)
            Me.rearSpoilerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property rearSpoilerSpecified() As Boolean
        Get
            Return Me.rearSpoilerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.rearSpoilerFieldSpecified = value
        End Set
    End Property

    Public Property towBar() As Boolean
        Get
            Return Me.towBarField
        End Get
        Set(value As Boolean)
            Me.towBarField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property towBarSpecified() As Boolean
        Get
            Return Me.towBarFieldSpecified
        End Get
        Set(value As Boolean)
            Me.towBarFieldSpecified = value
        End Set
    End Property

    Public Property tuning() As Boolean
        Get
            Return Me.tuningField
        End Get
        Set(value As Boolean)
            Me.tuningField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property tuningSpecified() As Boolean
        Get
            Return Me.tuningFieldSpecified
        End Get
        Set(value As Boolean)
            Me.tuningFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' radio and the player features below are independent. For example, cdPlayer can be sent as
    ''' true while radio stays absent.
    ''' </summary>
    Public Property radio() As Boolean
        Get
            Return Me.radioField
        End Get
        Set(value As Boolean)
            Me.radioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property radioSpecified() As Boolean
        Get
            Return Me.radioFieldSpecified
        End Get
        Set(value As Boolean)
            Me.radioFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' cassettePlayer is written only while cassettePlayerSpecified is True. Leaving it unset is
    ''' different from sending it as false.
    ''' </summary>
    Public Property cassettePlayer() As Boolean
        Get
            Return Me.cassettePlayerField
        End Get
        Set(value As Boolean)
            Me.cassettePlayerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property cassettePlayerSpecified() As Boolean
        Get
            Return Me.cassettePlayerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.cassettePlayerFieldSpecified = value
        End Set
    End Property

    Public Property cdMultichanger() As Boolean
        Get
            Return Me.cdMultichangerField
        End Get
        Set(value As Boolean)
            Me.cdMultichangerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property cdMultichangerSpecified() As Boolean
        Get
            Return Me.cdMultichangerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.cdMultichangerFieldSpecified = value
        End Set
    End Property

    Public Property cdPlayer() As Boolean
        Get
            Return Me.cdPlayerField
        End Get
        Set(value As Boolean)
            Me.cdPlayerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property cdPlayerSpecified() As Boolean
        Get
            Return Me.cdPlayerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.cdPlayerFieldSpecified = value
        End Set
    End Property

    Public Property mp3Player() As Boolean
        Get
            Return Me.mp3PlayerField
        End Get
        Set(value As Boolean)
            Me.mp3PlayerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property mp3PlayerSpecified() As Boolean
        Get
            Return Me.mp3PlayerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.mp3PlayerFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' navigationSystem is a single Boolean pair. No further detail about the system is stored
    ''' here.
    ''' </summary>
    Public Property navigationSystem() As Boolean
        Get
            Return Me.navigationSystemField
        End Get
        Set(value As Boolean)
            Me.navigationSystemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property navigationSystemSpecified() As Boolean
        Get
            Return Me.navigationSystemFieldSpecified
        End Get
        Set(value As Boolean)
            Me.navigationSystemFieldSpecified = value
        End Set
    End Property

    Public Property premiumSound() As Boolean
        Get
            Return Me.premiumSoundField
        End Get
        Set(value As Boolean)
            Me.premiumSoundField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property premiumSoundSpecified() As Boolean
        Get
            Return Me.premiumSoundFieldSpecified
        End Get
        Set(value As Boolean)
            Me.premiumSoundFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' airConditioning and climateControl are separate. Nothing here derives one from the other or
    ''' checks them together.
    ''' </summary>
    Public Property airConditioning() As Boolean
        Get
            Return Me.airConditioningField
        End Get
        Set(value As Boolean)
            Me.airConditioningField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property airConditioningSpecified() As Boolean
        Get
            Return Me.airConditioningFieldSpecified
        End Get
        Set(value As Boolean)
            Me.airConditioningFieldSpecified = value
        End Set
    End Property

    Public Property auxiliaryHeating() As Boolean
        Get
            Return Me.auxiliaryHeatingField
        End Get
        Set(value As Boolean)
            Me.auxiliaryHeatingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property auxiliaryHeatingSpecified() As Boolean
        Get
            Return Me.auxiliaryHeatingFieldSpecified
        End Get
        Set(value As Boolean)
            Me.auxiliaryHeatingFieldSpecified = value
        End Set
    End Property

    Public Property climateControl() As Boolean
        Get
            Return Me.climateControlField
        End Get
        Set(value As Boolean)
            Me.climateControlField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property climateControlSpecified() As Boolean
        Get
            Return Me.climateControlFieldSpecified
        End Get
        Set(value As Boolean)
            Me.climateControlFieldSpecified = value
        End Set
    End Property

    Public Property cruiseControl() As Boolean
        Get
            Return Me.cruiseControlField
        End Get
        Set(value As Boolean)
            Me.cruiseControlField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property cruiseControlSpecified() As Boolean
        Get
            Return Me.cruiseControlFieldSpecified
        End Get
        Set(value As Boolean)
            Me.cruiseControlFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' electricHeatedSeats, leatherSeats and powerSeats are three independent pairs. Any mix of
    ''' them can be sent.
    ''' </summary>
    Public Property electricHeatedSeats() As Boolean
        Get
            Return Me.electricHeatedSeatsField
        End Get
        Set(value As Boolean)
            Me.electricHeatedSeatsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property electricHeatedSeatsSpecified() As Boolean
        Get
            Return Me.electricHeatedSeatsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.electricHeatedSeatsFieldSpecified = value
        End Set
    End Property

    Public Property leatherSeats() As Boolean
        Get
            Return Me.leatherSeatsField
        End Get
        Set(value As Boolean)
            Me.leatherSeatsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property leatherSeatsSpecified() As Boolean
        Get
            Return Me.leatherSeatsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.leatherSeatsFieldSpecified = value
        End Set
    End Property

    Public Property parkingSensors() As Boolean
        Get
            Return Me.parkingSensorsField
        End Get
        Set(value As Boolean)
            Me.parkingSensorsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property parkingSensorsSpecified() As Boolean
        Get
            Return Me.parkingSensorsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.parkingSensorsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' powerAssistedSteering is independent of tiltSteeringWheel further down. Each has its own
    ''' flag.
    ''' </summary>
    Public Property powerAssistedSteering() As Boolean
        Get
            Return Me.powerAssistedSteeringField
        End Get
        Set(value As Boolean)
            Me.powerAssistedSteeringField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property powerAssistedSteeringSpecified() As Boolean
        Get
            Return Me.powerAssistedSteeringFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerAssistedSteeringFieldSpecified = value
        End Set
    End Property

    Public Property powerLocks() As Boolean
        Get
            Return Me.powerLocksField
        End Get
        Set(value As Boolean)
            Me.powerLocksField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property powerLocksSpecified() As Boolean
        Get
            Return Me.powerLocksFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerLocksFieldSpecified = value
        End Set
    End Property

    Public Property powerSeats() As Boolean
        Get
            Return Me.powerSeatsField
        End Get
        Set(value As Boolean)
            Me.powerSeatsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property powerSeatsSpecified() As Boolean
        Get
            Return Me.powerSeatsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerSeatsFieldSpecified = value
        End Set
    End Property

    Public Property powerWindows() As Boolean
        Get
            Return Me.powerWindowsField
        End Get
        Set(value As Boolean)
            Me.powerWindowsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property powerWindowsSpecified() As Boolean
        Get
            Return Me.powerWindowsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.powerWindowsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: sunroof True with sunroofSpecified True writes &lt;sunroof&gt;true&lt;/sunroof&gt;.
    ''' With the flag False, the element is left out.
    ''' </summary>
    Public Property sunroof() As Boolean
        Get
            Return Me.sunroofField
        End Get
        Set(value As Boolean)
            Me.sunroofField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property sunroofSpecified() As Boolean
        Get
            Return Me.sunroofFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sunroofFieldSpecified = value
        End Set
    End Property

    Public Property tiltSteeringWheel() As Boolean
        Get
            Return Me.tiltSteeringWheelField
        End Get
        Set(value As Boolean)
            Me.tiltSteeringWheelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property tiltSteeringWheelSpecified() As Boolean
        Get
            Return Me.tiltSteeringWheelFieldSpecified
        End Get
        Set(value As Boolean)
            Me.tiltSteeringWheelFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' independentVehicle, v5RegistrationDocument and fullServiceHistory use the same Boolean and
    ''' flag pairs as the equipment features before them. The class gives them no special handling.
    ''' </summary>
    Public Property independentVehicle() As Boolean
        Get
            Return Me.independentVehicleField
        End Get
        Set(value As Boolean)
            Me.independentVehicleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property independentVehicleSpecified() As Boolean
        Get
            Return Me.independentVehicleFieldSpecified
        End Get
        Set(value As Boolean)
            Me.independentVehicleFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is v5RegistrationDocument exactly as the property is spelled. Renaming the
    ''' property would change the element name too.
    ''' </summary>
    Public Property v5RegistrationDocument() As Boolean
        Get
            Return Me.v5RegistrationDocumentField
        End Get
        Set(value As Boolean)
            Me.v5RegistrationDocumentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property v5RegistrationDocumentSpecified() As Boolean
        Get
            Return Me.v5RegistrationDocumentFieldSpecified
        End Get
        Set(value As Boolean)
            Me.v5RegistrationDocumentFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' fullServiceHistory is the last pair in the class, so its element is written after every
    ''' other feature that has its flag set.
    ''' </summary>
    Public Property fullServiceHistory() As Boolean
        Get
            Return Me.fullServiceHistoryField
        End Get
        Set(value As Boolean)
            Me.fullServiceHistoryField = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag drops the element on the next write but keeps fullServiceHistory's value
    ''' in memory. Setting the flag True again sends that old value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property fullServiceHistorySpecified() As Boolean
        Get
            Return Me.fullServiceHistoryFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fullServiceHistoryFieldSpecified = value
        End Set
    End Property
End Class
