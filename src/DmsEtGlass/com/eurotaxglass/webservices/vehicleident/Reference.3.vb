' Request, reply and status classes that XmlSerializer reads and writes for looking up vehicles,
' vehicle lists and certificate IDs by plate or national vehicle code, plus the argument classes
' handed to asynchronous completion handlers. The data classes are plain property bags. Some
' optional value-type members come with a Specified flag, choice elements land in an Object-typed
' Item whose runtime type tells which element arrived, and repeated elements become arrays that
' stay Nothing when none arrive. Each completed-event argument class keeps the object array given
' to its Friend constructor. Its typed getters first rethrow any stored failure or cancellation
' and then cast a fixed index. The index layout differs between calls, so each getter's index must
' match how that array was filled.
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
    ''' This status record is used for both the error and the warning inside FailureType. Code is
    ''' always present, while ExtCode is optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ETGStatus
        
        Private codeField As Integer
        
        ''' <summary>
        ''' Description, like the other String members, needs no Specified flag. Nothing means the
        ''' element is left out when writing, and Nothing is also what a reply without the element
        ''' produces.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' When ExtCodeSpecified is False after a reply is read, this field is 0 and carries no
        ''' meaning, so read the flag before trusting the value.
        ''' </summary>
        Private extCodeField As Integer
        
        Private extCodeFieldSpecified As Boolean
        
        Private extDescriptionField As String
        
        ''' <summary>
        ''' Code has no Specified flag, so it is always written. A response without the element
        ''' leaves it at 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' The setter touches only this field. Setting ExtCode to 42 while ExtCodeSpecified stays
        ''' False sends no ExtCode at all, so set both when building a status to send.
        ''' </summary>
        Public Property ExtCode() As Integer
            Get
                Return Me.extCodeField
            End Get
            Set
                Me.extCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes ExtCode only when this flag is True, and sets it to True when the
        ''' element was received. Without this check, a missing ExtCode and a real code of 0 look
        ''' the same. The flag itself is never put on the wire.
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
        
        ''' <summary>
        ''' Nothing in this class ties ExtDescription to ExtCode. Either can be present without the
        ''' other, so each must be checked on its own.
        ''' </summary>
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
    ''' When a reply holds a Failure element, ResponseType.Item is one of these. The error is
    ''' written before the warning because of declaration order. Both can be filled in the same
    ''' reply, so a warning may come together with an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class FailureType
        
        ''' <summary>
        ''' Either status may be Nothing, so check each one before reading its Code or Description.
        ''' </summary>
        Private eTGErrorField As ETGStatus
        
        ''' <summary>
        ''' The warning uses the same ETGStatus shape as the error, so one routine that formats a
        ''' code and description can serve both.
        ''' </summary>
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
    ''' Holds two timestamps read from a reply's Statistics element. Nothing here checks that the
    ''' start comes before the end. EndDateTime minus StartDateTime gives a span of thousands of
    ''' years when one side was left at Date.MinValue, and a negative span when the two are swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class StatisticsType
        
        ''' <summary>
        ''' Neither Date has a Specified flag, so both are always serialized. An unset one goes out
        ''' as Date.MinValue.
        ''' </summary>
        Private startDateTimeField As Date
        
        Private endDateTimeField As Date
        
        ''' <summary>
        ''' XmlSerializer writes a Date according to its Kind. A Utc value gets a Z suffix, a Local
        ''' value gets the machine's offset, and an Unspecified value gets no offset, so the same
        ''' clock time can be sent in three forms.
        ''' </summary>
        Public Property StartDateTime() As Date
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, the same Kind rules apply in reverse, so text ending in Z comes back as a
        ''' Date whose Kind is Utc.
        ''' </summary>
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
    ''' This is the common envelope of a reply. Item carries the outcome, and the remaining members
    ''' describe the call itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class ResponseType
        
        ''' <summary>
        ''' The envelope fields are separate from Item, so they can be filled whether the call
        ''' failed or succeeded.
        ''' </summary>
        Private orderIDField As String
        
        Private versionResponseField As String
        
        Private statisticsField As StatisticsType
        
        Private securityTokenField As String
        
        Private timeToLiveField As Date
        
        Private timeToLiveFieldSpecified As Boolean
        
        Private itemField As Object
        
        ''' <summary>
        ''' OrderID is Nothing when the reply has no OrderID element. This class neither creates nor
        ''' checks one; it only holds what was read or assigned.
        ''' </summary>
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' VersionResponse is a String, not the VersionType enum from the specification namespace,
        ''' so any version text the service sends is read without error. Comparing it with
        ''' VersionType values means matching it against their XmlEnum texts, such as 1.0.3.
        ''' </summary>
        Public Property VersionResponse() As String
            Get
                Return Me.versionResponseField
            End Get
            Set
                Me.versionResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Statistics is Nothing when the reply has no Statistics element, so test it before
        ''' reading StartDateTime or EndDateTime.
        ''' </summary>
        Public Property Statistics() As StatisticsType
            Get
                Return Me.statisticsField
            End Get
            Set
                Me.statisticsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The token is held exactly as received or assigned. This class does not parse it or
        ''' relate it to TimeToLive.
        ''' </summary>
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
        ''' This follows the same pattern as ExtCodeSpecified. TimeToLive is sent only when this
        ''' flag is True. After reading, the flag tells whether the service supplied a value at all;
        ''' if it did not, TimeToLive holds the default Date.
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
        ''' The service answers with either a Failure or a Success element. The element name decides
        ''' whether FailureType or SuccessType is created on reading, so test the type with TypeOf
        ''' before casting. Assigning an object of any other type makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Failure", GetType(FailureType)),  _
         System.Xml.Serialization.XmlElementAttribute("Success", GetType(SuccessType))>  _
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
    ''' The namespace must equal the service's own namespace. Elements in any other namespace are
    ''' not matched when reading, and the properties stay empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class GetListCertificateID
        
        ''' <summary>
        ''' Setting this to Nothing leaves the Settings element out of the request, because
        ''' XmlSerializer does not write a reference-type member that is Nothing.
        ''' </summary>
        Private settingsField As ETGsettingType
        
        Private itemField As Object
        
        ''' <summary>
        ''' XmlSerializer writes elements in declaration order, so Settings must stay ahead of Item
        ''' to match the sequence the service expects.
        ''' </summary>
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Item holds exactly one of two choices, and the element written depends on the runtime
        ''' type: a Long becomes NationalVehicleCode and a String becomes RegistrationNumberPlate.
        ''' Any other type cannot be matched to either element and makes serialization fail. This
        ''' includes an Integer code, so convert vehicle codes to Long before assigning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NationalVehicleCode", GetType(Long)),  _
         System.Xml.Serialization.XmlElementAttribute("RegistrationNumberPlate", GetType(String))>  _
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
    ''' The reply to GetListCertificateID, read in the element order Settings, identifier choice,
    ''' RegistrationDate, then the CertificateID list. GetListCertificateIDCompletedEventArgs.Result
    ''' hands one of these out whole, so every part of the reply is reached through this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class GetListCertificateIDResponse
        
        ''' <summary>
        ''' These are the Settings read from the reply. Deserialization builds new objects, so this
        ''' is never the same instance as the Settings assigned on the request, even when the values
        ''' match.
        ''' </summary>
        Private settingsField As ETGsettingType
        
        Private itemField As Object
        
        Private registrationDateField As ETGdateType
        
        ''' <summary>
        ''' This is a plain String array. Adding an ID to a response built in code means creating a
        ''' larger array, for example with ReDim Preserve.
        ''' </summary>
        Private certificateIDField() As String
        
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a response, the runtime type of Item shows which identifier the service echoed back:
        ''' Long for the vehicle code, String for the plate. Only one of them is ever held here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NationalVehicleCode", GetType(Long)),  _
         System.Xml.Serialization.XmlElementAttribute("RegistrationNumberPlate", GetType(String))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RegistrationDate is Nothing when the reply carries no RegistrationDate element.
        ''' </summary>
        Public Property RegistrationDate() As ETGdateType
            Get
                Return Me.registrationDateField
            End Get
            Set
                Me.registrationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each certificate ID is its own CertificateID element, with no wrapping element around
        ''' the list. Check for Nothing before iterating.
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
    End Class
    
    ''' <summary>
    ''' A request for vehicles that match a plate. Unlike GetListCertificateID it has no
    ''' Object-typed choice, so only a plate can be sent, typed as String, and no national vehicle
    ''' code can be passed this way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class GetListVehicleByRegistrationNumberPlate
        
        ''' <summary>
        ''' This field is declared before registrationNumberPlateField, which fixes the order in
        ''' which the two elements are written in the request.
        ''' </summary>
        Private settingsField As ETGsettingType
        
        Private registrationNumberPlateField As String
        
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The plate is sent exactly as assigned: nothing here trims it, changes its case or checks
        ''' its format. Nothing leaves the element out.
        ''' </summary>
        Public Property RegistrationNumberPlate() As String
            Get
                Return Me.registrationNumberPlateField
            End Get
            Set
                Me.registrationNumberPlateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply for the plate lookup, holding Settings and the plate ahead of the matched
    ''' vehicles. GetListVehicleByRegistrationNumberPlateCompletedEventArgs.Result returns this
    ''' object rather than a bare Vehicle array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class VehicleListByRegistrationNumberPlate
        
        Private settingsField As ETGsettingType
        
        Private registrationNumberPlateField As String
        
        Private vehicleField() As Vehicle
        
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        Public Property RegistrationNumberPlate() As String
            Get
                Return Me.registrationNumberPlateField
            End Get
            Set
                Me.registrationNumberPlateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vehicle elements repeat directly inside the response, with no wrapper element. Check the
        ''' array for Nothing before iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Vehicle")>  _
        Public Property Vehicle() As Vehicle()
            Get
                Return Me.vehicleField
            End Get
            Set
                Me.vehicleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This request has the same two members as GetListVehicleByRegistrationNumberPlate, but its
    ''' reply is CertificateIDByRegistrationNumberPlate. That reply carries VehicleInformation
    ''' entries instead of Vehicle entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class GetListCertificateIDByRegistrationNumberPlate
        
        Private settingsField As ETGsettingType
        
        Private registrationNumberPlateField As String
        
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the plate element. This class does not require the plate to be set before
        ''' the request is written.
        ''' </summary>
        Public Property RegistrationNumberPlate() As String
            Get
                Return Me.registrationNumberPlateField
            End Get
            Set
                Me.registrationNumberPlateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply for the certificate-by-plate lookup, returned whole by
    ''' GetListCertificateIDByRegistrationNumberPlateCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Class CertificateIDByRegistrationNumberPlate
        
        Private settingsField As ETGsettingType
        
        Private registrationNumberPlateField As String
        
        Private vehicleInformationField() As VehicleInformationType
        
        Public Property Settings() As ETGsettingType
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
        
        Public Property RegistrationNumberPlate() As String
            Get
                Return Me.registrationNumberPlateField
            End Get
            Set
                Me.registrationNumberPlateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One VehicleInformation element arrives per entry. Check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VehicleInformation")>  _
        Public Property VehicleInformation() As VehicleInformationType()
            Get
                Return Me.vehicleInformationField
            End Get
            Set
                Me.vehicleInformationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' These are the arguments passed to the completion handler of the asynchronous GetListMake
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListMakeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The values are held in the order the call handed them over: index 0 is the settings and
        ''' index 1 the vehicle list. The getters depend on this order, and reading the wrong index
        ''' makes the CType cast throw InvalidCastException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This is Friend, so only code in this assembly can construct these arguments. The array
        ''' reference is stored as given; the elements are not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                ' This throws before the results array is touched when the call failed or was
                ' cancelled. The stored error comes back wrapped in a TargetInvocationException,
                ' and a cancellation raises InvalidOperationException. Check Error and Cancelled
                ' first if a throw is not wanted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        ''' <summary>
        ''' When index 1 holds Nothing, CType returns Nothing rather than an empty array, so test
        ''' the value before a For Each.
        ''' </summary>
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                ' Each getter repeats the failure check itself. Reading VehicleList without first
                ' reading Settings therefore still rethrows a stored error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The completion arguments for the asynchronous GetVersion call. Result gives the version
    ''' information and Settings gives the settings, each from its own slot of the results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to AsyncCompletedEventArgs, which exposes them
        ''' as Error, Cancelled and UserState. Only the results array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result returns whatever object sits at index 0. When that slot holds Nothing, CType
        ''' passes Nothing through.
        ''' </summary>
        Public ReadOnly Property Result() As ETGversionInformationType
            Get
                ' The check runs before the cast, so a failed call surfaces its own error instead
                ' of an exception from reading the results array.
                Me.RaiseExceptionIfNecessary
                ' Unlike the list calls, this call puts the result at index 0 and the settings at
                ' index 1.
                Return CType(Me.results(0),ETGversionInformationType)
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this with index 0 instead would reach the ETGversionInformationType value and
        ''' throw InvalidCastException, because the two slots hold different types.
        ''' </summary>
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as GetListMakeCompletedEventArgs: the settings are at index 0 and the vehicle
    ''' list is at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListVehicleTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array length is not checked here. If the array held fewer than two entries,
        ''' VehicleList would throw IndexOutOfRangeException only when read, after the failure check
        ''' had passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The settings are at index 0 and the vehicles at index 1, the same order as the other
    ''' vehicle-list calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UserState, inherited from AsyncCompletedEventArgs, returns the object passed when the
        ''' call was started. This lets one handler tell several pending GetListModel calls apart.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The settings come first and the vehicles second.
    ''' GetListTypeByCertificateIDCompletedEventArgs uses the opposite order, even though it also
    ''' returns vehicles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout as GetListTypeCompletedEventArgs: the settings are at 0 and the
    ''' vehicles at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListTypeExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Across these argument classes, a property named Result always reads index 0 and a property
    ''' named VehicleList always reads index 1. Here the vehicles come through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListTypeByCertificateIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                ' Here too the vehicle list comes first, at index 0, with the settings at index 1.
                ' This is the reverse of GetListType.
                Return CType(Me.results(0),Vehicle())
            End Get
        End Property
        
        ''' <summary>
        ''' The settings are at index 1 here, unlike the classes with a VehicleList property, where
        ''' the settings sit at index 0.
        ''' </summary>
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Body-type results: the settings are at 0 and the vehicles at 1, and both getters rethrow a
    ''' stored failure before casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListBodyTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as GetListBodyTypeCompletedEventArgs. The inherited Error and Cancelled
    ''' properties can be read without throwing, and they tell beforehand whether reading
    ''' VehicleList will throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListGearBoxTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class uses the settings-then-vehicles order again. VehicleList returns the array held
    ''' in the results array itself, not a copy, so changing its elements changes what later reads
    ''' of VehicleList return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListDriveTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The settings are at index 0 and the vehicles at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListFuelTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result reads index 0 as a String array and Settings reads index 1, the same order as
    ''' GetVersionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListImmatriculationYearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array held at index 0 itself. An empty slot comes back as Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The years arrive as strings, not numbers, so parse them before any comparison or
                ' arithmetic.
                Return CType(Me.results(0),String())
            End Get
        End Property
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as GetListFuelTypeCompletedEventArgs: the settings are at 0 and the vehicles at
    ''' 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListFuelTypeExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VehicleList() As Vehicle()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Vehicle())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class has no Settings getter, so callers reach the settings through Result.Settings,
    ''' after testing Result for Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListCertificateIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the slot at index 0 is read, so any further entries in this array are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetListCertificateIDResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is used. The whole response object, including its own Settings,
                ' arrives as a single value.
                Return CType(Me.results(0),GetListCertificateIDResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The whole plate reply comes back as Result. The matched vehicles are at Result.Vehicle,
    ''' which may itself be Nothing when no Vehicle element arrived.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListVehicleByRegistrationNumberPlateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Only index 0 is read. There is no separate Settings property, because the settings
        ''' travel inside the returned object.
        ''' </summary>
        Public ReadOnly Property Result() As VehicleListByRegistrationNumberPlate
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VehicleListByRegistrationNumberPlate)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is the complete certificate-by-plate reply, and its plate and VehicleInformation
    ''' array are read from that object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListCertificateIDByRegistrationNumberPlateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CertificateIDByRegistrationNumberPlate
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CertificateIDByRegistrationNumberPlate)
            End Get
        End Property
    End Class
End Namespace
