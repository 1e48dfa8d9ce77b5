' Describes a sales lead and the replies to it as plain objects that XmlSerializer turns into and
' out of SOAP message XML. An adf, or its FgaLead subtype, holds one prospect. The prospect ties
' together a customer, provider, vehicle, vendor and id. Each class keeps a private field behind a
' public property, and its attributes set the element names, nullability and the XML namespace.
' Optional enum values are paired with a Boolean Specified flag that must be true for the value to
' be written. The completion classes at the end unwrap the object array from an asynchronous call
' into one typed Result, raising any stored error first.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DmsFgaService

    ''' <summary>
    ''' Vehicle details inside a prospect; year, doors, stock and similar values are kept as
    ''' strings, so nothing here checks their format or range, and with IsNullable each null
    ''' property is written as an empty element marked xsi:nil rather than left out.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class vehicle

        Private bodystyleField As String

        ''' <summary>
        ''' With XmlArray and IsNullable, a null array is written as a nil wrapper element, while an
        ''' empty array is written as an empty wrapper with no items.
        ''' </summary>
        Private colorcombinationField() As colorcombination

        Private commentsField As String

        Private doorsField As String

        Private financeField As finance

        Private idField As id

        Private imagetagField As imagetag

        ''' <summary>
        ''' No IsNullable here because an enum is a value type and can never be null; whether it
        ''' appears in the XML is decided only by interestFieldSpecified.
        ''' </summary>
        Private interestField As vehicleInterest

        ''' <summary>
        ''' XmlSerializer links this flag to interest by its name; it starts False, so setting
        ''' interest alone writes nothing until this is also set True, and reading XML sets it True
        ''' only when the element was present.
        ''' </summary>
        Private interestFieldSpecified As Boolean

        Private makeField As String

        Private modelField As String

        Private odometerField As odometer

        ''' <summary>
        ''' The brackets are needed because Option is a Visual Basic keyword; the element name is
        ''' still plain option.
        ''' </summary>
        Private optionField() As [option]

        Private priceField As price

        Private pricecommentsField As String

        Private statusField As vehicleStatus

        Private statusFieldSpecified As Boolean

        Private stockField As String

        Private transmissionField As String

        Private trimField As String

        Private vinField As String

        Private yearField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property bodystyle() As String
            Get
                Return Me.bodystyleField
            End Get
            Set
                Me.bodystyleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)>
        Public Property colorcombination() As colorcombination()
            Get
                Return Me.colorcombinationField
            End Get
            Set
                Me.colorcombinationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property doors() As String
            Get
                Return Me.doorsField
            End Get
            Set
                Me.doorsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property finance() As finance
            Get
                Return Me.financeField
            End Get
            Set
                Me.financeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property id() As id
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property imagetag() As imagetag
            Get
                Return Me.imagetagField
            End Get
            Set
                Me.imagetagField = value
            End Set
        End Property

        Public Property interest() As vehicleInterest
            Get
                Return Me.interestField
            End Get
            Set
                Me.interestField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while the serializer still uses it, by
        ''' naming convention, to decide whether interest is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property interestSpecified() As Boolean
            Get
                Return Me.interestFieldSpecified
            End Get
            Set
                Me.interestFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property odometer() As odometer
            Get
                Return Me.odometerField
            End Get
            Set
                Me.odometerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)>
        Public Property [option]() As [option]()
            Get
                Return Me.optionField
            End Get
            Set
                Me.optionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property price() As price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pricecomments() As String
            Get
                Return Me.pricecommentsField
            End Get
            Set
                Me.pricecommentsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same optional-enum pattern as interest: the value is written only when statusSpecified
        ''' is True.
        ''' </summary>
        Public Property status() As vehicleStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside status; otherwise a status that was assigned is silently left
        ''' out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property stock() As String
            Get
                Return Me.stockField
            End Get
            Set
                Me.stockField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property transmission() As String
            Get
                Return Me.transmissionField
            End Get
            Set
                Me.transmissionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property trim() As String
            Get
                Return Me.trimField
            End Get
            Set
                Me.trimField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property vin() As String
            Get
                Return Me.vinField
            End Get
            Set
                Me.vinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property year() As String
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Email address text together with an optional preferred-contact marker, which uses the same
    ''' Specified flag pattern as the vehicle enums.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class email

        Private valueField As String

        Private preferredcontactField As emailPreferredcontact

        Private preferredcontactFieldSpecified As Boolean

        ''' <summary>
        ''' Because the property is named Value and the attribute gives no name, the address is
        ''' written as an element called Value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value resolves to the setter's implicit parameter rather
                ' than the Value property, because the local name wins, so this stores the
                ' incoming text instead of reading the property back.
                Me.valueField = value
            End Set
        End Property

        Public Property preferredcontact() As emailPreferredcontact
            Get
                Return Me.preferredcontactField
            End Get
            Set
                Me.preferredcontactField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this True whenever preferredcontact should reach the XML, because the enum default
        ''' alone is never written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property preferredcontactSpecified() As Boolean
            Get
                Return Me.preferredcontactFieldSpecified
            End Get
            Set
                Me.preferredcontactFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Source of the lead; it reuses the contact, email, id, name and phone types that the customer
    ''' also uses, so a change to those types affects both.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class provider

        Private contactField As contact

        Private emailField As email

        Private idField As id

        Private nameField As name

        Private phoneField As phone

        Private serviceField As String

        Private urlField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property contact() As contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property email() As email
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property id() As id
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property name() As name
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property phone() As phone
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Person behind the lead; timeframe is free text, and the contact details live in the shared
    ''' contact type.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class customer

        Private commentsField As String

        Private contactField As contact

        Private idField As id

        Private timeframeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property contact() As contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property id() As id
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property timeframe() As String
            Get
                Return Me.timeframeField
            End Get
            Set
                Me.timeframeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Central record of one lead, linking who asked (customer), about what (vehicle), from where
    ''' (provider) and for whom (vendor). requestdate and status are plain strings, so no date or
    ''' status parsing happens at this level.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class prospect

        Private customerField As customer

        Private idField As id

        Private providerField As provider

        Private requestdateField As String

        Private statusField As String

        Private vehicleField As vehicle

        Private vendorField As vendor

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property customer() As customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property id() As id
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property provider() As provider
            Get
                Return Me.providerField
            End Get
            Set
                Me.providerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property requestdate() As String
            Get
                Return Me.requestdateField
            End Get
            Set
                Me.requestdateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property vehicle() As vehicle
            Get
                Return Me.vehicleField
            End Get
            Set
                Me.vehicleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property vendor() As vendor
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlInclude registers FgaLead with the serializer, so an FgaLead can be passed wherever an
    ''' adf is declared and is written with an xsi:type naming it; without it, serializing an
    ''' FgaLead would fail.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FgaLead)),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class adf

        Private prospectField As prospect

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property prospect() As prospect
            Get
                Return Me.prospectField
            End Get
            Set
                Me.prospectField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds no members of its own; it only gives the same prospect payload a distinct XML type
    ''' name, which is carried in xsi:type when it is sent as an adf.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class FgaLead
        Inherits adf
    End Class

    ''' <summary>
    ''' Reply to an update: one overall adfstatus plus a status entry for each prospect. Either may
    ''' come back as nil, so callers should check for Nothing before use.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class AdfUpdateResponse

        Private adfstatusField As AdfStatus

        ''' <summary>
        ''' With XmlArray and IsNullable, a nil wrapper reads back as Nothing, while an empty
        ''' wrapper reads back as an empty array.
        ''' </summary>
        Private prospectstatusField() As ProspectStatus

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property adfstatus() As AdfStatus
            Get
                Return Me.adfstatusField
            End Get
            Set
                Me.adfstatusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)>
        Public Property prospectstatus() As ProspectStatus()
            Get
                Return Me.prospectstatusField
            End Get
            Set
                Me.prospectstatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous PhoneNumberUpdate call to its completion handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class PhoneNumberUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw results from the asynchronous call; only element 0, the reply object, is ever read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, cancelled flag and userState, which
            ' RaiseExceptionIfNecessary and handlers rely on later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As AdfUpdateResponse
            Get
                ' Throws before any cast: a TargetInvocationException wrapping the call's error if
                ' there was one, or an InvalidOperationException if the call was cancelled.
                ' Handlers should therefore check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary()
                ' The reply is reached only after a successful call, so on failure the results
                ' array is never cast.
                Return CType(Me.results(0), AdfUpdateResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern for PostLead, except that Result is typed as AdfResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class PostLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading this rethrows a stored failure or cancellation before casting element 0 to
        ''' AdfResponse.
        ''' </summary>
        Public ReadOnly Property Result() As AdfResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), AdfResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern for UpdateDealerParameters, except that Result is typed as
    ''' ServerModificationResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class UpdateDealerParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Rethrows a stored failure or cancellation, then casts element 0 to
        ''' ServerModificationResult.
        ''' </summary>
        Public ReadOnly Property Result() As ServerModificationResult
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ServerModificationResult)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern for GetDealerParameters, except that Result is typed as DealerParameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetDealerParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Rethrows a stored failure or cancellation, then casts element 0 to DealerParameters.
        ''' </summary>
        Public ReadOnly Property Result() As DealerParameters
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), DealerParameters)
            End Get
        End Property
    End Class

End Namespace
