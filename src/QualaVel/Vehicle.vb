' Two classes hold a used-car listing for XmlSerializer. Each maps onto elements in the
' urn:de:mobile:emp:inventory:xml:uk:car namespace: classicCar is one vehicle, and it carries a
' features instance that is written as a nested element. Both classes are private fields behind
' plain get/set properties, with no logic, validation or cross-checks between members. Most
' value-typed members are paired with an XmlIgnore'd Boolean ending in Specified. The serializer
' reads that flag on output to decide whether the element is written, and sets it on input when
' the element was present. Callers must set both halves of a pair before serializing, in either
' order, since neither setter touches the other.
Imports DevExpress.Utils.Extensions
Imports System.Xml

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class classicCar
    Inherits Object
    
    ''' <summary>
    ''' make has no Specified flag because it is a reference type. XmlSerializer leaves out a string
    ''' element that is Nothing, so an unset make vanishes from the output rather than being written
    ''' empty.
    ''' </summary>
    Private makeField As String
    
    ''' <summary>
    ''' model is stored and written exactly as given. It is not checked against make or against any
    ''' list.
    ''' </summary>
    Private modelField As String
    
    ''' <summary>
    ''' customMakeName sits beside make with nothing here linking them, so both may be set at once
    ''' and each is written on its own.
    ''' </summary>
    Private customMakeNameField As String
    
    ''' <summary>
    ''' customModelName, like customMakeName, is an independent free-text string. Reading a document
    ''' without it leaves the field Nothing.
    ''' </summary>
    Private customModelNameField As String
    
    ''' <summary>
    ''' type is a plain string passed straight through. Any restriction on its values lives outside
    ''' this class.
    ''' </summary>
    Private typeField As String
    
    ''' <summary>
    ''' doorsField keeps its default until assigned. It reaches the XML only when
    ''' doorsFieldSpecified is True.
    ''' </summary>
    Private doorsField As doors
    
    ''' <summary>
    ''' A new object starts with this flag False, so the doors element is skipped no matter what
    ''' doorsField holds until a caller or the deserializer sets it True.
    ''' </summary>
    Private doorsFieldSpecified As Boolean
    
    ''' <summary>
    ''' colorField is written only while colorFieldSpecified is True. Assigning a colour alone is
    ''' not enough.
    ''' </summary>
    Private colorField As color
    
    Private colorFieldSpecified As Boolean
    
    ''' <summary>
    ''' metallicPaint is effectively three-state once its flag is counted. A False flag omits the
    ''' element, read as not stated. A True flag with False writes "false", and a True flag with
    ''' True writes "true".
    ''' </summary>
    Private metallicPaintField As Boolean
    
    ''' <summary>
    ''' This flag keeps an untouched metallicPaint of False from being emitted as an explicit
    ''' "false" for every car.
    ''' </summary>
    Private metallicPaintFieldSpecified As Boolean
    
    ''' <summary>
    ''' modelYear is bound to xs:gYear but held as a string, for example "2009". Nothing here parses
    ''' or range-checks it, so the caller must supply a well-formed year.
    ''' </summary>
    Private modelYearField As String
    
    ''' <summary>
    ''' Because of DataType date, only the calendar part is written. A value of 2015-03-14 at 10:30
    ''' comes out as "2015-03-14", and the time is lost on a round trip.
    ''' </summary>
    Private firstRegistrationDateField As Date
    
    ''' <summary>
    ''' With this flag True and no date assigned, the output carries the Date default, 0001-01-01.
    ''' Set the date whenever the flag is raised.
    ''' </summary>
    Private firstRegistrationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' mileage has no Specified partner, so the serializer writes it on every output. A car whose
    ''' mileage was never set is emitted with 0, not left out.
    ''' </summary>
    Private mileageField As Integer
    
    ''' <summary>
    ''' engineSize needs its flag. Setting engineSize to 1998 while engineSizeFieldSpecified stays
    ''' False writes no element, and reading that document back yields 0 with the flag False.
    ''' </summary>
    Private engineSizeField As Integer
    
    ''' <summary>
    ''' The deserializer sets this True only when an engineSize element was read, so a False flag
    ''' after loading means the source had none.
    ''' </summary>
    Private engineSizeFieldSpecified As Boolean
    
    ''' <summary>
    ''' powerField is an Integer with its own flag. No unit conversion or limit is applied here.
    ''' </summary>
    Private powerField As Integer
    
    Private powerFieldSpecified As Boolean
    
    ''' <summary>
    ''' motDate is bound to xs:gYearMonth but held as a string in year-month form, such as
    ''' "2024-06". It is written as given, without validation.
    ''' </summary>
    Private motDateField As String
    
    ''' <summary>
    ''' This warranty date uses the same gYearMonth binding as motDate and roadTaxDate, so a full
    ''' date such as "2024-06-30" is not the expected form.
    ''' </summary>
    Private warrantyManufacturerExpirationDateField As String
    
    ''' <summary>
    ''' Unlike the manufacturer warranty date, warrantyOemExpiration carries no DataType, so any
    ''' string is accepted and written unchanged. The two warranty values can therefore differ in
    ''' format.
    ''' </summary>
    Private warrantyOemExpirationField As String
    
    ''' <summary>
    ''' transmissionField is emitted only while transmissionFieldSpecified is True.
    ''' </summary>
    Private transmissionField As transmission
    
    Private transmissionFieldSpecified As Boolean
    
    ''' <summary>
    ''' fuelField follows the same pairing. An unflagged fuel value is dropped silently on output.
    ''' </summary>
    Private fuelField As fuel
    
    Private fuelFieldSpecified As Boolean
    
    ''' <summary>
    ''' conditionField is written only when its flag is raised. After loading, the flag tells
    ''' whether the source stated a condition.
    ''' </summary>
    Private conditionField As condition
    
    Private conditionFieldSpecified As Boolean
    
    ''' <summary>
    ''' numPreviousOwnersField is typed by its own type rather than Integer. Its flag decides
    ''' whether it is emitted.
    ''' </summary>
    Private numPreviousOwnersField As numPreviousOwners
    
    Private numPreviousOwnersFieldSpecified As Boolean
    
    ''' <summary>
    ''' numSeatsField and its flag work like numPreviousOwners. Both must be set for the element to
    ''' appear.
    ''' </summary>
    Private numSeatsField As numSeats
    
    Private numSeatsFieldSpecified As Boolean
    
    ''' <summary>
    ''' roadTaxDate is another gYearMonth string, written as given in year-month form, for example
    ''' "2025-01".
    ''' </summary>
    Private roadTaxDateField As String
    
    ''' <summary>
    ''' wheelField is serialized only while wheelFieldSpecified is True.
    ''' </summary>
    Private wheelField As wheel
    
    Private wheelFieldSpecified As Boolean
    
    ''' <summary>
    ''' consumerPrice has no Specified flag, so it is written on every output. A listing built
    ''' without a price serializes as 0 rather than omitting the element.
    ''' </summary>
    Private consumerPriceField As Decimal
    
    ''' <summary>
    ''' vatInformationField is emitted only when flagged. Nothing in this class relates it to
    ''' vatPercent or the prices.
    ''' </summary>
    Private vatInformationField As vatInformation
    
    Private vatInformationFieldSpecified As Boolean
    
    ''' <summary>
    ''' vatPercent is stored independently of consumerPrice and tradePrice. No VAT amount or net
    ''' price is computed anywhere here.
    ''' </summary>
    Private vatPercentField As Decimal
    
    ''' <summary>
    ''' With this flag False, a vatPercent of 20 is not written. With it True and no value set, 0 is
    ''' written.
    ''' </summary>
    Private vatPercentFieldSpecified As Boolean
    
    ''' <summary>
    ''' bestOfferField has no Specified partner. Whether it is written depends only on the
    ''' serializer's handling of its own type.
    ''' </summary>
    Private bestOfferField As bestOffer
    
    ''' <summary>
    ''' tradePrice, unlike consumerPrice, has a flag, so it can be left out of the output entirely.
    ''' </summary>
    Private tradePriceField As Decimal
    
    Private tradePriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the features object below, written as a nested element. If it is Nothing the element
    ''' is omitted. Inside it, each equipment item appears only where that item's own flag is set.
    ''' </summary>
    Private featuresField As features
    
    ''' <summary>
    ''' vrm is a plain string with no format check, omitted from the output when Nothing.
    ''' </summary>
    Private vrmField As String
    
    ''' <summary>
    ''' emissionsCO2 is an Integer paired with a flag, so 0 and absent stay distinguishable after a
    ''' round trip.
    ''' </summary>
    Private emissionsCO2Field As Integer
    
    Private emissionsCO2FieldSpecified As Boolean
    
    ''' <summary>
    ''' emissionClassField is emitted only when emissionClassFieldSpecified is True.
    ''' </summary>
    Private emissionClassField As emissionClass
    
    Private emissionClassFieldSpecified As Boolean
    
    ''' <summary>
    ''' The three consumption figures are separate Decimals with separate flags. Setting
    ''' consumptionMpgCombined to 52.3 with its flag True and leaving the others unflagged writes
    ''' only the combined element.
    ''' </summary>
    Private consumptionMpgCombinedField As Decimal
    
    Private consumptionMpgCombinedFieldSpecified As Boolean
    
    ''' <summary>
    ''' The urban figure is not derived from or checked against the combined one. Each is whatever
    ''' the caller assigned.
    ''' </summary>
    Private consumptionMpgUrbanField As Decimal
    
    Private consumptionMpgUrbanFieldSpecified As Boolean
    
    ''' <summary>
    ''' The extra-urban value closes the class's field list and behaves like the other two
    ''' consumption figures.
    ''' </summary>
    Private consumptionMpgExtraUrbanField As Decimal
    
    Private consumptionMpgExtraUrbanFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property make() As String
        Get
            Return Me.makeField
        End Get
        Set
            ' No trimming, case change or validation happens in the setter. The string is kept
            ' exactly as assigned.
            Me.makeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property model() As String
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property customMakeName() As String
        Get
            Return Me.customMakeNameField
        End Get
        Set
            Me.customMakeNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property customModelName() As String
        Get
            Return Me.customModelNameField
        End Get
        Set
            Me.customModelNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property doors() As doors
        Get
            Return Me.doorsField
        End Get
        Set
            Me.doorsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property doorsSpecified() As Boolean
        Get
            ' During Serialize, XmlSerializer reads this property to decide whether the doors
            ' element is written at all.
            Return Me.doorsFieldSpecified
        End Get
        Set
            ' During Deserialize, XmlSerializer sets this True when it meets a doors element. Code
            ' building a car by hand must set it itself.
            Me.doorsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property color() As color
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property colorSpecified() As Boolean
        Get
            Return Me.colorFieldSpecified
        End Get
        Set
            Me.colorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property metallicPaint() As Boolean
        Get
            Return Me.metallicPaintField
        End Get
        Set
            Me.metallicPaintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property metallicPaintSpecified() As Boolean
        Get
            Return Me.metallicPaintFieldSpecified
        End Get
        Set
            Me.metallicPaintFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property modelYear() As String
        Get
            Return Me.modelYearField
        End Get
        Set
            Me.modelYearField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property firstRegistrationDate() As Date
        Get
            ' Returns the stored Date unchanged. A loaded value carries only the date part that
            ' was in the XML.
            Return Me.firstRegistrationDateField
        End Get
        Set
            Me.firstRegistrationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property firstRegistrationDateSpecified() As Boolean
        Get
            Return Me.firstRegistrationDateFieldSpecified
        End Get
        Set
            Me.firstRegistrationDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property mileage() As Integer
        Get
            ' Returns 0 for a car whose mileage element was missing from loaded XML, since there
            ' is no flag to mark the absence.
            Return Me.mileageField
        End Get
        Set
            Me.mileageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property engineSize() As Integer
        Get
            Return Me.engineSizeField
        End Get
        Set
            Me.engineSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property engineSizeSpecified() As Boolean
        Get
            Return Me.engineSizeFieldSpecified
        End Get
        Set
            ' Setting this to False later suppresses a previously set engineSize on the next
            ' serialization without clearing the value.
            Me.engineSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property power() As Integer
        Get
            Return Me.powerField
        End Get
        Set
            Me.powerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerSpecified() As Boolean
        Get
            Return Me.powerFieldSpecified
        End Get
        Set
            Me.powerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property motDate() As String
        Get
            Return Me.motDateField
        End Get
        Set
            Me.motDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property warrantyManufacturerExpirationDate() As String
        Get
            Return Me.warrantyManufacturerExpirationDateField
        End Get
        Set
            Me.warrantyManufacturerExpirationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property warrantyOemExpiration() As String
        Get
            Return Me.warrantyOemExpirationField
        End Get
        Set
            Me.warrantyOemExpirationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property transmission() As transmission
        Get
            Return Me.transmissionField
        End Get
        Set
            Me.transmissionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transmissionSpecified() As Boolean
        Get
            Return Me.transmissionFieldSpecified
        End Get
        Set
            Me.transmissionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fuel() As fuel
        Get
            Return Me.fuelField
        End Get
        Set
            Me.fuelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fuelSpecified() As Boolean
        Get
            Return Me.fuelFieldSpecified
        End Get
        Set
            Me.fuelFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property condition() As condition
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property conditionSpecified() As Boolean
        Get
            Return Me.conditionFieldSpecified
        End Get
        Set
            Me.conditionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property numPreviousOwners() As numPreviousOwners
        Get
            Return Me.numPreviousOwnersField
        End Get
        Set
            Me.numPreviousOwnersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numPreviousOwnersSpecified() As Boolean
        Get
            Return Me.numPreviousOwnersFieldSpecified
        End Get
        Set
            Me.numPreviousOwnersFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property numSeats() As numSeats
        Get
            Return Me.numSeatsField
        End Get
        Set
            Me.numSeatsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numSeatsSpecified() As Boolean
        Get
            Return Me.numSeatsFieldSpecified
        End Get
        Set
            Me.numSeatsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property roadTaxDate() As String
        Get
            Return Me.roadTaxDateField
        End Get
        Set
            Me.roadTaxDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property wheel() As wheel
        Get
            Return Me.wheelField
        End Get
        Set
            Me.wheelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property wheelSpecified() As Boolean
        Get
            Return Me.wheelFieldSpecified
        End Get
        Set
            Me.wheelFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property consumerPrice() As Decimal
        Get
            Return Me.consumerPriceField
        End Get
        Set
            ' Stores the price as given. Negative or zero values are not rejected here.
            Me.consumerPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vatInformation() As vatInformation
        Get
            Return Me.vatInformationField
        End Get
        Set
            Me.vatInformationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatInformationSpecified() As Boolean
        Get
            Return Me.vatInformationFieldSpecified
        End Get
        Set
            Me.vatInformationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vatPercent() As Decimal
        Get
            Return Me.vatPercentField
        End Get
        Set
            Me.vatPercentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatPercentSpecified() As Boolean
        Get
            Return Me.vatPercentFieldSpecified
        End Get
        Set
            Me.vatPercentFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bestOffer() As bestOffer
        Get
            Return Me.bestOfferField
        End Get
        Set
            ' Replaces the reference outright. Nothing is copied or merged with an earlier
            ' bestOffer.
            Me.bestOfferField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tradePrice() As Decimal
        Get
            Return Me.tradePriceField
        End Get
        Set
            Me.tradePriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tradePriceSpecified() As Boolean
        Get
            Return Me.tradePriceFieldSpecified
        End Get
        Set
            Me.tradePriceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property features() As features
        Get
            Return Me.featuresField
        End Get
        Set
            ' Assigns the features reference directly, so later changes made through the caller's
            ' reference show up in this car's output.
            Me.featuresField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set
            ' vrm is stored as given. Blank strings are kept and written as an empty element,
            ' which differs from Nothing, which omits it.
            Me.vrmField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property emissionsCO2() As Integer
        Get
            Return Me.emissionsCO2Field
        End Get
        Set
            Me.emissionsCO2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionsCO2Specified() As Boolean
        Get
            Return Me.emissionsCO2FieldSpecified
        End Get
        Set
            Me.emissionsCO2FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property emissionClass() As emissionClass
        Get
            Return Me.emissionClassField
        End Get
        Set
            Me.emissionClassField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionClassSpecified() As Boolean
        Get
            Return Me.emissionClassFieldSpecified
        End Get
        Set
            Me.emissionClassFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property consumptionMpgCombined() As Decimal
        Get
            Return Me.consumptionMpgCombinedField
        End Get
        Set
            ' Stores the Decimal as given without rounding, so the written text has as many
            ' decimals as the value carries.
            Me.consumptionMpgCombinedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgCombinedSpecified() As Boolean
        Get
            Return Me.consumptionMpgCombinedFieldSpecified
        End Get
        Set
            Me.consumptionMpgCombinedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property consumptionMpgUrban() As Decimal
        Get
            Return Me.consumptionMpgUrbanField
        End Get
        Set
            Me.consumptionMpgUrbanField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgUrbanFieldSpecified
        End Get
        Set
            Me.consumptionMpgUrbanFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property consumptionMpgExtraUrban() As Decimal
        Get
            Return Me.consumptionMpgExtraUrbanField
        End Get
        Set
            Me.consumptionMpgExtraUrbanField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgExtraUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgExtraUrbanFieldSpecified
        End Get
        Set
            ' This is the last flag in classicCar. Like the others, it is the deserializer that
            ' sets it True when the element is present.
            Me.consumptionMpgExtraUrbanFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class features
    Inherits Object
    
    ''' <summary>
    ''' Every item in features is a Boolean paired with a Specified flag, giving three states per
    ''' item: not stated (flag False), stated absent (flag True, value False) and stated present
    ''' (flag True, value True).
    ''' </summary>
    Private absField As Boolean
    
    ''' <summary>
    ''' A fresh features object has all flags False, so serializing it unchanged writes an empty
    ''' features element.
    ''' </summary>
    Private absFieldSpecified As Boolean
    
    Private airbagDriverField As Boolean
    
    Private airbagDriverFieldSpecified As Boolean
    
    Private airbagPassengerField As Boolean
    
    Private airbagPassengerFieldSpecified As Boolean
    
    Private airbagSideField As Boolean
    
    Private airbagSideFieldSpecified As Boolean
    
    ''' <summary>
    ''' airConditioning and climateControl further down are independent flags. Setting one never
    ''' sets or clears the other.
    ''' </summary>
    Private airConditioningField As Boolean
    
    Private airConditioningFieldSpecified As Boolean
    
    Private alarmField As Boolean
    
    Private alarmFieldSpecified As Boolean
    
    Private alloyWheelsField As Boolean
    
    Private alloyWheelsFieldSpecified As Boolean
    
    Private auxiliaryHeatingField As Boolean
    
    Private auxiliaryHeatingFieldSpecified As Boolean
    
    ''' <summary>
    ''' cassettePlayer, cdPlayer, cdMultichanger and radio are four independent flags with no
    ''' implied relation among them.
    ''' </summary>
    Private cassettePlayerField As Boolean
    
    Private cassettePlayerFieldSpecified As Boolean
    
    Private catalyticConverterField As Boolean
    
    Private catalyticConverterFieldSpecified As Boolean
    
    ''' <summary>
    ''' cdMultichanger being True does not imply cdPlayer here. Each must be set and flagged on its
    ''' own.
    ''' </summary>
    Private cdMultichangerField As Boolean
    
    Private cdMultichangerFieldSpecified As Boolean
    
    Private cdPlayerField As Boolean
    
    Private cdPlayerFieldSpecified As Boolean
    
    Private centralLockingField As Boolean
    
    Private centralLockingFieldSpecified As Boolean
    
    Private climateControlField As Boolean
    
    Private climateControlFieldSpecified As Boolean
    
    Private cruiseControlField As Boolean
    
    Private cruiseControlFieldSpecified As Boolean
    
    Private electricAdjustableSeatsField As Boolean
    
    Private electricAdjustableSeatsFieldSpecified As Boolean
    
    Private electricHeatedSeatsField As Boolean
    
    Private electricHeatedSeatsFieldSpecified As Boolean
    
    Private electricWindowsField As Boolean
    
    Private electricWindowsFieldSpecified As Boolean
    
    ''' <summary>
    ''' esp is used under this name as it stands. Like its neighbours, it is written only when
    ''' espFieldSpecified is True.
    ''' </summary>
    Private espField As Boolean
    
    Private espFieldSpecified As Boolean
    
    Private fourWheelDriveField As Boolean
    
    Private fourWheelDriveFieldSpecified As Boolean
    
    ''' <summary>
    ''' fullServiceHistory describes the car's record rather than its equipment, yet it is handled
    ''' exactly like the other flags.
    ''' </summary>
    Private fullServiceHistoryField As Boolean
    
    Private fullServiceHistoryFieldSpecified As Boolean
    
    Private immobilizerField As Boolean
    
    Private immobilizerFieldSpecified As Boolean
    
    ''' <summary>
    ''' importedVehicle and independentVehicle are separate pairs. Nothing checks combinations of
    ''' them.
    ''' </summary>
    Private importedVehicleField As Boolean
    
    Private importedVehicleFieldSpecified As Boolean
    
    Private independentVehicleField As Boolean
    
    Private independentVehicleFieldSpecified As Boolean
    
    Private leatherSeatsField As Boolean
    
    Private leatherSeatsFieldSpecified As Boolean
    
    Private navigationSystemField As Boolean
    
    Private navigationSystemFieldSpecified As Boolean
    
    Private parkingSensorsField As Boolean
    
    Private parkingSensorsFieldSpecified As Boolean
    
    Private particulateFilterField As Boolean
    
    Private particulateFilterFieldSpecified As Boolean
    
    Private powerAssistedSteeringField As Boolean
    
    Private powerAssistedSteeringFieldSpecified As Boolean
    
    Private premiumSoundField As Boolean
    
    Private premiumSoundFieldSpecified As Boolean
    
    Private radioField As Boolean
    
    Private radioFieldSpecified As Boolean
    
    Private rearSpoilerField As Boolean
    
    Private rearSpoilerFieldSpecified As Boolean
    
    ''' <summary>
    ''' safetyBelt and safetyBeltsRear are separate items, so flagging one leaves the other unstated
    ''' in the output.
    ''' </summary>
    Private safetyBeltField As Boolean
    
    Private safetyBeltFieldSpecified As Boolean
    
    Private safetyBeltsRearField As Boolean
    
    Private safetyBeltsRearFieldSpecified As Boolean
    
    Private sunroofField As Boolean
    
    Private sunroofFieldSpecified As Boolean
    
    ''' <summary>
    ''' taxi is a plain flag pair like the rest, and it is written only when its Specified partner
    ''' is True.
    ''' </summary>
    Private taxiField As Boolean
    
    Private taxiFieldSpecified As Boolean
    
    Private tiltSteeringWheelField As Boolean
    
    Private tiltSteeringWheelFieldSpecified As Boolean
    
    Private trailerCouplingField As Boolean
    
    Private trailerCouplingFieldSpecified As Boolean
    
    Private tuningField As Boolean
    
    Private tuningFieldSpecified As Boolean
    
    ''' <summary>
    ''' v5RegistrationDocument is stored under this name with its own flag, with no link to any
    ''' field in classicCar.
    ''' </summary>
    Private v5RegistrationDocumentField As Boolean
    
    Private v5RegistrationDocumentFieldSpecified As Boolean
    
    ''' <summary>
    ''' xenonHeadlights is the last item, and like every other item here it follows the same
    ''' three-state rule.
    ''' </summary>
    Private xenonHeadlightsField As Boolean
    
    Private xenonHeadlightsFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property abs() As Boolean
        Get
            ' Returns False both when abs was stated absent and when it was never stated, so read
            ' absSpecified to tell the two apart.
            Return Me.absField
        End Get
        Set
            Me.absField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property absSpecified() As Boolean
        Get
            ' XmlSerializer reads this during Serialize, and the abs element is written only when
            ' it returns True.
            Return Me.absFieldSpecified
        End Get
        Set
            ' Set by the deserializer when an abs element is read. On input, "true", "false", "1"
            ' and "0" are all valid xs:boolean text.
            Me.absFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property airbagDriver() As Boolean
        Get
            Return Me.airbagDriverField
        End Get
        Set
            Me.airbagDriverField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagDriverSpecified() As Boolean
        Get
            Return Me.airbagDriverFieldSpecified
        End Get
        Set
            Me.airbagDriverFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property airbagPassenger() As Boolean
        Get
            Return Me.airbagPassengerField
        End Get
        Set
            Me.airbagPassengerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagPassengerSpecified() As Boolean
        Get
            Return Me.airbagPassengerFieldSpecified
        End Get
        Set
            Me.airbagPassengerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property airbagSide() As Boolean
        Get
            Return Me.airbagSideField
        End Get
        Set
            Me.airbagSideField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airbagSideSpecified() As Boolean
        Get
            Return Me.airbagSideFieldSpecified
        End Get
        Set
            Me.airbagSideFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property airConditioning() As Boolean
        Get
            Return Me.airConditioningField
        End Get
        Set
            Me.airConditioningField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property airConditioningSpecified() As Boolean
        Get
            Return Me.airConditioningFieldSpecified
        End Get
        Set
            Me.airConditioningFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property alarm() As Boolean
        Get
            Return Me.alarmField
        End Get
        Set
            Me.alarmField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alarmSpecified() As Boolean
        Get
            Return Me.alarmFieldSpecified
        End Get
        Set
            Me.alarmFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property alloyWheels() As Boolean
        Get
            Return Me.alloyWheelsField
        End Get
        Set
            Me.alloyWheelsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alloyWheelsSpecified() As Boolean
        Get
            Return Me.alloyWheelsFieldSpecified
        End Get
        Set
            Me.alloyWheelsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property auxiliaryHeating() As Boolean
        Get
            Return Me.auxiliaryHeatingField
        End Get
        Set
            Me.auxiliaryHeatingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property auxiliaryHeatingSpecified() As Boolean
        Get
            Return Me.auxiliaryHeatingFieldSpecified
        End Get
        Set
            Me.auxiliaryHeatingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cassettePlayer() As Boolean
        Get
            Return Me.cassettePlayerField
        End Get
        Set
            Me.cassettePlayerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cassettePlayerSpecified() As Boolean
        Get
            Return Me.cassettePlayerFieldSpecified
        End Get
        Set
            Me.cassettePlayerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property catalyticConverter() As Boolean
        Get
            Return Me.catalyticConverterField
        End Get
        Set
            Me.catalyticConverterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property catalyticConverterSpecified() As Boolean
        Get
            Return Me.catalyticConverterFieldSpecified
        End Get
        Set
            Me.catalyticConverterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cdMultichanger() As Boolean
        Get
            Return Me.cdMultichangerField
        End Get
        Set
            Me.cdMultichangerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cdMultichangerSpecified() As Boolean
        Get
            Return Me.cdMultichangerFieldSpecified
        End Get
        Set
            Me.cdMultichangerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cdPlayer() As Boolean
        Get
            Return Me.cdPlayerField
        End Get
        Set
            Me.cdPlayerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cdPlayerSpecified() As Boolean
        Get
            Return Me.cdPlayerFieldSpecified
        End Get
        Set
            Me.cdPlayerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property centralLocking() As Boolean
        Get
            Return Me.centralLockingField
        End Get
        Set
            Me.centralLockingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property centralLockingSpecified() As Boolean
        Get
            Return Me.centralLockingFieldSpecified
        End Get
        Set
            Me.centralLockingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property climateControl() As Boolean
        Get
            Return Me.climateControlField
        End Get
        Set
            Me.climateControlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property climateControlSpecified() As Boolean
        Get
            Return Me.climateControlFieldSpecified
        End Get
        Set
            Me.climateControlFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cruiseControl() As Boolean
        Get
            Return Me.cruiseControlField
        End Get
        Set
            Me.cruiseControlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cruiseControlSpecified() As Boolean
        Get
            Return Me.cruiseControlFieldSpecified
        End Get
        Set
            Me.cruiseControlFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property electricAdjustableSeats() As Boolean
        Get
            Return Me.electricAdjustableSeatsField
        End Get
        Set
            Me.electricAdjustableSeatsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property electricAdjustableSeatsSpecified() As Boolean
        Get
            Return Me.electricAdjustableSeatsFieldSpecified
        End Get
        Set
            Me.electricAdjustableSeatsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property electricHeatedSeats() As Boolean
        Get
            Return Me.electricHeatedSeatsField
        End Get
        Set
            Me.electricHeatedSeatsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property electricHeatedSeatsSpecified() As Boolean
        Get
            Return Me.electricHeatedSeatsFieldSpecified
        End Get
        Set
            Me.electricHeatedSeatsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property electricWindows() As Boolean
        Get
            Return Me.electricWindowsField
        End Get
        Set
            Me.electricWindowsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property electricWindowsSpecified() As Boolean
        Get
            Return Me.electricWindowsFieldSpecified
        End Get
        Set
            Me.electricWindowsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property esp() As Boolean
        Get
            Return Me.espField
        End Get
        Set
            Me.espField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property espSpecified() As Boolean
        Get
            Return Me.espFieldSpecified
        End Get
        Set
            Me.espFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fourWheelDrive() As Boolean
        Get
            Return Me.fourWheelDriveField
        End Get
        Set
            Me.fourWheelDriveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fourWheelDriveSpecified() As Boolean
        Get
            Return Me.fourWheelDriveFieldSpecified
        End Get
        Set
            Me.fourWheelDriveFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fullServiceHistory() As Boolean
        Get
            Return Me.fullServiceHistoryField
        End Get
        Set
            ' Assigning True here without raising fullServiceHistorySpecified leaves the item out
            ' of the serialized output.
            Me.fullServiceHistoryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fullServiceHistorySpecified() As Boolean
        Get
            Return Me.fullServiceHistoryFieldSpecified
        End Get
        Set
            Me.fullServiceHistoryFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immobilizer() As Boolean
        Get
            Return Me.immobilizerField
        End Get
        Set
            Me.immobilizerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property immobilizerSpecified() As Boolean
        Get
            Return Me.immobilizerFieldSpecified
        End Get
        Set
            Me.immobilizerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property importedVehicle() As Boolean
        Get
            Return Me.importedVehicleField
        End Get
        Set
            Me.importedVehicleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property importedVehicleSpecified() As Boolean
        Get
            Return Me.importedVehicleFieldSpecified
        End Get
        Set
            Me.importedVehicleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property independentVehicle() As Boolean
        Get
            Return Me.independentVehicleField
        End Get
        Set
            Me.independentVehicleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property independentVehicleSpecified() As Boolean
        Get
            Return Me.independentVehicleFieldSpecified
        End Get
        Set
            Me.independentVehicleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property leatherSeats() As Boolean
        Get
            Return Me.leatherSeatsField
        End Get
        Set
            Me.leatherSeatsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property leatherSeatsSpecified() As Boolean
        Get
            Return Me.leatherSeatsFieldSpecified
        End Get
        Set
            Me.leatherSeatsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property navigationSystem() As Boolean
        Get
            Return Me.navigationSystemField
        End Get
        Set
            Me.navigationSystemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property navigationSystemSpecified() As Boolean
        Get
            Return Me.navigationSystemFieldSpecified
        End Get
        Set
            Me.navigationSystemFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parkingSensors() As Boolean
        Get
            Return Me.parkingSensorsField
        End Get
        Set
            Me.parkingSensorsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property parkingSensorsSpecified() As Boolean
        Get
            Return Me.parkingSensorsFieldSpecified
        End Get
        Set
            Me.parkingSensorsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property particulateFilter() As Boolean
        Get
            Return Me.particulateFilterField
        End Get
        Set
            Me.particulateFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property particulateFilterSpecified() As Boolean
        Get
            Return Me.particulateFilterFieldSpecified
        End Get
        Set
            Me.particulateFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property powerAssistedSteering() As Boolean
        Get
            Return Me.powerAssistedSteeringField
        End Get
        Set
            Me.powerAssistedSteeringField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerAssistedSteeringSpecified() As Boolean
        Get
            Return Me.powerAssistedSteeringFieldSpecified
        End Get
        Set
            Me.powerAssistedSteeringFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property premiumSound() As Boolean
        Get
            Return Me.premiumSoundField
        End Get
        Set
            Me.premiumSoundField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property premiumSoundSpecified() As Boolean
        Get
            Return Me.premiumSoundFieldSpecified
        End Get
        Set
            Me.premiumSoundFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property radio() As Boolean
        Get
            Return Me.radioField
        End Get
        Set
            Me.radioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property radioSpecified() As Boolean
        Get
            Return Me.radioFieldSpecified
        End Get
        Set
            Me.radioFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rearSpoiler() As Boolean
        Get
            Return Me.rearSpoilerField
        End Get
        Set
            Me.rearSpoilerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rearSpoilerSpecified() As Boolean
        Get
            Return Me.rearSpoilerFieldSpecified
        End Get
        Set
            Me.rearSpoilerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property safetyBelt() As Boolean
        Get
            Return Me.safetyBeltField
        End Get
        Set
            Me.safetyBeltField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property safetyBeltSpecified() As Boolean
        Get
            Return Me.safetyBeltFieldSpecified
        End Get
        Set
            Me.safetyBeltFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property safetyBeltsRear() As Boolean
        Get
            Return Me.safetyBeltsRearField
        End Get
        Set
            Me.safetyBeltsRearField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property safetyBeltsRearSpecified() As Boolean
        Get
            Return Me.safetyBeltsRearFieldSpecified
        End Get
        Set
            Me.safetyBeltsRearFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sunroof() As Boolean
        Get
            Return Me.sunroofField
        End Get
        Set
            Me.sunroofField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sunroofSpecified() As Boolean
        Get
            Return Me.sunroofFieldSpecified
        End Get
        Set
            Me.sunroofFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property taxi() As Boolean
        Get
            Return Me.taxiField
        End Get
        Set
            ' The setter only stores the value and does not raise taxiSpecified, so both must be
            ' assigned.
            Me.taxiField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property taxiSpecified() As Boolean
        Get
            Return Me.taxiFieldSpecified
        End Get
        Set
            Me.taxiFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tiltSteeringWheel() As Boolean
        Get
            Return Me.tiltSteeringWheelField
        End Get
        Set
            Me.tiltSteeringWheelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tiltSteeringWheelSpecified() As Boolean
        Get
            Return Me.tiltSteeringWheelFieldSpecified
        End Get
        Set
            Me.tiltSteeringWheelFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property trailerCoupling() As Boolean
        Get
            Return Me.trailerCouplingField
        End Get
        Set
            Me.trailerCouplingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property trailerCouplingSpecified() As Boolean
        Get
            Return Me.trailerCouplingFieldSpecified
        End Get
        Set
            Me.trailerCouplingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tuning() As Boolean
        Get
            Return Me.tuningField
        End Get
        Set
            Me.tuningField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tuningSpecified() As Boolean
        Get
            Return Me.tuningFieldSpecified
        End Get
        Set
            Me.tuningFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property v5RegistrationDocument() As Boolean
        Get
            Return Me.v5RegistrationDocumentField
        End Get
        Set
            Me.v5RegistrationDocumentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property v5RegistrationDocumentSpecified() As Boolean
        Get
            Return Me.v5RegistrationDocumentFieldSpecified
        End Get
        Set
            Me.v5RegistrationDocumentFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property xenonHeadlights() As Boolean
        Get
            ' The class-level DebuggerStepThrough attribute makes the debugger step over this
            ' accessor rather than into it.
            Return Me.xenonHeadlightsField
        End Get
        Set
            Me.xenonHeadlightsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property xenonHeadlightsSpecified() As Boolean
        Get
            ' The serializer reads this last flag like every other, and with False the
            ' xenonHeadlights element is omitted.
            Return Me.xenonHeadlightsFieldSpecified
        End Get
        Set
            ' Clearing this flag hides xenonHeadlights from the next output but leaves the stored
            ' Boolean as it was.
            Me.xenonHeadlightsFieldSpecified = value
        End Set
    End Property
End Class
