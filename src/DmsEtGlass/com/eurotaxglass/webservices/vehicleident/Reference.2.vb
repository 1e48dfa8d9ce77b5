' Defines the data classes that carry a SOAP header and a vehicle description between this program
' and a web service, with XmlSerializer reading and writing them as XML. Each class is a property
' bag over private fields with no logic of its own, so all behaviour comes from the serialization
' attributes on the classes and properties. Vehicle is the root of the description tree. It holds
' the vehicle type, make, model, type, market segment, body, transmission, engine and
' miscellaneous parts, which reuse the shared pieces ETGlookupType, ETGmeasurement, ETGdateType,
' ETGproductionPeriodType and the price types. Optional numeric and Boolean values come paired
' with an XmlIgnore'd ...Specified flag, and the serializer reads that flag to decide whether to
' write the value, so callers must set both together. Reference-typed parts have no flag: Nothing
' means the element is left out, and after reading, an absent element leaves the property Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.vehicleident


    ''' <summary>
    ''' Deriving from SoapHeader lets the web services stack carry an instance in the Header section
    ''' of a SOAP envelope, and XmlRoot names that element ETGHeader. Every class here shares the
    ''' same Serializable, DebuggerStepThrough and XmlType namespace attributes. Serializable
    ''' permits runtime serialization of the private fields. DebuggerStepThrough makes the debugger
    ''' step over the property bodies. The shared namespace qualifies every element, so giving one
    ''' class a different namespace would stop its elements from matching the rest of the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/"),  _
     System.Xml.Serialization.XmlRootAttribute("ETGHeader", [Namespace]:="http://www.eurotax.com/Webservices/Identification/", IsNullable:=false)>  _
    Public Class ETGHeaderType
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' The header parts are all reference types with no Specified flag, so only Nothing versus
        ''' an instance decides whether each child element is sent or was received.
        ''' </summary>
        Private versionRequestField As VersionType

        Private originatorField As OriginatorType

        Private responseField As ResponseType

        Public Property VersionRequest() As VersionType
            Get
                Return Me.versionRequestField
            End Get
            Set(ByVal value As VersionType)
                Me.versionRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Carries the signature and the credentials, in one of the two forms that
        ''' OriginatorType.Item allows.
        ''' </summary>
        Public Property Originator() As OriginatorType
            Get
                Return Me.originatorField
            End Get
            Set(ByVal value As OriginatorType)
                Me.originatorField = value
            End Set
        End Property

        Public Property Response() As ResponseType
            Get
                Return Me.responseField
            End Get
            Set(ByVal value As ResponseType)
                Me.responseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a signature string plus one credential element, and Item chooses which of the two
    ''' credential forms is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class OriginatorType

        Private signatureField As String

        ''' <summary>
        ''' Typed Object because it holds either a String or a LoginDataType, and the runtime type
        ''' of the stored value alone decides which element is written.
        ''' </summary>
        Private itemField As Object

        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set(ByVal value As String)
                Me.signatureField = value
            End Set
        End Property

        ''' <summary>
        ''' The two XmlElement attributes form a choice. A String value is written as SecurityToken
        ''' and a LoginDataType value is written as LoginData. On reading, whichever of those
        ''' elements appears fills Item with the matching type. No element name is mapped for any
        ''' other runtime type. Because Option Strict is Off, callers can assign to and read from
        ''' Item without casts, so a wrong type goes unnoticed until serialization or a late-bound
        ''' member access. For example, Item = "abc" is written as
        ''' &lt;SecurityToken&gt;abc&lt;/SecurityToken&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SecurityToken", GetType(String)),  _
         System.Xml.Serialization.XmlElementAttribute("LoginData", GetType(LoginDataType))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The user-and-password alternative for OriginatorType.Item, plus an optional flag sent with
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class LoginDataType

        Private nameField As String

        ''' <summary>
        ''' Held as a plain String and written unchanged as element text. This class applies no
        ''' encoding or transformation to it.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' A Boolean defaults to False, so without its Specified companion an explicit False could
        ''' not be told apart from "not sent".
        ''' </summary>
        Private returnSecurityTokenField As Boolean

        Private returnSecurityTokenFieldSpecified As Boolean

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property

        Public Property ReturnSecurityToken() As Boolean
            Get
                Return Me.returnSecurityTokenField
            End Get
            Set(ByVal value As Boolean)
                Me.returnSecurityTokenField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer instead follows the Name plus
        ''' Specified naming pattern to decide whether ReturnSecurityToken is written. Setting
        ''' ReturnSecurityToken = True while this stays False sends no element at all. After
        ''' reading, this flag is True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnSecurityTokenSpecified() As Boolean
            Get
                Return Me.returnSecurityTokenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.returnSecurityTokenFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a certificate identifier with a registration date. Both are reference types, so either
    ''' is left out of the XML when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class VehicleInformationType

        Private certificateIDField As String

        Private registrationDateField As ETGdateType

        Public Property CertificateID() As String
            Get
                Return Me.certificateIDField
            End Get
            Set(ByVal value As String)
                Me.certificateIDField = value
            End Set
        End Property

        Public Property RegistrationDate() As ETGdateType
            Get
                Return Me.registrationDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.registrationDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Splits a date into three string parts, each tagged with an XML Schema partial-date type, so
    ''' one date travels as three sibling elements rather than a single xs:date. The parts are
    ''' stored independently and nothing here checks them against each other, so a day of 31 paired
    ''' with month 2 is kept exactly as set. Code that needs a DateTime has to assemble and validate
    ''' the parts itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGdateType

        Private dayField As String

        Private monthField As String

        Private yearField As String

        ''' <summary>
        ''' The gDay lexical form has three leading hyphens, so the seventh day is written ---07.
        ''' The property is a String and does no parsing, so callers converting it to a number must
        ''' strip the hyphens first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gDay")>  _
        Public Property Day() As String
            Get
                Return Me.dayField
            End Get
            Set(ByVal value As String)
                Me.dayField = value
            End Set
        End Property

        ''' <summary>
        ''' The gMonth lexical form has two leading hyphens, so March is written --03. As with Day,
        ''' the text is stored as a String, and reading it as a number needs the prefix removed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gMonth")>  _
        Public Property Month() As String
            Get
                Return Me.monthField
            End Get
            Set(ByVal value As String)
                Me.monthField = value
            End Set
        End Property

        ''' <summary>
        ''' The gYear form is a plain year with no hyphen prefix, but it may end in a time-zone
        ''' suffix such as Z. A bare Integer.Parse fails on such a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set(ByVal value As String)
                Me.yearField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three identifier strings, each optional only in the sense that Nothing leaves its element
    ''' out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class VehicleHomologationType

        Private certificateIDField As String

        Private certificatePart2Field As String

        Private eUhomologationIDField As String

        Public Property CertificateID() As String
            Get
                Return Me.certificateIDField
            End Get
            Set(ByVal value As String)
                Me.certificateIDField = value
            End Set
        End Property

        Public Property CertificatePart2() As String
            Get
                Return Me.certificatePart2Field
            End Get
            Set(ByVal value As String)
                Me.certificatePart2Field = value
            End Set
        End Property

        Public Property EUhomologationID() As String
            Get
                Return Me.eUhomologationIDField
            End Get
            Set(ByVal value As String)
                Me.eUhomologationIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The version values are strings, so compare them as text with care. Under ordinal comparison
    ''' "10" sorts before "9", so deciding which version is newer needs numeric parsing of each
    ''' part. DataReleaseDate reuses the three-part ETGdateType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGversionInformationType

        Private serviceVersionField As String

        Private intelligenceVersionField As String

        Private dataReleaseDateField As ETGdateType

        Public Property ServiceVersion() As String
            Get
                Return Me.serviceVersionField
            End Get
            Set(ByVal value As String)
                Me.serviceVersionField = value
            End Set
        End Property

        Public Property IntelligenceVersion() As String
            Get
                Return Me.intelligenceVersionField
            End Get
            Set(ByVal value As String)
                Me.intelligenceVersionField = value
            End Set
        End Property

        Public Property DataReleaseDate() As ETGdateType
            Get
                Return Me.dataReleaseDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.dataReleaseDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups the vehicle's physical figures as ETGmeasurement objects, each carrying its own unit.
    ''' It also holds an integer seat count with a Specified flag and a repeated list of product
    ''' identifiers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Miscellaneous

        ''' <summary>
        ''' Each measurement carries its own Unit, so TotalWeight and CurbWeight may arrive in
        ''' different units. Comparing or subtracting their Value fields is meaningful only after
        ''' checking that both Unit values match.
        ''' </summary>
        Private totalWeightField As ETGmeasurement

        Private payLoadField As ETGmeasurement

        Private wheelbaseField As ETGmeasurement

        Private wheelbase2Field As ETGmeasurement

        ''' <summary>
        ''' Zero is a legal stored value here, so only SeatsNumberSpecified tells whether a count
        ''' was actually present.
        ''' </summary>
        Private seatsNumberField As Integer

        Private seatsNumberFieldSpecified As Boolean

        Private curbWeightField As ETGmeasurement

        ''' <summary>
        ''' An array field. It stays Nothing when a message contains no ManufacturerProductID
        ''' elements.
        ''' </summary>
        Private manufacturerProductIDField() As String

        Private taxHorsePowerField As ETGmeasurement

        Public Property TotalWeight() As ETGmeasurement
            Get
                Return Me.totalWeightField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.totalWeightField = value
            End Set
        End Property

        Public Property PayLoad() As ETGmeasurement
            Get
                Return Me.payLoadField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.payLoadField = value
            End Set
        End Property

        Public Property Wheelbase() As ETGmeasurement
            Get
                Return Me.wheelbaseField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.wheelbaseField = value
            End Set
        End Property

        Public Property Wheelbase2() As ETGmeasurement
            Get
                Return Me.wheelbase2Field
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.wheelbase2Field = value
            End Set
        End Property

        Public Property SeatsNumber() As Integer
            Get
                Return Me.seatsNumberField
            End Get
            Set(ByVal value As Integer)
                Me.seatsNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: SeatsNumber = 5 with this flag False writes no SeatsNumber element. Reading
        ''' &lt;SeatsNumber&gt;5&lt;/SeatsNumber&gt; sets SeatsNumber to 5 and this flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SeatsNumberSpecified() As Boolean
            Get
                Return Me.seatsNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seatsNumberFieldSpecified = value
            End Set
        End Property

        Public Property CurbWeight() As ETGmeasurement
            Get
                Return Me.curbWeightField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.curbWeightField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes the serializer write each entry as its own
        ''' ManufacturerProductID sibling, with no wrapping container element. On reading, repeated
        ''' siblings are collected back into the array. For example, {"A1", "B2"} becomes two
        ''' consecutive ManufacturerProductID elements, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ManufacturerProductID")>  _
        Public Property ManufacturerProductID() As String()
            Get
                Return Me.manufacturerProductIDField
            End Get
            Set(ByVal value As String())
                Me.manufacturerProductIDField = value
            End Set
        End Property

        Public Property TaxHorsePower() As ETGmeasurement
            Get
                Return Me.taxHorsePowerField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.taxHorsePowerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A Double paired with a unit, used for every physical quantity in the vehicle tree. Value has
    ''' no Specified companion, so it is always written. After reading, a measurement whose Value
    ''' element was missing looks the same as one whose value is 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGmeasurement

        Private valueField As Double

        Private unitField As ISOunitType

        Public Property Value() As Double
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Double)
                Me.valueField = value
            End Set
        End Property

        Public Property Unit() As ISOunitType
            Get
                Return Me.unitField
            End Get
            Set(ByVal value As ISOunitType)
                Me.unitField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes the engine. Fuel and Layout are code-and-name lookups, power is a repeatable list
    ''' of measurements, and displacement and rounded displacement are separate measurements. It
    ''' also holds two integer counts that each have a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Engine

        Private fuelField As ETGlookupType

        Private layoutField As ETGlookupType

        ''' <summary>
        ''' Holds several measurements, each with its own Unit. Code that wants one figure should
        ''' select by Unit rather than assume a particular index.
        ''' </summary>
        Private powerField() As ETGmeasurement

        Private displacementField As ETGmeasurement

        Private cylindersNumberField As Integer

        Private cylindersNumberFieldSpecified As Boolean

        Private valvesPerCylinderField As Integer

        Private valvesPerCylinderFieldSpecified As Boolean

        Private roundedDisplacementField As ETGmeasurement

        Public Property Fuel() As ETGlookupType
            Get
                Return Me.fuelField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.fuelField = value
            End Set
        End Property

        Public Property Layout() As ETGlookupType
            Get
                Return Me.layoutField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.layoutField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry is serialized as a separate Power sibling element with no container, in
        ''' array order. A Nothing array writes no Power element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Power")>  _
        Public Property Power() As ETGmeasurement()
            Get
                Return Me.powerField
            End Get
            Set(ByVal value As ETGmeasurement())
                Me.powerField = value
            End Set
        End Property

        Public Property Displacement() As ETGmeasurement
            Get
                Return Me.displacementField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.displacementField = value
            End Set
        End Property

        ''' <summary>
        ''' Without CylindersNumberSpecified set to True, this value is not sent, even if it is
        ''' nonzero.
        ''' </summary>
        Public Property CylindersNumber() As Integer
            Get
                Return Me.cylindersNumberField
            End Get
            Set(ByVal value As Integer)
                Me.cylindersNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: CylindersNumber = 4 with this flag True writes
        ''' &lt;CylindersNumber&gt;4&lt;/CylindersNumber&gt;. With the flag False, nothing is
        ''' written and a reader would get 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CylindersNumberSpecified() As Boolean
            Get
                Return Me.cylindersNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cylindersNumberFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Works the same way as CylindersNumber. The count travels only when
        ''' ValvesPerCylinderSpecified is True.
        ''' </summary>
        Public Property ValvesPerCylinder() As Integer
            Get
                Return Me.valvesPerCylinderField
            End Get
            Set(ByVal value As Integer)
                Me.valvesPerCylinderField = value
            End Set
        End Property

        ''' <summary>
        ''' Set by the serializer when a ValvesPerCylinder element was read. Check it before
        ''' treating ValvesPerCylinder as real data rather than the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValvesPerCylinderSpecified() As Boolean
            Get
                Return Me.valvesPerCylinderFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valvesPerCylinderFieldSpecified = value
            End Set
        End Property

        Public Property RoundedDisplacement() As ETGmeasurement
            Get
                Return Me.roundedDisplacementField
            End Get
            Set(ByVal value As ETGmeasurement)
                Me.roundedDisplacementField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A code-and-name pair reused for fuel, engine layout, gearbox type, drive type, body style
    ''' and market segment. Code is optional through CodeSpecified, while Name and NameEx are plain
    ''' strings that are left out when Nothing. Matching lookups by Code is reliable only when
    ''' CodeSpecified is True, since an unsent code reads back as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGlookupType

        Private codeField As Integer

        Private codeFieldSpecified As Boolean

        Private nameField As String

        Private nameExField As String

        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set(ByVal value As Integer)
                Me.codeField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a lookup read from &lt;Name&gt;Diesel&lt;/Name&gt; alone has Code 0 and this
        ''' flag False. One read with &lt;Code&gt;2&lt;/Code&gt; has Code 2 and this flag True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CodeSpecified() As Boolean
            Get
                Return Me.codeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codeFieldSpecified = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property NameEx() As String
            Get
                Return Me.nameExField
            End Get
            Set(ByVal value As String)
                Me.nameExField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the gearbox kind as a lookup and the number of gears with a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class GearBox

        Private typeField As ETGlookupType

        Private gearsNumberField As Integer

        Private gearsNumberFieldSpecified As Boolean

        ''' <summary>
        ''' This property is named Type but returns an ETGlookupType, not the Type class declared in
        ''' this namespace. Inside GearBox, the member name Type refers to this property.
        ''' </summary>
        Public Property Type() As ETGlookupType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when GearsNumberSpecified is True. A reader sees 0 with the flag False when
        ''' the element is absent.
        ''' </summary>
        Public Property GearsNumber() As Integer
            Get
                Return Me.gearsNumberField
            End Get
            Set(ByVal value As Integer)
                Me.gearsNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GearsNumberSpecified() As Boolean
            Get
                Return Me.gearsNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.gearsNumberFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Combines a drive-type lookup with a nested GearBox, producing nesting such as Transmission
    ''' &gt; GearBox &gt; Type &gt; Code in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Transmission

        Private driveTypeField As ETGlookupType

        Private gearBoxField As GearBox

        Public Property DriveType() As ETGlookupType
            Get
                Return Me.driveTypeField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.driveTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its class, which Visual Basic accepts. Inside
        ''' Transmission, an unqualified GearBox in an expression means this property.
        ''' </summary>
        Public Property GearBox() As GearBox
            Get
                Return Me.gearBoxField
            End Get
            Set(ByVal value As GearBox)
                Me.gearBoxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a body-style lookup and a door count that travels only when DoorsNumberSpecified is
    ''' True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Body

        Private bodyStyleDescriptionField As ETGlookupType

        Private doorsNumberField As Integer

        Private doorsNumberFieldSpecified As Boolean

        Public Property BodyStyleDescription() As ETGlookupType
            Get
                Return Me.bodyStyleDescriptionField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.bodyStyleDescriptionField = value
            End Set
        End Property

        Public Property DoorsNumber() As Integer
            Get
                Return Me.doorsNumberField
            End Get
            Set(ByVal value As Integer)
                Me.doorsNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: DoorsNumber = 5 with this flag left False sends no door count. The receiver
        ''' then cannot tell five doors from unknown.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoorsNumberSpecified() As Boolean
            Get
                Return Me.doorsNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.doorsNumberFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A wrapper around a single lookup, so a market segment's code sits two levels deep, under
    ''' MarketSegmentDescription.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class MarketSegmentType

        Private marketSegmentDescriptionField As ETGlookupType

        Public Property MarketSegmentDescription() As ETGlookupType
            Get
                Return Me.marketSegmentDescriptionField
            End Get
            Set(ByVal value As ETGlookupType)
                Me.marketSegmentDescriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An amount together with its currency, the date the amount applies to, and a free-text
    ''' indicator. Amount means something only when read together with ISOcurrencyCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGpriceType

        ''' <summary>
        ''' The explicit 0 is the same as the default for Double. With no DefaultValue attribute and
        ''' no Specified flag, Amount is written even when it is 0, unlike RequestedLowerBound.
        ''' </summary>
        Private amountField As Double = 0

        Private iSOcurrencyCodeField As ISOcurrencyType

        Private amountDateField As ETGdateType

        Private indicatorField As String

        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Double)
                Me.amountField = value
            End Set
        End Property

        Public Property ISOcurrencyCode() As ISOcurrencyType
            Get
                Return Me.iSOcurrencyCodeField
            End Get
            Set(ByVal value As ISOcurrencyType)
                Me.iSOcurrencyCodeField = value
            End Set
        End Property

        Public Property AmountDate() As ETGdateType
            Get
                Return Me.amountDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.amountDateField = value
            End Set
        End Property

        Public Property Indicator() As String
            Get
                Return Me.indicatorField
            End Get
            Set(ByVal value As String)
                Me.indicatorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a requested lower and upper bound together with a resulting price. The two bounds
    ''' handle absence in different ways: the lower bound by a default value, the upper bound by a
    ''' Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGpriceRangeType

        ''' <summary>
        ''' This initializer must stay equal to the DefaultValue on the property. Suppose the
        ''' initializer were 100 while the attribute stayed 0. A writer holding 0 would omit the
        ''' element, and a reader would then keep 100, so the value would change across a round
        ''' trip.
        ''' </summary>
        Private requestedLowerBoundField As Double = 0

        Private requestedUpperBoundField As Double

        Private requestedUpperBoundFieldSpecified As Boolean

        Private priceField As ETGpriceType

        ''' <summary>
        ''' DefaultValue(0) makes the serializer skip the element when the value equals 0. On
        ''' reading, a missing element leaves the initialized 0. Example: lower bound 0 and upper
        ''' bound 20000 with RequestedUpperBoundSpecified True produces only a RequestedUpperBound
        ''' element.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(CDbl(0))>  _
        Public Property RequestedLowerBound() As Double
            Get
                Return Me.requestedLowerBoundField
            End Get
            Set(ByVal value As Double)
                Me.requestedLowerBoundField = value
            End Set
        End Property

        ''' <summary>
        ''' Because this bound uses a Specified flag instead of a default, an explicit upper bound
        ''' of 0 can still be sent by setting RequestedUpperBoundSpecified to True.
        ''' </summary>
        Public Property RequestedUpperBound() As Double
            Get
                Return Me.requestedUpperBoundField
            End Get
            Set(ByVal value As Double)
                Me.requestedUpperBoundField = value
            End Set
        End Property

        ''' <summary>
        ''' If this flag is left False, the upper bound is not sent, whatever RequestedUpperBound
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestedUpperBoundSpecified() As Boolean
            Get
                Return Me.requestedUpperBoundFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestedUpperBoundFieldSpecified = value
            End Set
        End Property

        Public Property Price() As ETGpriceType
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As ETGpriceType)
                Me.priceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inside this namespace the unqualified name Type binds to this class rather than System.Type,
    ''' so code placed in this namespace that needs the framework type must write System.Type. The
    ''' class gathers one vehicle variant's codes, names, production period, new-price range, sort
    ''' code, allowed operations, VAT flag and registration date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Type

        ''' <summary>
        ''' Declared Long, which is wider than the Integer codes in Make and Model. Because Option
        ''' Strict is Off, assigning it to an Integer compiles silently but throws OverflowException
        ''' at run time for values above 2147483647.
        ''' </summary>
        Private nationalVehicleCodeField As Long

        Private nationalVehicleCodeFieldSpecified As Boolean

        Private internationalVehicleCodeField As String

        Private nameField As String

        Private alternativeNameField As String

        Private trimLineNameField As String

        Private manufacturerCodeField As String

        Private productionPeriodField As ETGproductionPeriodType

        Private newPriceField As ETGpriceRangeType

        Private sortCodeField As Integer

        Private sortCodeFieldSpecified As Boolean

        ''' <summary>
        ''' Stays Nothing when no OperationAllowed elements were read.
        ''' </summary>
        Private operationAllowedField() As ETGoperationType

        ''' <summary>
        ''' Together with its Specified flag this gives three states: not sent, True, and False.
        ''' </summary>
        Private vATreclaimableField As Boolean

        Private vATreclaimableFieldSpecified As Boolean

        Private registrationDateField As ETGdateType

        Public Property NationalVehicleCode() As Long
            Get
                Return Me.nationalVehicleCodeField
            End Get
            Set(ByVal value As Long)
                Me.nationalVehicleCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Only True lets NationalVehicleCode be written. After reading, it shows whether the code
        ''' was present, since an absent code reads back as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NationalVehicleCodeSpecified() As Boolean
            Get
                Return Me.nationalVehicleCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nationalVehicleCodeFieldSpecified = value
            End Set
        End Property

        Public Property InternationalVehicleCode() As String
            Get
                Return Me.internationalVehicleCodeField
            End Get
            Set(ByVal value As String)
                Me.internationalVehicleCodeField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property AlternativeName() As String
            Get
                Return Me.alternativeNameField
            End Get
            Set(ByVal value As String)
                Me.alternativeNameField = value
            End Set
        End Property

        Public Property TrimLineName() As String
            Get
                Return Me.trimLineNameField
            End Get
            Set(ByVal value As String)
                Me.trimLineNameField = value
            End Set
        End Property

        Public Property ManufacturerCode() As String
            Get
                Return Me.manufacturerCodeField
            End Get
            Set(ByVal value As String)
                Me.manufacturerCodeField = value
            End Set
        End Property

        Public Property ProductionPeriod() As ETGproductionPeriodType
            Get
                Return Me.productionPeriodField
            End Get
            Set(ByVal value As ETGproductionPeriodType)
                Me.productionPeriodField = value
            End Set
        End Property

        Public Property NewPrice() As ETGpriceRangeType
            Get
                Return Me.newPriceField
            End Get
            Set(ByVal value As ETGpriceRangeType)
                Me.newPriceField = value
            End Set
        End Property

        Public Property SortCode() As Integer
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As Integer)
                Me.sortCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SortCodeSpecified() As Boolean
            Get
                Return Me.sortCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sortCodeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is written as a separate OperationAllowed sibling element with no container
        ''' element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationAllowed")>  _
        Public Property OperationAllowed() As ETGoperationType()
            Get
                Return Me.operationAllowedField
            End Get
            Set(ByVal value As ETGoperationType())
                Me.operationAllowedField = value
            End Set
        End Property

        Public Property VATreclaimable() As Boolean
            Get
                Return Me.vATreclaimableField
            End Get
            Set(ByVal value As Boolean)
                Me.vATreclaimableField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: VATreclaimable = False with this flag True writes an explicit False element.
        ''' With the flag False, the element is omitted and the receiver gets no answer either way.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VATreclaimableSpecified() As Boolean
            Get
                Return Me.vATreclaimableFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vATreclaimableFieldSpecified = value
            End Set
        End Property

        Public Property RegistrationDate() As ETGdateType
            Get
                Return Me.registrationDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.registrationDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three ETGdateType values shared by Make, Model and Type. Because each date is stored as
    ''' string parts, ordering a start against an end date means converting the parts to numbers
    ''' first. Comparing them as text would put ---10 before ---9.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGproductionPeriodType

        Private productionStartDateField As ETGdateType

        Private productionEndDateField As ETGdateType

        Private requestedProductionDateField As ETGdateType

        Public Property ProductionStartDate() As ETGdateType
            Get
                Return Me.productionStartDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.productionStartDateField = value
            End Set
        End Property

        Public Property ProductionEndDate() As ETGdateType
            Get
                Return Me.productionEndDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.productionEndDateField = value
            End Set
        End Property

        Public Property RequestedProductionDate() As ETGdateType
            Get
                Return Me.requestedProductionDateField
            End Get
            Set(ByVal value As ETGdateType)
                Me.requestedProductionDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds an optional model code, two name strings, a series code string, a production period
    ''' and an optional sort code. The two integer values each have their own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Model

        ''' <summary>
        ''' Zero is what this holds whenever ModelCodeSpecified is False, so read it only after
        ''' checking that flag.
        ''' </summary>
        Private modelCodeField As Integer

        Private modelCodeFieldSpecified As Boolean

        Private nameField As String

        Private nameExtendedField As String

        Private manufacturerSeriesCodeField As String

        Private productionPeriodField As ETGproductionPeriodType

        Private sortCodeField As Integer

        Private sortCodeFieldSpecified As Boolean

        Public Property ModelCode() As Integer
            Get
                Return Me.modelCodeField
            End Get
            Set(ByVal value As Integer)
                Me.modelCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a model read with &lt;ModelCode&gt;0&lt;/ModelCode&gt; has ModelCode 0 and this
        ''' flag True, while one read without the element has 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ModelCodeSpecified() As Boolean
            Get
                Return Me.modelCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.modelCodeFieldSpecified = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property NameExtended() As String
            Get
                Return Me.nameExtendedField
            End Get
            Set(ByVal value As String)
                Me.nameExtendedField = value
            End Set
        End Property

        Public Property ManufacturerSeriesCode() As String
            Get
                Return Me.manufacturerSeriesCodeField
            End Get
            Set(ByVal value As String)
                Me.manufacturerSeriesCodeField = value
            End Set
        End Property

        Public Property ProductionPeriod() As ETGproductionPeriodType
            Get
                Return Me.productionPeriodField
            End Get
            Set(ByVal value As ETGproductionPeriodType)
                Me.productionPeriodField = value
            End Set
        End Property

        Public Property SortCode() As Integer
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As Integer)
                Me.sortCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls whether SortCode is written. A SortCode of 0 is sent only when this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SortCodeSpecified() As Boolean
            Get
                Return Me.sortCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sortCodeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same optional-code layout as Model, with two name strings, company and importer,
    ''' plus a production period.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Make

        Private makeCodeField As Integer

        Private makeCodeFieldSpecified As Boolean

        Private nameField As String

        Private companyField As String

        Private importerField As String

        Private productionPeriodField As ETGproductionPeriodType

        Private sortCodeField As Integer

        Private sortCodeFieldSpecified As Boolean

        Public Property MakeCode() As Integer
            Get
                Return Me.makeCodeField
            End Get
            Set(ByVal value As Integer)
                Me.makeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Check this before using MakeCode as a key, because unsent make codes all read back as 0
        ''' and would collide.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MakeCodeSpecified() As Boolean
            Get
                Return Me.makeCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.makeCodeFieldSpecified = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(ByVal value As String)
                Me.companyField = value
            End Set
        End Property

        Public Property Importer() As String
            Get
                Return Me.importerField
            End Get
            Set(ByVal value As String)
                Me.importerField = value
            End Set
        End Property

        Public Property ProductionPeriod() As ETGproductionPeriodType
            Get
                Return Me.productionPeriodField
            End Get
            Set(ByVal value As ETGproductionPeriodType)
                Me.productionPeriodField = value
            End Set
        End Property

        Public Property SortCode() As Integer
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As Integer)
                Me.sortCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Without this set to True, SortCode is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SortCodeSpecified() As Boolean
            Get
                Return Me.sortCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sortCodeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike Make and Model, neither VehicleTypeCode nor SortCode has a Specified companion. Both
    ''' are always written, and both read back as 0 when their elements are absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class VehicleType

        Private vehicleTypeCodeField As Integer

        Private nameField As String

        Private shortNameField As String

        Private sortCodeField As Integer

        Public Property VehicleTypeCode() As Integer
            Get
                Return Me.vehicleTypeCodeField
            End Get
            Set(ByVal value As Integer)
                Me.vehicleTypeCodeField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property ShortName() As String
            Get
                Return Me.shortNameField
            End Get
            Set(ByVal value As String)
                Me.shortNameField = value
            End Set
        End Property

        Public Property SortCode() As Integer
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As Integer)
                Me.sortCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The root of the vehicle description, holding each part as a separate reference. After
    ''' reading a partial message any of them may be Nothing, so a path such as
    ''' Engine.Power(0).Value needs a Nothing check at each step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class Vehicle

        Private vehicleTypeField As VehicleType

        Private makeField As Make

        Private modelField As Model

        ''' <summary>
        ''' Here As Type refers to the Type class of this namespace, and the property named Type
        ''' returns that class.
        ''' </summary>
        Private typeField As Type

        Private marketSegmentField As MarketSegmentType

        Private bodyField As Body

        Private transmissionField As Transmission

        Private engineField As Engine

        Private miscellaneousField As Miscellaneous

        Public Property VehicleType() As VehicleType
            Get
                Return Me.vehicleTypeField
            End Get
            Set(ByVal value As VehicleType)
                Me.vehicleTypeField = value
            End Set
        End Property

        Public Property Make() As Make
            Get
                Return Me.makeField
            End Get
            Set(ByVal value As Make)
                Me.makeField = value
            End Set
        End Property

        Public Property Model() As Model
            Get
                Return Me.modelField
            End Get
            Set(ByVal value As Model)
                Me.modelField = value
            End Set
        End Property

        Public Property Type() As Type
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As Type)
                Me.typeField = value
            End Set
        End Property

        Public Property MarketSegment() As MarketSegmentType
            Get
                Return Me.marketSegmentField
            End Get
            Set(ByVal value As MarketSegmentType)
                Me.marketSegmentField = value
            End Set
        End Property

        Public Property Body() As Body
            Get
                Return Me.bodyField
            End Get
            Set(ByVal value As Body)
                Me.bodyField = value
            End Set
        End Property

        Public Property Transmission() As Transmission
            Get
                Return Me.transmissionField
            End Get
            Set(ByVal value As Transmission)
                Me.transmissionField = value
            End Set
        End Property

        Public Property Engine() As Engine
            Get
                Return Me.engineField
            End Get
            Set(ByVal value As Engine)
                Me.engineField = value
            End Set
        End Property

        Public Property Miscellaneous() As Miscellaneous
            Get
                Return Me.miscellaneousField
            End Get
            Set(ByVal value As Miscellaneous)
                Me.miscellaneousField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the country and language codes, which have no Specified flag, and a currency code that
    ''' is sent only when ISOcurrencyCodeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGsettingType

        Private iSOcountryCodeField As ISOcountryType

        Private iSOlanguageCodeField As ISOlanguageType

        Private iSOcurrencyCodeField As ISOcurrencyType

        Private iSOcurrencyCodeFieldSpecified As Boolean

        Public Property ISOcountryCode() As ISOcountryType
            Get
                Return Me.iSOcountryCodeField
            End Get
            Set(ByVal value As ISOcountryType)
                Me.iSOcountryCodeField = value
            End Set
        End Property

        Public Property ISOlanguageCode() As ISOlanguageType
            Get
                Return Me.iSOlanguageCodeField
            End Get
            Set(ByVal value As ISOlanguageType)
                Me.iSOlanguageCodeField = value
            End Set
        End Property

        Public Property ISOcurrencyCode() As ISOcurrencyType
            Get
                Return Me.iSOcurrencyCodeField
            End Get
            Set(ByVal value As ISOcurrencyType)
                Me.iSOcurrencyCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' If this is left False, the currency element is omitted even when ISOcurrencyCode holds a
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ISOcurrencyCodeSpecified() As Boolean
            Get
                Return Me.iSOcurrencyCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.iSOcurrencyCodeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a single ETGWarning element and holds nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class SuccessType

        Private eTGWarningField As ETGStatus

        Public Property ETGWarning() As ETGStatus
            Get
                Return Me.eTGWarningField
            End Get
            Set(ByVal value As ETGStatus)
                Me.eTGWarningField = value
            End Set
        End Property
    End Class

End Namespace
