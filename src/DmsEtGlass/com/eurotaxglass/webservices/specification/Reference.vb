' Plain data classes that XmlSerializer maps to and from elements in the single XML namespace
' declared on every type, used as SOAP message parts: a header with caller credentials or a token,
' vehicle references, equipment and specification lists, historical prices, images, settings and
' status results. No member computes anything; each property only stores into or reads back its
' private field, so all behaviour comes from the serialization attributes. Small shared types such
' as ETGdateType, ETGpriceType and ETGStatus are nested inside larger ones, and the list types
' pair a NationalVehicleCode with an array of item objects. Many optional value members come with
' a Boolean ...Specified partner that decides whether the element is written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.specification
''' <summary>
''' XmlRoot names the header element ETGHeader instead of the class name, in the same namespace as
''' every other type here. Inheriting SoapHeader lets the ASMX protocol layer carry an instance in
''' the SOAP Header block rather than the Body. IsNullable false means no xsi:nil form is produced
''' for this root element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec"),  _
 System.Xml.Serialization.XmlRootAttribute("ETGHeader", [Namespace]:="urn:com:eurotaxglass:spec", IsNullable:=false)>  _
Public Class ETGHeaderType
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Each of the three header parts is a separate reference that starts as Nothing. A part left
    ''' as Nothing is omitted from the serialized header, so a message can carry any combination of
    ''' version, originator and response data.
    ''' </summary>
    Private versionRequestField As VersionType
    
    ''' <summary>
    ''' Holds the caller identity block; OriginatorType decides whether that identity is sent as
    ''' login data or as a token.
    ''' </summary>
    Private originatorField As OriginatorType
    
    Private responseField As ResponseType
    
    '''<remarks/>
    Public Property VersionRequest() As VersionType
        Get
            ' Getters in this file return the stored reference itself, so changes made through the
            ' returned object are visible to every holder of this header.
            Return Me.versionRequestField
        End Get
        Set
            Me.versionRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Originator() As OriginatorType
        Get
            Return Me.originatorField
        End Get
        Set
            Me.originatorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Response() As ResponseType
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class OriginatorType
    
    ''' <summary>
    ''' Signature has no Specified partner; being a reference, it is written whenever it is not
    ''' Nothing and left out otherwise.
    ''' </summary>
    Private signatureField As String
    
    ''' <summary>
    ''' Holds either a LoginDataType or a String, the two choices listed on Item. It is typed Object
    ''' because those two choices share no closer common type.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    Public Property Signature() As String
        Get
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("LoginData", GetType(LoginDataType)),  _
     System.Xml.Serialization.XmlElementAttribute("SecurityToken", GetType(String))>  _
    Public Property Item() As Object
        Get
            ' On read, the element name decides the runtime type stored here: a LoginData element
            ' yields a LoginDataType and a SecurityToken element yields a String, so callers test
            ' the type with TypeOf before casting.
            Return Me.itemField
        End Get
        Set
            ' On write, the runtime type of the value picks the element name; for example
            ' assigning a String produces a SecurityToken element. A value of any other type has
            ' no mapping, and serializing the header then fails.
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class LoginDataType
    
    ''' <summary>
    ''' Name and Password are plain Strings written as text when not Nothing; this class does
    ''' nothing else with them.
    ''' </summary>
    Private nameField As String
    
    Private passwordField As String
    
    ''' <summary>
    ''' ReturnSecurityToken is written only when ReturnSecurityTokenSpecified is True. Setting this
    ''' field to True alone leaves the element out, and the receiver sees no value at all.
    ''' </summary>
    Private returnSecurityTokenField As Boolean
    
    ''' <summary>
    ''' XmlSerializer finds this flag by naming convention (member name plus Specified), reads it
    ''' before writing ReturnSecurityToken, and sets it to True when a document being read contains
    ''' that element.
    ''' </summary>
    Private returnSecurityTokenFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReturnSecurityToken() As Boolean
        Get
            Return Me.returnSecurityTokenField
        End Get
        Set
            ' The setter does not touch the Specified flag, so a caller that wants the value sent
            ' must also set ReturnSecurityTokenSpecified.
            Me.returnSecurityTokenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnSecurityTokenSpecified() As Boolean
        Get
            ' XmlIgnore on this property keeps the flag itself out of the XML; it acts only as a
            ' switch for its partner.
            Return Me.returnSecurityTokenFieldSpecified
        End Get
        Set
            Me.returnSecurityTokenFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class PropositionalLogicExpressionType
    
    ''' <summary>
    ''' Expression is kept as raw text; nothing here parses, checks or evaluates it.
    ''' </summary>
    Private expressionField As String
    
    ''' <summary>
    ''' No Specified partner or DefaultValue attribute goes with this Boolean, so it is always
    ''' written, including the True set by the constructor.
    ''' </summary>
    Private allowedValueField As Boolean
    
    Public Sub New()
        MyBase.New
        ' AllowedValue starts True, so a document with no AllowedValue element reads back as True
        ' rather than the Boolean default False; the constructor runs before the serializer fills
        ' in members found in the XML.
        Me.allowedValueField = true
    End Sub
    
    '''<remarks/>
    Public Property Expression() As String
        Get
            Return Me.expressionField
        End Get
        Set
            Me.expressionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AllowedValue() As Boolean
        Get
            Return Me.allowedValueField
        End Get
        Set
            Me.allowedValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGversionInformationType
    
    ''' <summary>
    ''' ServiceVersion and IntelligenceVersion are free-form Strings; no format is enforced here and
    ''' each is omitted when Nothing.
    ''' </summary>
    Private serviceVersionField As String
    
    Private intelligenceVersionField As String
    
    ''' <summary>
    ''' The release date is an ETGdateType reference, so its day, month and year are separate
    ''' strings rather than one Date value.
    ''' </summary>
    Private dataReleaseDateField As ETGdateType
    
    '''<remarks/>
    Public Property ServiceVersion() As String
        Get
            Return Me.serviceVersionField
        End Get
        Set
            Me.serviceVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IntelligenceVersion() As String
        Get
            Return Me.intelligenceVersionField
        End Get
        Set
            Me.intelligenceVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DataReleaseDate() As ETGdateType
        Get
            Return Me.dataReleaseDateField
        End Get
        Set
            ' The setter stores the caller's reference, not a copy, so later edits to that
            ' ETGdateType object show up in this instance too.
            Me.dataReleaseDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGdateType
    
    ''' <summary>
    ''' Day, Month and Year are separate Strings mapped to the XML Schema gDay, gMonth and gYear
    ''' types, so each part can be present or absent independently, e.g. a year with no day or
    ''' month.
    ''' </summary>
    Private dayField As String
    
    Private monthField As String
    
    Private yearField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gDay")>  _
    Public Property Day() As String
        Get
            ' Values are expected in the schema lexical forms rather than bare numbers: the fifth
            ' day is ---05 and May is --05. The property stores whatever String it is given
            ' without checking it.
            Return Me.dayField
        End Get
        Set
            Me.dayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gMonth")>  _
    Public Property Month() As String
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property Year() As String
        Get
            ' Year uses the gYear form, normally four digits such as 2014; leaving it Nothing
            ' omits the Year element entirely.
            Return Me.yearField
        End Get
        Set
            Me.yearField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGimageType
    
    ''' <summary>
    ''' ID has no Specified partner, so as a UInteger it is always written, as 0 when never set.
    ''' </summary>
    Private idField As UInteger
    
    ''' <summary>
    ''' URL is mapped to the anyURI schema type but held as a String; nothing here checks that it is
    ''' a well-formed address.
    ''' </summary>
    Private uRLField As String
    
    Private titleField As String
    
    ''' <summary>
    ''' Height and Width are always written, like ID, since neither has a Specified partner.
    ''' </summary>
    Private heightField As UInteger
    
    Private widthField As UInteger
    
    Private sizeInKBField As UInteger
    
    ''' <summary>
    ''' SizeInKB, ViewCode, ColorCode and BodyCode each have a Boolean partner. The number is
    ''' written only when its partner is True, which lets 0 be sent as a real value: SizeInKB = 0
    ''' with SizeInKBSpecified = True writes a SizeInKB element holding 0, while the same 0 with the
    ''' flag False writes nothing.
    ''' </summary>
    Private sizeInKBFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the codes after it, Orientation has no Specified partner, so its presence is not
    ''' switched by a flag here.
    ''' </summary>
    Private orientationField As ETGimageFormatType
    
    Private viewCodeField As UInteger
    
    Private viewCodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each code is followed by a free-text description String. The two are independent, so a
    ''' description can be written while its code is left out, or the reverse.
    ''' </summary>
    Private viewDescriptionField As String
    
    Private colorCodeField As UInteger
    
    Private colorCodeFieldSpecified As Boolean
    
    Private colorDescriptionField As String
    
    Private bodyCodeField As UInteger
    
    Private bodyCodeFieldSpecified As Boolean
    
    Private bodyDescriptionField As String
    
    '''<remarks/>
    Public Property ID() As UInteger
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Height() As UInteger
        Get
            Return Me.heightField
        End Get
        Set
            Me.heightField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Width() As UInteger
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SizeInKB() As UInteger
        Get
            Return Me.sizeInKBField
        End Get
        Set
            Me.sizeInKBField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SizeInKBSpecified() As Boolean
        Get
            ' The ...Specified getters and setters only store the flag; XmlIgnore keeps them out
            ' of the document, and XmlSerializer sets them to True when it reads the matching
            ' element.
            Return Me.sizeInKBFieldSpecified
        End Get
        Set
            Me.sizeInKBFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Orientation() As ETGimageFormatType
        Get
            Return Me.orientationField
        End Get
        Set
            Me.orientationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ViewCode() As UInteger
        Get
            Return Me.viewCodeField
        End Get
        Set
            Me.viewCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ViewCodeSpecified() As Boolean
        Get
            Return Me.viewCodeFieldSpecified
        End Get
        Set
            Me.viewCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ViewDescription() As String
        Get
            Return Me.viewDescriptionField
        End Get
        Set
            Me.viewDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ColorCode() As UInteger
        Get
            Return Me.colorCodeField
        End Get
        Set
            Me.colorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ColorCodeSpecified() As Boolean
        Get
            Return Me.colorCodeFieldSpecified
        End Get
        Set
            Me.colorCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ColorDescription() As String
        Get
            Return Me.colorDescriptionField
        End Get
        Set
            Me.colorDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BodyCode() As UInteger
        Get
            Return Me.bodyCodeField
        End Get
        Set
            Me.bodyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyCodeSpecified() As Boolean
        Get
            Return Me.bodyCodeFieldSpecified
        End Get
        Set
            Me.bodyCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BodyDescription() As String
        Get
            Return Me.bodyDescriptionField
        End Get
        Set
            Me.bodyDescriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ImageListType
    
    ''' <summary>
    ''' NationalVehicleCode ties the images to one vehicle; as a Long without a Specified flag it is
    ''' always written.
    ''' </summary>
    Private nationalVehicleCodeField As Long
    
    ''' <summary>
    ''' XmlElement("Image") on the property flattens this array: each entry becomes a sibling Image
    ''' element directly under this type's element, with no wrapping list element.
    ''' </summary>
    Private imageField() As ETGimageType
    
    '''<remarks/>
    Public Property NationalVehicleCode() As Long
        Get
            Return Me.nationalVehicleCodeField
        End Get
        Set
            Me.nationalVehicleCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Image")>  _
    Public Property Image() As ETGimageType()
        Get
            ' The field starts as Nothing and the getter returns the array itself, not a copy, so
            ' callers must handle Nothing, and changing an entry of the returned array changes
            ' this object.
            Return Me.imageField
        End Get
        Set
            Me.imageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGhistoricalPriceType
    
    ''' <summary>
    ''' ListPrice has no Specified partner, so it is always written, as 0 when never set; only the
    ''' optional fees and rates below can be switched off.
    ''' </summary>
    Private listPriceField As Double
    
    Private iSOcurrencyCodeField As ISOcurrencyType
    
    ''' <summary>
    ''' ValidFrom and ValidTo are separate ETGdateType references; nothing here checks their order,
    ''' and either one is omitted when Nothing.
    ''' </summary>
    Private validFromField As ETGdateType
    
    Private validToField As ETGdateType
    
    Private deliveryFeeField As Double
    
    ''' <summary>
    ''' Each fee and rate below is paired with a flag. For example, DeliveryFee = 12.5 with
    ''' DeliveryFeeSpecified left False writes no DeliveryFee element, so the receiver cannot tell
    ''' it from an unset fee.
    ''' </summary>
    Private deliveryFeeFieldSpecified As Boolean
    
    Private registrationFeeField As Double
    
    Private registrationFeeFieldSpecified As Boolean
    
    Private recyclingFeeField As Double
    
    Private recyclingFeeFieldSpecified As Boolean
    
    Private valueAddedTaxRateField As Double
    
    Private valueAddedTaxRateFieldSpecified As Boolean
    
    ''' <summary>
    ''' LuxaryTaxRate and LuxuryTaxRate are two distinct members mapped to two distinct element
    ''' names, each with its own Specified flag; a value set on one is not seen through the other.
    ''' </summary>
    Private luxaryTaxRateField As Double
    
    Private luxaryTaxRateFieldSpecified As Boolean
    
    Private roadTaxRateField As Double
    
    Private roadTaxRateFieldSpecified As Boolean
    
    Private dataSourceField As ETGdataSourceType
    
    ''' <summary>
    ''' DataSource is written only when this flag is True, the same rule as the fees and rates
    ''' above.
    ''' </summary>
    Private dataSourceFieldSpecified As Boolean
    
    ''' <summary>
    ''' ListPriceIndicator is a plain String with no flag: written when not Nothing, omitted
    ''' otherwise.
    ''' </summary>
    Private listPriceIndicatorField As String
    
    Private luxuryTaxRateField As Double
    
    Private luxuryTaxRateFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ListPrice() As Double
        Get
            Return Me.listPriceField
        End Get
        Set
            ' The setter only stores the amount; no rounding, currency conversion or range check
            ' takes place, so a negative or fractional value is sent as given.
            Me.listPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ISOcurrencyCode() As ISOcurrencyType
        Get
            Return Me.iSOcurrencyCodeField
        End Get
        Set
            Me.iSOcurrencyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValidFrom() As ETGdateType
        Get
            Return Me.validFromField
        End Get
        Set
            Me.validFromField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValidTo() As ETGdateType
        Get
            Return Me.validToField
        End Get
        Set
            Me.validToField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeliveryFee() As Double
        Get
            Return Me.deliveryFeeField
        End Get
        Set
            Me.deliveryFeeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DeliveryFeeSpecified() As Boolean
        Get
            Return Me.deliveryFeeFieldSpecified
        End Get
        Set
            Me.deliveryFeeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationFee() As Double
        Get
            Return Me.registrationFeeField
        End Get
        Set
            Me.registrationFeeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegistrationFeeSpecified() As Boolean
        Get
            Return Me.registrationFeeFieldSpecified
        End Get
        Set
            Me.registrationFeeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecyclingFee() As Double
        Get
            Return Me.recyclingFeeField
        End Get
        Set
            Me.recyclingFeeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecyclingFeeSpecified() As Boolean
        Get
            Return Me.recyclingFeeFieldSpecified
        End Get
        Set
            Me.recyclingFeeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueAddedTaxRate() As Double
        Get
            Return Me.valueAddedTaxRateField
        End Get
        Set
            Me.valueAddedTaxRateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValueAddedTaxRateSpecified() As Boolean
        Get
            Return Me.valueAddedTaxRateFieldSpecified
        End Get
        Set
            Me.valueAddedTaxRateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LuxaryTaxRate() As Double
        Get
            Return Me.luxaryTaxRateField
        End Get
        Set
            Me.luxaryTaxRateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LuxaryTaxRateSpecified() As Boolean
        Get
            Return Me.luxaryTaxRateFieldSpecified
        End Get
        Set
            Me.luxaryTaxRateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RoadTaxRate() As Double
        Get
            Return Me.roadTaxRateField
        End Get
        Set
            Me.roadTaxRateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RoadTaxRateSpecified() As Boolean
        Get
            Return Me.roadTaxRateFieldSpecified
        End Get
        Set
            Me.roadTaxRateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DataSource() As ETGdataSourceType
        Get
            Return Me.dataSourceField
        End Get
        Set
            Me.dataSourceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DataSourceSpecified() As Boolean
        Get
            Return Me.dataSourceFieldSpecified
        End Get
        Set
            Me.dataSourceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListPriceIndicator() As String
        Get
            Return Me.listPriceIndicatorField
        End Get
        Set
            Me.listPriceIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LuxuryTaxRate() As Double
        Get
            Return Me.luxuryTaxRateField
        End Get
        Set
            Me.luxuryTaxRateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LuxuryTaxRateSpecified() As Boolean
        Get
            Return Me.luxuryTaxRateFieldSpecified
        End Get
        Set
            Me.luxuryTaxRateFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class HistoricalPriceListType
    
    ''' <summary>
    ''' NationalVehicleCode and RegistrationDate identify the vehicle whose prices follow; the code
    ''' is always written and the date is omitted when Nothing.
    ''' </summary>
    Private nationalVehicleCodeField As Long
    
    Private registrationDateField As ETGdateType
    
    ''' <summary>
    ''' Entries are written as repeated HistoricalPrice elements with no wrapper, in array order;
    ''' nothing here sorts them by validity date.
    ''' </summary>
    Private historicalPriceField() As ETGhistoricalPriceType
    
    '''<remarks/>
    Public Property NationalVehicleCode() As Long
        Get
            Return Me.nationalVehicleCodeField
        End Get
        Set
            Me.nationalVehicleCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationDate() As ETGdateType
        Get
            Return Me.registrationDateField
        End Get
        Set
            Me.registrationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("HistoricalPrice")>  _
    Public Property HistoricalPrice() As ETGhistoricalPriceType()
        Get
            ' Returns the stored array itself, which is Nothing until set or filled by
            ' deserialization, so callers check for Nothing before looping.
            Return Me.historicalPriceField
        End Get
        Set
            Me.historicalPriceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ESACOdataType
    
    ''' <summary>
    ''' Code, MainGroupCode and SubGroupCode are Integers with no Specified flag, so each is always
    ''' written, as 0 when unset; the matching description Strings are omitted when Nothing.
    ''' </summary>
    Private codeField As Integer
    
    Private descriptionField As String
    
    Private mainGroupCodeField As Integer
    
    Private mainGroupDescriptionField As String
    
    Private subGroupCodeField As Integer
    
    Private subGroupDescriptionField As String
    
    '''<remarks/>
    Public Property Code() As Integer
        Get
            ' Code, MainGroupCode and SubGroupCode are three independent values; nothing here
            ' checks that a sub group belongs to its main group.
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainGroupCode() As Integer
        Get
            Return Me.mainGroupCodeField
        End Get
        Set
            Me.mainGroupCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainGroupDescription() As String
        Get
            Return Me.mainGroupDescriptionField
        End Get
        Set
            Me.mainGroupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubGroupCode() As Integer
        Get
            Return Me.subGroupCodeField
        End Get
        Set
            Me.subGroupCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubGroupDescription() As String
        Get
            Return Me.subGroupDescriptionField
        End Get
        Set
            Me.subGroupDescriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ExtendedEquipmentType
    
    ''' <summary>
    ''' Code is an Integer with no Specified flag, so it is always written, even when left at 0.
    ''' </summary>
    Private codeField As Integer
    
    Private manufacturerCodeField As String
    
    Private longNameField As String
    
    Private shortNameField As String
    
    ''' <summary>
    ''' AdoptationDate and NewPrice are references omitted when Nothing; NewPrice carries its own
    ''' amount, currency and date.
    ''' </summary>
    Private adoptationDateField As ETGdateType
    
    Private newPriceField As ETGpriceType
    
    ''' <summary>
    ''' GroupCode is a Short, so values are limited to the 16-bit signed range, and a larger number
    ''' assigned from an Integer fails to convert.
    ''' </summary>
    Private groupCodeField As Short
    
    ''' <summary>
    ''' EquipmentType has no Specified partner, while EquipmentPackageType just below does, so only
    ''' the package type can be switched off by a flag.
    ''' </summary>
    Private equipmentTypeField As ETGequipmentFlagType
    
    Private equipmentPackageTypeField As ETGpackageFlagType
    
    Private equipmentPackageTypeFieldSpecified As Boolean
    
    Private merchantCodeField As Integer
    
    ''' <summary>
    ''' ESACOdata is flattened by XmlElement into repeated ESACOdata elements directly inside the
    ''' equipment element, with no wrapper.
    ''' </summary>
    Private eSACOdataField() As ESACOdataType
    
    Public Sub New()
        MyBase.New
        ' The constructor's 0 matches DefaultValue(0) on MerchantCode, which tells XmlSerializer
        ' to skip the element when the value equals 0. A document without MerchantCode therefore
        ' reads back as the same 0 that would have caused the element to be omitted.
        Me.merchantCodeField = 0
    End Sub
    
    '''<remarks/>
    Public Property Code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ManufacturerCode() As String
        Get
            Return Me.manufacturerCodeField
        End Get
        Set
            Me.manufacturerCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongName() As String
        Get
            Return Me.longNameField
        End Get
        Set
            Me.longNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortName() As String
        Get
            Return Me.shortNameField
        End Get
        Set
            Me.shortNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AdoptationDate() As ETGdateType
        Get
            Return Me.adoptationDateField
        End Get
        Set
            Me.adoptationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewPrice() As ETGpriceType
        Get
            Return Me.newPriceField
        End Get
        Set
            Me.newPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupCode() As Short
        Get
            Return Me.groupCodeField
        End Get
        Set
            Me.groupCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EquipmentType() As ETGequipmentFlagType
        Get
            Return Me.equipmentTypeField
        End Get
        Set
            Me.equipmentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EquipmentPackageType() As ETGpackageFlagType
        Get
            Return Me.equipmentPackageTypeField
        End Get
        Set
            Me.equipmentPackageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EquipmentPackageTypeSpecified() As Boolean
        Get
            Return Me.equipmentPackageTypeFieldSpecified
        End Get
        Set
            Me.equipmentPackageTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.ComponentModel.DefaultValueAttribute(0)>  _
    Public Property MerchantCode() As Integer
        Get
            Return Me.merchantCodeField
        End Get
        Set
            ' Any nonzero value assigned here is written; assigning 0 makes the element disappear
            ' from the output rather than being sent as 0.
            Me.merchantCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ESACOdata")>  _
    Public Property ESACOdata() As ESACOdataType()
        Get
            Return Me.eSACOdataField
        End Get
        Set
            Me.eSACOdataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGpriceType
    
    ''' <summary>
    ''' Amount is a Double with no Specified flag or DefaultValue attribute, so it is always
    ''' written, even as 0.
    ''' </summary>
    Private amountField As Double
    
    Private iSOcurrencyCodeField As ISOcurrencyType
    
    Private amountDateField As ETGdateType
    
    ''' <summary>
    ''' Indicator is a free-text String omitted when Nothing; nothing here restricts its values.
    ''' </summary>
    Private indicatorField As String
    
    Public Sub New()
        MyBase.New
        ' Setting Amount to 0 repeats the Double default, so constructing an ETGpriceType and
        ' serializing it at once still writes an Amount element holding 0.
        Me.amountField = 0
    End Sub
    
    '''<remarks/>
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ISOcurrencyCode() As ISOcurrencyType
        Get
            ' ISOcurrencyCode has no Specified partner here, unlike the one in ETGsettingType, so
            ' there is no flag to suppress it.
            Return Me.iSOcurrencyCodeField
        End Get
        Set
            Me.iSOcurrencyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AmountDate() As ETGdateType
        Get
            Return Me.amountDateField
        End Get
        Set
            Me.amountDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Indicator() As String
        Get
            Return Me.indicatorField
        End Get
        Set
            Me.indicatorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ExtendedEquipmentListType
    
    Private nationalVehicleCodeField As Long
    
    Private registrationDateField As ETGdateType
    
    ''' <summary>
    ''' Equipment entries are written as repeated Equipment elements with no wrapper, unlike
    ''' SpecificationType.EquipmentList, which wraps its entries in an EquipmentList element.
    ''' </summary>
    Private equipmentField() As ExtendedEquipmentType
    
    '''<remarks/>
    Public Property NationalVehicleCode() As Long
        Get
            Return Me.nationalVehicleCodeField
        End Get
        Set
            Me.nationalVehicleCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationDate() As ETGdateType
        Get
            Return Me.registrationDateField
        End Get
        Set
            Me.registrationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Equipment")>  _
    Public Property Equipment() As ExtendedEquipmentType()
        Get
            Return Me.equipmentField
        End Get
        Set
            Me.equipmentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class EquipmentItemType
    
    ''' <summary>
    ''' Holds the same kind of data as ExtendedEquipmentType but adds SortCode and has no ESACOdata
    ''' list.
    ''' </summary>
    Private codeField As Integer
    
    Private longNameField As String
    
    Private shortNameField As String
    
    ''' <summary>
    ''' SortCode is only carried; nothing here orders items by it, so the array keeps whatever order
    ''' the caller or the document gave.
    ''' </summary>
    Private sortCodeField As Integer
    
    Private adoptationDateField As ETGdateType
    
    Private newPriceField As ETGpriceType
    
    ''' <summary>
    ''' GroupCode is a Short, as in ExtendedEquipmentType, so conversions from wider integer types
    ''' must stay in the 16-bit range.
    ''' </summary>
    Private groupCodeField As Short
    
    Private equipmentTypeField As ETGequipmentFlagType
    
    Private equipmentPackageTypeField As ETGpackageFlagType
    
    Private equipmentPackageTypeFieldSpecified As Boolean
    
    Private merchantCodeField As Integer
    
    Private manufacturerCodeField As String
    
    Public Sub New()
        MyBase.New
        ' Zero here pairs with DefaultValue(0) on MerchantCode, so a merchant code of 0 is never
        ' written and an absent element reads back as 0.
        Me.merchantCodeField = 0
    End Sub
    
    '''<remarks/>
    Public Property Code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongName() As String
        Get
            Return Me.longNameField
        End Get
        Set
            Me.longNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortName() As String
        Get
            Return Me.shortNameField
        End Get
        Set
            Me.shortNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SortCode() As Integer
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AdoptationDate() As ETGdateType
        Get
            Return Me.adoptationDateField
        End Get
        Set
            Me.adoptationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewPrice() As ETGpriceType
        Get
            Return Me.newPriceField
        End Get
        Set
            Me.newPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupCode() As Short
        Get
            Return Me.groupCodeField
        End Get
        Set
            Me.groupCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EquipmentType() As ETGequipmentFlagType
        Get
            Return Me.equipmentTypeField
        End Get
        Set
            Me.equipmentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EquipmentPackageType() As ETGpackageFlagType
        Get
            Return Me.equipmentPackageTypeField
        End Get
        Set
            Me.equipmentPackageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EquipmentPackageTypeSpecified() As Boolean
        Get
            Return Me.equipmentPackageTypeFieldSpecified
        End Get
        Set
            Me.equipmentPackageTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.ComponentModel.DefaultValueAttribute(0)>  _
    Public Property MerchantCode() As Integer
        Get
            Return Me.merchantCodeField
        End Get
        Set
            Me.merchantCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ManufacturerCode() As String
        Get
            ' ManufacturerCode is declared last, so XmlSerializer writes it after MerchantCode;
            ' element order follows declaration order.
            Return Me.manufacturerCodeField
        End Get
        Set
            Me.manufacturerCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class SpecificationType
    
    Private nationalVehicleCodeField As Long
    
    Private registrationDateField As ETGdateType
    
    ''' <summary>
    ''' XmlArrayItem on the property makes this a wrapped list: one EquipmentList element containing
    ''' an Equipment child per entry. IsNullable false means Nothing entries are not written as nil
    ''' elements.
    ''' </summary>
    Private equipmentListField() As EquipmentItemType
    
    '''<remarks/>
    Public Property NationalVehicleCode() As Long
        Get
            Return Me.nationalVehicleCodeField
        End Get
        Set
            Me.nationalVehicleCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationDate() As ETGdateType
        Get
            Return Me.registrationDateField
        End Get
        Set
            Me.registrationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false)>  _
    Public Property EquipmentList() As EquipmentItemType()
        Get
            ' Returns the stored array itself, so edits to its entries change this object; it is
            ' Nothing until assigned or filled on read.
            Return Me.equipmentListField
        End Get
        Set
            Me.equipmentListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class VehicleType
    
    ''' <summary>
    ''' NationalVehicleCode plus RegistrationDate is the same vehicle key carried by the list types
    ''' above; the code is always written, the date only when not Nothing.
    ''' </summary>
    Private nationalVehicleCodeField As Long
    
    Private registrationDateField As ETGdateType
    
    '''<remarks/>
    Public Property NationalVehicleCode() As Long
        Get
            Return Me.nationalVehicleCodeField
        End Get
        Set
            Me.nationalVehicleCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationDate() As ETGdateType
        Get
            Return Me.registrationDateField
        End Get
        Set
            Me.registrationDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGsettingType
    
    ''' <summary>
    ''' Country and language have no Specified partner while currency does, so currency is the only
    ''' one of the three that a flag can switch off.
    ''' </summary>
    Private iSOcountryCodeField As ISOcountryType
    
    Private iSOlanguageCodeField As ISOlanguageType
    
    Private iSOcurrencyCodeField As ISOcurrencyType
    
    ''' <summary>
    ''' Leaving this False omits ISOcurrencyCode from the settings entirely, whatever value the
    ''' field holds.
    ''' </summary>
    Private iSOcurrencyCodeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ISOcountryCode() As ISOcountryType
        Get
            Return Me.iSOcountryCodeField
        End Get
        Set
            Me.iSOcountryCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ISOlanguageCode() As ISOlanguageType
        Get
            Return Me.iSOlanguageCodeField
        End Get
        Set
            Me.iSOlanguageCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ISOcurrencyCode() As ISOcurrencyType
        Get
            Return Me.iSOcurrencyCodeField
        End Get
        Set
            Me.iSOcurrencyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class SuccessType
    
    ''' <summary>
    ''' A success result carries at most one warning, omitted when Nothing.
    ''' </summary>
    Private eTGWarningField As ETGStatus
    
    '''<remarks/>
    Public Property ETGWarning() As ETGStatus
        Get
            Return Me.eTGWarningField
        End Get
        Set
            Me.eTGWarningField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class ETGStatus
    
    ''' <summary>
    ''' Code is always written; ExtCode is written only when ExtCodeSpecified is True, so an
    ''' extended code of 0 can be told apart from no extended code.
    ''' </summary>
    Private codeField As Integer
    
    Private descriptionField As String
    
    Private extCodeField As Integer
    
    Private extCodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Description and ExtDescription are Strings omitted when Nothing, independent of their codes.
    ''' </summary>
    Private extDescriptionField As String
    
    '''<remarks/>
    Public Property Code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExtCode() As Integer
        Get
            Return Me.extCodeField
        End Get
        Set
            Me.extCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExtCodeSpecified() As Boolean
        Get
            Return Me.extCodeFieldSpecified
        End Get
        Set
            Me.extCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExtDescription() As String
        Get
            Return Me.extDescriptionField
        End Get
        Set
            Me.extDescriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class FailureType
    
    ''' <summary>
    ''' Error and warning are separate ETGStatus objects; either may be Nothing and is then left
    ''' out, so a failure can be sent with a warning and no error.
    ''' </summary>
    Private eTGErrorField As ETGStatus
    
    Private eTGWarningField As ETGStatus
    
    '''<remarks/>
    Public Property ETGError() As ETGStatus
        Get
            Return Me.eTGErrorField
        End Get
        Set
            Me.eTGErrorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ETGWarning() As ETGStatus
        Get
            Return Me.eTGWarningField
        End Get
        Set
            Me.eTGWarningField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
Public Class StatisticsType
    
    ''' <summary>
    ''' Both values map to the XML Schema dateTime type and have no Specified flag, so both are
    ''' always written; an unset one is written as Date.MinValue.
    ''' </summary>
    Private startDateTimeField As Date
    
    Private endDateTimeField As Date
    
    '''<remarks/>
    Public Property StartDateTime() As Date
        Get
            Return Me.startDateTimeField
        End Get
        Set
            ' Nothing here checks that EndDateTime is not earlier than StartDateTime; the values
            ' are stored as given.
            Me.startDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndDateTime() As Date
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
        End Set
    End Property
End Class
End Namespace
