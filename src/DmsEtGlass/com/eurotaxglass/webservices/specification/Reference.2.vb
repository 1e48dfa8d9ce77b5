' Describes the response block of the specification messages as an XML shape, and the typed
' completion arguments passed to handlers of the asynchronous specification calls. Each completion
' class wraps the untyped result array of one finished call. Its properties first let the base
' class rethrow any error or cancellation, and only then cast one fixed position of that array to
' the expected type. ResponseType is plain state moved by XmlSerializer. Its Specified flag and
' its Item choice decide which elements appear on the wire.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.specification

    ''' <summary>
    ''' Plain data under the spec namespace with no validation of its own. XmlSerializer omits any
    ''' reference field left Nothing rather than writing an empty element.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ResponseType

        Private orderIDField As String

        Private versionResponseField As String

        Private statisticsField As StatisticsType

        Private securityTokenField As String

        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so whether the element is present is tracked
        ''' separately in timeToLiveFieldSpecified.
        ''' </summary>
        Private timeToLiveField As Date

        Private timeToLiveFieldSpecified As Boolean

        Private itemField As Object

        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property

        Public Property VersionResponse() As String
            Get
                Return Me.versionResponseField
            End Get
            Set
                Me.versionResponseField = value
            End Set
        End Property

        Public Property Statistics() As StatisticsType
            Get
                Return Me.statisticsField
            End Get
            Set
                Me.statisticsField = value
            End Set
        End Property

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
        ''' XmlSerializer pairs this flag with TimeToLive by name. It writes the TimeToLive element
        ''' only while this flag is True, and sets the flag True when it reads one. Setting
        ''' TimeToLive alone leaves the flag False, so the value never reaches the XML. XmlIgnore
        ''' keeps the flag itself off the wire.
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
        ''' Holds one of two elements, chosen by runtime type. A SuccessType instance is written as
        ''' Success and a FailureType as Failure. On reading, the element name picks which type is
        ''' created, so callers must type-test the value. An object of any other type cannot be
        ''' serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Success", GetType(SuccessType)),  _
         System.Xml.Serialization.XmlElementAttribute("Failure", GetType(FailureType))>  _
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
    ''' Typed view of one finished GetListEquipment asynchronous call. The sibling classes below
    ''' follow the same pattern and differ only in which positions they read and the types they cast
    ''' to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListEquipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Untyped result array handed over at completion. The properties index it only after the
        ''' error and cancellation checks pass.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build one. The error, the
        ''' cancellation flag and the user state go to the base class, which owns them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SpecificationType
            Get
                ' Throws if the call was cancelled or ended in error, with the error wrapped as
                ' the inner exception. A handler that reads Result without first checking Error or
                ' Cancelled therefore fails here instead of getting a misleading Nothing.
                Me.RaiseExceptionIfNecessary
                ' Position 0 is the main result. CType yields Nothing for a Nothing entry and
                ' throws InvalidCastException if the entry holds a different type.
                Return CType(Me.results(0),SpecificationType)
            End Get
        End Property

        ''' <summary>
        ''' Position 1 carries the settings object that came back with the response.
        ''' </summary>
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as GetListEquipmentCompletedEventArgs, except that position 0 is cast to
    ''' ExtendedEquipmentListType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListEquipmentExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ExtendedEquipmentListType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExtendedEquipmentListType)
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
    ''' Position 0 is read as HistoricalPriceListType, and position 1 is again the settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListHistoricalPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HistoricalPriceListType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),HistoricalPriceListType)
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
    ''' Reads four positions: 0 is the equipment array, 1 the settings, 2 the vehicle and 3 the
    ''' package item. Each property runs the error and cancellation check on its own, so reading
    ''' several of them repeats that check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackageContentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As EquipmentItemType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EquipmentItemType())
            End Get
        End Property

        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property

        Public ReadOnly Property Vehicle() As VehicleType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),VehicleType)
            End Get
        End Property

        Public ReadOnly Property PackageInformation() As EquipmentItemType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),EquipmentItemType)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Position 0 is cast to ImageListType, and position 1 holds the settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ImageListType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ImageListType)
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
    ''' Position 0 is cast to ETGversionInformationType, and position 1 holds the settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ETGversionInformationType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGversionInformationType)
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
    ''' The widest of these shapes, reading six positions, 0 through 5, in the fixed order Result,
    ''' Settings, Vehicle, DesiredEquipment, ExcludableEquipmentList,
    ''' MutuallyExclusiveEquipmentGroup. A results array shorter than the index being read throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListIncludableExcludableEquipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As EquipmentItemType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EquipmentItemType())
            End Get
        End Property

        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property

        Public ReadOnly Property Vehicle() As VehicleType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),VehicleType)
            End Get
        End Property

        Public ReadOnly Property DesiredEquipment() As EquipmentItemType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),EquipmentItemType)
            End Get
        End Property

        Public ReadOnly Property ExcludableEquipmentList() As EquipmentItemType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),EquipmentItemType())
            End Get
        End Property

        ''' <summary>
        ''' Jagged array in which each inner array is one group, so groups can differ in length. For
        ''' example, one group of two items and one of three give an outer length of 2, with inner
        ''' lengths 2 and 3.
        ''' </summary>
        Public ReadOnly Property MutuallyExclusiveEquipmentGroup() As EquipmentItemType()()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),EquipmentItemType()())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Matches GetListIncludableExcludableEquipmentCompletedEventArgs in positions 0 to 4; only
    ''' position 5 differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListIncludableExcludableEquipmentExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As EquipmentItemType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EquipmentItemType())
            End Get
        End Property

        Public ReadOnly Property Settings() As ETGsettingType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ETGsettingType)
            End Get
        End Property

        Public ReadOnly Property Vehicle() As VehicleType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),VehicleType)
            End Get
        End Property

        Public ReadOnly Property DesiredEquipment() As EquipmentItemType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),EquipmentItemType)
            End Get
        End Property

        Public ReadOnly Property ExcludableEquipmentList() As EquipmentItemType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),EquipmentItemType())
            End Get
        End Property

        ''' <summary>
        ''' Position 5 is a single PropositionalLogicExpressionType object here, in place of the
        ''' jagged array of groups.
        ''' </summary>
        Public ReadOnly Property PropositionalLogicExpression() As PropositionalLogicExpressionType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),PropositionalLogicExpressionType)
            End Get
        End Property
    End Class
End Namespace
