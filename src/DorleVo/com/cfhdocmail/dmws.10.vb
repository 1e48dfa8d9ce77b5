' Wraps a set of remote SOAP operations as client calls, and each operation is offered in three
' forms: a blocking function, an async overload without state that forwards Nothing, and an async
' overload that takes a state object. A blocking call packs its arguments into an object array in
' declaration order and hands it to the inherited Invoke, which sends the request and returns the
' reply values with the return value first. An async call binds a per-operation completion
' delegate on first use and starts the request through InvokeAsync. On completion a private
' handler wraps the outcome in an operation-specific event args object and raises the matching
' event, but only when a handler is attached. The event args classes keep the raw reply array and
' release its first element only after checking for an error or cancellation, while a small
' name/value type carries arguments for the generic extended call.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateToLibraryMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateToLibraryMailPack(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String) As String
            ' Invoke finds the SOAP metadata by the method name string, so the string must match
            ' the name of the method carrying the SoapDocumentMethod attribute; renaming one
            ' without the other breaks the call at run time. The array is positional: its order
            ' must follow the parameter list, because that order decides the order of the elements
            ' written into the wrapped request.
            Dim results() As Object = Me.Invoke("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat})
            ' With a wrapped literal reply, the return value is element 0 of the results. CType
            ' throws InvalidCastException if the reply value is not a String; a Nothing value
            ' passes through as Nothing. Any SOAP fault or transport failure has already been
            ' thrown by Invoke before this line runs.
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTemplateToLibraryMailPackAsync(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String)
            ' Forwarding Nothing as the state means the caller gets no distinct object back in the
            ' completed event and has none to pass to CancelAsync for this call.
            Me.AddTemplateToLibraryMailPackAsync(Username, Password, MailPackName, TemplateName, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTemplateToLibraryMailPackAsync(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created once, on the first async call, and reused by every later
            ' call of this operation, so repeated calls do not allocate a new callback each time.
            If (Me.AddTemplateToLibraryMailPackOperationCompleted Is Nothing) Then
                ' The delegate points at the private completion handler below, which converts the
                ' generic completion data into this operation's own event args type.
                Me.AddTemplateToLibraryMailPackOperationCompleted = AddressOf Me.OnAddTemplateToLibraryMailPackOperationCompleted
            End If
            ' Returns at once and does not wait for the reply. The base protocol runs the request
            ' and, when it finishes, calls the delegate through the async operation it created,
            ' which posts to the synchronization context captured here when one exists, so UI
            ' callers get the event on their own thread.
            Me.InvokeAsync("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat}, Me.AddTemplateToLibraryMailPackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object, because the delegate
        ''' signature is generic.
        ''' </summary>
        Private Sub OnAddTemplateToLibraryMailPackOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field of the event, which is Nothing while no handler is
            ' attached. Without a handler the reply is dropped, and so is any error or
            ' cancellation it carried: nothing is thrown and nothing is logged.
            If (Not (Me.AddTemplateToLibraryMailPackCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by the method above, since the base
                ' protocol always completes them with InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed across unchanged; reading
                ' Result on the new object is what later surfaces an error or cancellation as an
                ' exception.
                RaiseEvent AddTemplateToLibraryMailPackCompleted(Me, New AddTemplateToLibraryMailPackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListStringForAddressCount(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' HasHeaders is a Boolean and travels as an XML boolean; the string arguments,
            ' including the mapping settings, are sent as given, and a Nothing string is
            ' serialized as an omitted element rather than an empty one.
            Dim results() As Object = Me.Invoke("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddMailingListStringForAddressCountAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            ' Same forwarding pattern as the other operations: this overload exists so callers
            ' that do not care about state can omit the last argument.
            Me.AddMailingListStringForAddressCountAsync(Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddMailingListStringForAddressCountAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingListStringForAddressCountOperationCompleted Is Nothing) Then
                Me.AddMailingListStringForAddressCountOperationCompleted = AddressOf Me.OnAddMailingListStringForAddressCountOperationCompleted
            End If
            ' The ten values must appear in the same order as in the blocking function's array,
            ' since both go through the same metadata looked up by the name string.
            Me.InvokeAsync("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListStringForAddressCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddMailingListStringForAddressCountOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the address-count reply from an async call is lost, so
            ' callers that need it must subscribe before starting the call.
            If (Not (Me.AddMailingListStringForAddressCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific args so that handlers can read a typed String
                ' Result instead of indexing the raw array.
                RaiseEvent AddMailingListStringForAddressCountCompleted(Me, New AddMailingListStringForAddressCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFileForAddressCount(ByVal Username As String, ByVal Password As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' MailingListData is sent as base64 text inside the request, as the XmlElement
            ' attribute on the parameter declares. The whole byte array is held in memory and
            ' grows by about a third once encoded: a file of 3,000 bytes becomes 4,000 characters.
            Dim results() As Object = Me.Invoke("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddMailingListFileForAddressCountAsync(ByVal Username As String, ByVal Password As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            ' This overload carries no base64 attribute of its own. The encoding still applies,
            ' because InvokeAsync resolves the same named method metadata that the blocking
            ' function declares.
            Me.AddMailingListFileForAddressCountAsync(Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddMailingListFileForAddressCountAsync(ByVal Username As String, ByVal Password As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingListFileForAddressCountOperationCompleted Is Nothing) Then
                Me.AddMailingListFileForAddressCountOperationCompleted = AddressOf Me.OnAddMailingListFileForAddressCountOperationCompleted
            End If
            ' The byte array is passed by reference into the argument list, so changing its
            ' contents before serialization has finished would change what is sent.
            Me.InvokeAsync("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListFileForAddressCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddMailingListFileForAddressCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddMailingListFileForAddressCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the same String result shape as the string-based mailing-list
                ' upload, so both paths can share result parsing.
                RaiseEvent AddMailingListFileForAddressCountCompleted(Me, New AddMailingListFileForAddressCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/PollMailingListAddressCounts", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollMailingListAddressCounts(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The Guid is a value type and cannot be Nothing; an unset variable sends Guid.Empty,
            ' which the server receives as an ordinary identifier.
            Dim results() As Object = Me.Invoke("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PollMailingListAddressCountsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String)
            ' Each call sends a single request. Any repeated polling until counts are ready has to
            ' be driven by the caller, for example from the completed event.
            Me.PollMailingListAddressCountsAsync(Username, Password, MailingListGUID, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PollMailingListAddressCountsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.PollMailingListAddressCountsOperationCompleted Is Nothing) Then
                Me.PollMailingListAddressCountsOperationCompleted = AddressOf Me.OnPollMailingListAddressCountsOperationCompleted
            End If
            ' Starting a second poll while one is pending is allowed only if the two calls use
            ' different state objects, because the base protocol tracks pending calls by their
            ' state.
            Me.InvokeAsync("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat}, Me.PollMailingListAddressCountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPollMailingListAddressCountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PollMailingListAddressCountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completed event is the only place the async poll result appears, so a
                ' handler must be attached before the poll starts.
                RaiseEvent PollMailingListAddressCountsCompleted(Me, New PollMailingListAddressCountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String) As String
            ' TotalSides is an Integer sent as given; no range check is made on this side, so zero
            ' or negative values go to the server unchanged.
            Dim results() As Object = Me.Invoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMailingPriceEstimateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String)
            Me.GetMailingPriceEstimateAsync(Username, Password, MailingGUID, TotalSides, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMailingPriceEstimateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.GetMailingPriceEstimateOperationCompleted Is Nothing) Then
                Me.GetMailingPriceEstimateOperationCompleted = AddressOf Me.OnGetMailingPriceEstimateOperationCompleted
            End If
            ' The five values are positional, so swapping MailingGUID and TotalSides in this array
            ' would misalign the request elements.
            Me.InvokeAsync("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat}, Me.GetMailingPriceEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMailingPriceEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMailingPriceEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMailingPriceEstimateCompleted(Me, New GetMailingPriceEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String) As String
            ' The sixteen values map one-to-one and in order onto the request elements; the four
            ' address counts are separate Integers, and nothing here sums or checks them. For
            ' example, 100 standard and 5 surcharge addresses are sent as 100 and 5, not as a
            ' total of 105.
            Dim results() As Object = Me.Invoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPriceEstimateAsync(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String)
            ' Forwards all sixteen arguments plus Nothing, keeping their order identical to the
            ' stateful overload.
            Me.GetPriceEstimateAsync(Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPriceEstimateAsync(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.GetPriceEstimateOperationCompleted Is Nothing) Then
                Me.GetPriceEstimateOperationCompleted = AddressOf Me.OnGetPriceEstimateOperationCompleted
            End If
            ' Any parameter added to this signature must also be added to this array and to the
            ' blocking function's array in the same place, or the async and blocking forms would
            ' send different requests.
            Me.InvokeAsync("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat}, Me.GetPriceEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPriceEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPriceEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the estimate reply so handlers read it through Result, which throws
                ' instead of returning data when the call failed.
                RaiseEvent GetPriceEstimateCompleted(Me, New GetPriceEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailPackZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailPackZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike the string operations, the reply here is binary, decoded from base64 into a
            ' byte array by the serializer because of the attribute on the return type.
            Dim results() As Object = Me.Invoke("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' The cast expects a Byte array; a reply with no element yields Nothing, so callers
            ' should check for Nothing before writing the bytes to a file.
            Return CType(results(0), Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMailPackZipAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String)
            Me.GetMailPackZipAsync(Username, Password, MailingGUID, FailureReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMailPackZipAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.GetMailPackZipOperationCompleted Is Nothing) Then
                Me.GetMailPackZipOperationCompleted = AddressOf Me.OnGetMailPackZipOperationCompleted
            End If
            ' The whole decoded reply is held in memory before the completed event fires; nothing
            ' is streamed.
            Me.InvokeAsync("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, Me.GetMailPackZipOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMailPackZipOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMailPackZipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMailPackZipCompleted(Me, New GetMailPackZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingListZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingListZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same request shape as the mail pack download: credentials, the mailing identifier
            ' and the failure format, in that order.
            Dim results() As Object = Me.Invoke("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' Returns the decoded bytes as received; any check that they form a valid archive is
            ' left to the caller.
            Return CType(results(0), Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMailingListZipAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String)
            Me.GetMailingListZipAsync(Username, Password, MailingGUID, FailureReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMailingListZipAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.GetMailingListZipOperationCompleted Is Nothing) Then
                Me.GetMailingListZipOperationCompleted = AddressOf Me.OnGetMailingListZipOperationCompleted
            End If
            Me.InvokeAsync("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, Me.GetMailingListZipOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMailingListZipOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMailingListZipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers for this event get the byte array through the event args class for this
                ' operation, not a String.
                RaiseEvent GetMailingListZipCompleted(Me, New GetMailingListZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCall", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String) As String
            ' Properties is an array of name/value pairs serialized as repeated elements; passing
            ' Nothing sends no properties, and an empty array sends an empty list. MethodName
            ' picks the server-side behaviour, so one endpoint serves many requests.
            Dim results() As Object = Me.Invoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtendedCallAsync(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String)
            ' Passes the Properties array by reference, so the caller should not change it while
            ' the call is pending.
            Me.ExtendedCallAsync(Username, Password, MethodName, Properties, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtendedCallAsync(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.ExtendedCallOperationCompleted Is Nothing) Then
                Me.ExtendedCallOperationCompleted = AddressOf Me.OnExtendedCallOperationCompleted
            End If
            ' Each value in the Properties array is serialized while the request is being written,
            ' so a value of a type the XML serializer cannot handle fails the call at that point.
            Me.InvokeAsync("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat}, Me.ExtendedCallOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtendedCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExtendedCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExtendedCallCompleted(Me, New ExtendedCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCallDefinition", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtendedCallDefinition(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String) As String
            ' Takes only the method name and returns a String, so callers can look up what an
            ' extended method expects before building its Properties array.
            Dim results() As Object = Me.Invoke("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat})
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtendedCallDefinitionAsync(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String)
            Me.ExtendedCallDefinitionAsync(Username, Password, MethodName, ReturnFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtendedCallDefinitionAsync(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.ExtendedCallDefinitionOperationCompleted Is Nothing) Then
                Me.ExtendedCallDefinitionOperationCompleted = AddressOf Me.OnExtendedCallDefinitionOperationCompleted
            End If
            ' Follows the same lazy delegate binding as the other operations, with its own
            ' delegate field, so completions of different operations are never routed to each
            ' other's handlers.
            Me.InvokeAsync("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat}, Me.ExtendedCallDefinitionOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtendedCallDefinitionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExtendedCallDefinitionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, matching every other completion handler
                ' in this class.
                RaiseEvent ExtendedCallDefinitionCompleted(Me, New ExtendedCallDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call registered under this exact state object, compared by
            ' reference; its completed event then reports Cancelled, and reading Result throws
            ' instead of returning data.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing is rejected here so that it never reaches the Uri constructor, which throws
            ' on a null argument.
            If ((url Is Nothing) OrElse (url Is String.Empty)) Then
                Return False
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string,
            ' and that exception is not caught, so it escapes to the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            ' Reached for any other host, or for localhost on a port below 1024.
            Return False
        End Function
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/")>  _
    Partial Public Class ExtendedProperty
        
        ''' <summary>
        ''' Serialized as the PropertyName element; a Nothing value is omitted from the XML.
        ''' </summary>
        Private propertyNameField As String
        
        ''' <summary>
        ''' Typed as Object, so the XML serializer writes the runtime type into the element, and the
        ''' server must understand that type for the value to be read.
        ''' </summary>
        Private propertyValueField As Object
        
        '''<remarks/>
        Public Property PropertyName() As String
            Get
                Return Me.propertyNameField
            End Get
            Set
                ' Setters store the value with no validation; an empty or duplicate name is sent
                ' as given.
                Me.propertyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PropertyValue() As Object
            Get
                ' Returns the stored reference itself, so a mutable value object changed later
                ' will also change what is serialized.
                Return Me.propertyValueField
            End Get
            Set
                Me.propertyValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateFileMailingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply values from the base protocol; it is Nothing when the call failed or
        ''' was cancelled, which is why Result checks for that state before indexing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these args, which ties them to the
        ''' completion handlers of the client.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancelled flag and the state, which drive
            ' RaiseExceptionIfNecessary and the public Error, Cancelled and UserState properties.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself rather than a copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException wrapping the error when Error is set, or
                ' InvalidOperationException when the call was cancelled; only a successful call
                ' reaches the next line.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the operation's return value. The CType throws InvalidCastException
                ' if it is not a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateMailingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the exception, cancelled flag and state in the base class, exactly as the
            ' other event args classes do.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the array access: on failure the array is not usable, so indexing before
                ' this check could throw a NullReferenceException that hides the real error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddMailingFilterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Same guard as the other args classes: handlers should check Error or Cancelled
                ' first if they want to avoid the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddDeliveryAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result repeatedly on a failed call throws each time, since the check
                ' runs on every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateMailingOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' After a successful check, returns the first reply value as a String; handlers
                ' that read Result from several places get the same value each time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
