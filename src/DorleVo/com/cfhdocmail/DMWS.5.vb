' Wraps operations of a remote SOAP mailing service as methods on a client proxy. Most operations
' get a blocking function that calls the base class Invoke and returns the first result as a
' string, plus two asynchronous overloads that call InvokeAsync. The attribute on each blocking
' function fixes the SOAP action, the namespaces and the wrapped document-literal shape, and the
' asynchronous path reuses that description by looking the operation up by name. Each operation's
' asynchronous overloads share one lazily created callback field, and completion returns through a
' private handler that raises the matching Completed event with typed arguments. Every parameter
' list starts with username, password and mailing Guid and ends with a return format string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the operation without blocking. The caller's userState travels with the request
        ''' and comes back unchanged in the completion arguments, so a caller with several calls in
        ''' flight can tell the results apart. The protocol keys pending calls by this state, so two
        ''' calls outstanding at the same time need different state objects.
        ''' </summary>
        Public Overloads Sub AddTemplateFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The callback delegate is created on first use and cached in a field. Later calls
            ' reuse that one delegate instead of allocating a new one per request.
            If (Me.AddTemplateFromOrderOperationCompleted Is Nothing) Then
                Me.AddTemplateFromOrderOperationCompleted = AddressOf Me.OnAddTemplateFromOrderOperationCompleted
            End If
            ' InvokeAsync finds the operation by this name string, so the string must match the
            ' attributed blocking method exactly. The array is mapped to parameters by position,
            ' so the values must keep that method's order: credentials, mailing Guid, order
            ' reference, template name, copies, return format.
            Me.InvokeAsync("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat}, Me.AddTemplateFromOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes. It is posted back through the synchronization
        ''' context captured when the call began, so a UI caller receives the event on its own
        ''' thread.
        ''' </summary>
        Private Sub OnAddTemplateFromOrderOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field so nothing is built when no handler is
            ' attached. In that case the result, including any error, is dropped without notice.
            If (Not (Me.AddTemplateFromOrderCompletedEvent) Is Nothing) Then
                ' The protocol hands back InvokeCompletedEventArgs, which carries the raw result
                ' array, any failure, the cancellation flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded return values, with the string reply first. On a SOAP
                ' fault or transport failure, Error is set instead. Cancelled is true when the
                ' pending call was cancelled using its state object.
                RaiseEvent AddTemplateFromOrderCompleted(Me, New AddTemplateFromOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute ties this function to its SOAP action and request and response namespaces.
        ''' In the wrapped literal style, the request body is one element named after the operation,
        ''' with one child element per parameter in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String) As String
            ' Invoke blocks until the reply arrives and throws a SoapException if the service
            ' returns a fault. Otherwise it returns the output values as an object array built
            ' from the response element.
            Dim results() As Object = Me.Invoke("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat})
            ' Element zero is the operation's single string return value. If the reply carries no
            ' value, it is Nothing, and the conversion passes Nothing through rather than
            ' throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the state object. All calls made this way
        ''' share the same null key, so only one of them can be pending at a time; a second start
        ''' before the first completes raises InvalidOperationException.
        ''' </summary>
        Public Overloads Sub AddMailPackFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String)
            Me.AddMailPackFromLibraryAsync(Username, Password, MailingGUID, MailPackName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous overload. It returns as soon as the request is queued, and the string
        ''' reply arrives later through the AddMailPackFromLibraryCompleted event.
        ''' </summary>
        Public Overloads Sub AddMailPackFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate field starts empty, so the first asynchronous call assigns it. Because
            ' the same instance is reused afterwards, the handler below serves every pending call
            ' of this operation.
            If (Me.AddMailPackFromLibraryOperationCompleted Is Nothing) Then
                Me.AddMailPackFromLibraryOperationCompleted = AddressOf Me.OnAddMailPackFromLibraryOperationCompleted
            End If
            ' Sends the same five values, in the same order, as the blocking
            ' AddMailPackFromLibrary. Adding or reordering a parameter there means changing this
            ' array too, or values land in the wrong elements.
            Me.InvokeAsync("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat}, Me.AddMailPackFromLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished call for this operation only, because its delegate is registered
        ''' only for AddMailPackFromLibrary.
        ''' </summary>
        Private Sub OnAddMailPackFromLibraryOperationCompleted(ByVal arg As Object)
            ' With no subscriber, completion is ignored, so a caller that needs failures reported
            ' must attach a handler before starting the call.
            If (Not (Me.AddMailPackFromLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the same result array, error, cancellation flag and
                ' state, so a handler can use its own userState to match the reply to the request.
                RaiseEvent AddMailPackFromLibraryCompleted(Me, New AddMailPackFromLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the library variant, but the mail pack is identified by a numeric order
        ''' reference. The Long is written as an XML long, so the full 64-bit range is carried.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' The order reference sits fourth, between the mailing Guid and the return format,
            ' matching the declared parameter order that the serializer relies on.
            Dim results() As Object = Me.Invoke("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            ' Returns the service's string reply unchanged; any parsing by return format is left
            ' to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes a null state, so overlapping calls through this overload collide on the shared
        ''' key.
        ''' </summary>
        Public Overloads Sub AddMailPackFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String)
            Me.AddMailPackFromOrderAsync(Username, Password, MailingGUID, OrderRef, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own cached delegate and its own event, so pending
        ''' AddMailPackFromOrder calls never complete through another operation's handler.
        ''' </summary>
        Public Overloads Sub AddMailPackFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailPackFromOrderOperationCompleted Is Nothing) Then
                Me.AddMailPackFromOrderOperationCompleted = AddressOf Me.OnAddMailPackFromOrderOperationCompleted
            End If
            ' The array has to mirror the blocking signature position for position; the serializer
            ' does not match values by name.
            Me.InvokeAsync("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, Me.AddMailPackFromOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the protocol's generic completion data into this operation's event arguments.
        ''' </summary>
        Private Sub OnAddMailPackFromOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddMailPackFromOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through as received, so the handler is where
                ' faults from the asynchronous path surface.
                RaiseEvent AddMailPackFromOrderCompleted(Me, New AddMailPackFromOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ten values, including two booleans written as XML true or false and an integer
        ''' copy count. The client does not range-check Copies, so zero or a negative number reaches
        ''' the service as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String) As String
            ' Order here is credentials, Guid, three layout strings, bleed flag, copies, preview
            ' flag and return format. The two booleans are adjacent to other values of different
            ' types, so a swap would usually fail to compile only in the method signature, not in
            ' this array.
            Dim results() As Object = Me.Invoke("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat})
            ' Returns the first result, the only output this operation declares.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddDesignerTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String)
            ' Forwards all ten arguments unchanged and adds a null state object.
            Me.AddDesignerTemplateAsync(Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking; the reply comes through the
        ''' AddDesignerTemplateCompleted event.
        ''' </summary>
        Public Overloads Sub AddDesignerTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddDesignerTemplateOperationCompleted Is Nothing) Then
                Me.AddDesignerTemplateOperationCompleted = AddressOf Me.OnAddDesignerTemplateOperationCompleted
            End If
            ' Must list the same ten values as the blocking call, in the same order.
            Me.InvokeAsync("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat}, Me.AddDesignerTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddDesignerTemplateCompleted only when something is listening.
        ''' </summary>
        Private Sub OnAddDesignerTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDesignerTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDesignerTemplateCompleted(Me, New AddDesignerTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FileData is marked base64Binary, so the bytes travel as base64 text inside the element.
        ''' Four characters are sent for every three bytes; for example, a 3000-byte image becomes
        ''' 4000 characters in the request. ImageRotation is a Double sent as given, with no
        ''' normalising of angles on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' The byte array is placed in the argument list by reference and is read when the
            ' request body is written, so the caller should not change it while the call is
            ' running.
            Dim results() As Object = Me.Invoke("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload has no base64 attribute on FileData, but the asynchronous path serializes
        ''' using the blocking method's description, found by name, so the bytes are encoded the
        ''' same way.
        ''' </summary>
        Public Overloads Sub AddDesignerImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String)
            Me.AddDesignerImageAsync(Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the image upload. For a large file the whole base64 body is still
        ''' built before sending, so memory use scales with FileData's length.
        ''' </summary>
        Public Overloads Sub AddDesignerImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddDesignerImageOperationCompleted Is Nothing) Then
                Me.AddDesignerImageOperationCompleted = AddressOf Me.OnAddDesignerImageOperationCompleted
            End If
            ' Nine values, with the file name before the file bytes, matching the blocking
            ' signature.
            Me.InvokeAsync("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat}, Me.AddDesignerImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes completion of the image upload to the AddDesignerImageCompleted event.
        ''' </summary>
        Private Sub OnAddDesignerImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDesignerImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDesignerImageCompleted(Me, New AddDesignerImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the image upload, but it names an image already held by the service, so no file
        ''' bytes are sent and the request stays small.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerStoredImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerStoredImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' Eight values: the stored image name takes the place of the file name and bytes from
            ' the upload variant.
            Dim results() As Object = Me.Invoke("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddDesignerStoredImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String)
            Me.AddDesignerStoredImageAsync(Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the stored-image call, with caller state returned in the completion
        ''' arguments.
        ''' </summary>
        Public Overloads Sub AddDesignerStoredImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddDesignerStoredImageOperationCompleted Is Nothing) Then
                Me.AddDesignerStoredImageOperationCompleted = AddressOf Me.OnAddDesignerStoredImageOperationCompleted
            End If
            ' Keeps the blocking method's order of eight values; rotation and fit option follow
            ' the image name.
            Me.InvokeAsync("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat}, Me.AddDesignerStoredImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds typed arguments only when AddDesignerStoredImageCompleted has a subscriber.
        ''' </summary>
        Private Sub OnAddDesignerStoredImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDesignerStoredImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDesignerStoredImageCompleted(Me, New AddDesignerStoredImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends fifteen values. Colour is given as three separate integer channels passed
        ''' unchanged, so red 255, green 0, blue 0 goes out as three elements holding 255, 0 and 0.
        ''' No clamping happens here, so 300 would be sent as 300.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerText", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerText(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String) As String
            ' Three booleans for bold, italic and underline sit next to each other, so their order
            ' in this array must match the signature exactly or styles will be applied to the
            ' wrong attribute.
            Dim results() As Object = Me.Invoke("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddDesignerTextAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String)
            Me.AddDesignerTextAsync(Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the text call. The reply comes back through
        ''' AddDesignerTextCompleted.
        ''' </summary>
        Public Overloads Sub AddDesignerTextAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddDesignerTextOperationCompleted Is Nothing) Then
                Me.AddDesignerTextOperationCompleted = AddressOf Me.OnAddDesignerTextOperationCompleted
            End If
            ' Same fifteen values in the same positions as the blocking method.
            Me.InvokeAsync("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat}, Me.AddDesignerTextOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the text operation; it shares the same null-subscriber rule as
        ''' the others.
        ''' </summary>
        Private Sub OnAddDesignerTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDesignerTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDesignerTextCompleted(Me, New AddDesignerTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets one named variable on the mail pack. The value is a string, so numbers or dates
        ''' must be formatted by the caller before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailPackVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMailPackVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' Six values: credentials, mailing Guid, variable name, variable value and return
            ' format.
            Dim results() As Object = Me.Invoke("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetMailPackVariableValueAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String)
            Me.SetMailPackVariableValueAsync(Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous variant. Setting several variables at once through this overload needs a
        ''' distinct userState for each pending call.
        ''' </summary>
        Public Overloads Sub SetMailPackVariableValueAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.SetMailPackVariableValueOperationCompleted Is Nothing) Then
                Me.SetMailPackVariableValueOperationCompleted = AddressOf Me.OnSetMailPackVariableValueOperationCompleted
            End If
            Me.InvokeAsync("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat}, Me.SetMailPackVariableValueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the reply of the mail pack variable call to its Completed event.
        ''' </summary>
        Private Sub OnSetMailPackVariableValueOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetMailPackVariableValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetMailPackVariableValueCompleted(Me, New SetMailPackVariableValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two Guids, the mailing first and then the template. Both have the same type, so
        ''' swapping them compiles and is sent without complaint.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetTemplateVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTemplateVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' MailingGUID must stay before TemplateGUID here to match the signature, since the
            ' serializer maps by position.
            Dim results() As Object = Me.Invoke("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetTemplateVariableValueAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String)
            Me.SetTemplateVariableValueAsync(Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the template variable call, using the same seven values plus caller
        ''' state.
        ''' </summary>
        Public Overloads Sub SetTemplateVariableValueAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.SetTemplateVariableValueOperationCompleted Is Nothing) Then
                Me.SetTemplateVariableValueOperationCompleted = AddressOf Me.OnSetTemplateVariableValueOperationCompleted
            End If
            Me.InvokeAsync("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat}, Me.SetTemplateVariableValueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetTemplateVariableValueCompleted with the decoded reply, or with the error if
        ''' the call failed.
        ''' </summary>
        Private Sub OnSetTemplateVariableValueOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTemplateVariableValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetTemplateVariableValueCompleted(Me, New SetTemplateVariableValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a rule for a template. All rule inputs, including the from and to equations and
        ''' their data, are plain strings passed through verbatim; this client does no parsing or
        ''' checking of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateUseRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateUseRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' Twelve values. The four rule fields follow group, address field and data format, in
            ' the signature's order.
            Dim results() As Object = Me.Invoke("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddTemplateUseRuleAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String)
            Me.AddTemplateUseRuleAsync(Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the use-rule call; results arrive through
        ''' AddTemplateUseRuleCompleted.
        ''' </summary>
        Public Overloads Sub AddTemplateUseRuleAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddTemplateUseRuleOperationCompleted Is Nothing) Then
                Me.AddTemplateUseRuleOperationCompleted = AddressOf Me.OnAddTemplateUseRuleOperationCompleted
            End If
            ' The array mirrors the blocking method exactly, value for value.
            Me.InvokeAsync("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, Me.AddTemplateUseRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTemplateUseRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTemplateUseRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateUseRuleCompleted(Me, New AddTemplateUseRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule fields as the use rule, with BackgroundName inserted between the template Guid
        ''' and the group, for thirteen values in total.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateBackgroundRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' BackgroundName is the fifth value. Shifting it would move every later string one
            ' element along without any compile error, since they are all strings.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddTemplateBackgroundRuleAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String)
            Me.AddTemplateBackgroundRuleAsync(Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the background-rule call.
        ''' </summary>
        Public Overloads Sub AddTemplateBackgroundRuleAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddTemplateBackgroundRuleOperationCompleted Is Nothing) Then
                Me.AddTemplateBackgroundRuleOperationCompleted = AddressOf Me.OnAddTemplateBackgroundRuleOperationCompleted
            End If
            ' Thirteen values, with BackgroundName again fifth.
            Me.InvokeAsync("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, Me.AddTemplateBackgroundRuleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes completion to AddTemplateBackgroundRuleCompleted, when subscribed.
        ''' </summary>
        Private Sub OnAddTemplateBackgroundRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTemplateBackgroundRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateBackgroundRuleCompleted(Me, New AddTemplateBackgroundRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uploads a mailing list file. The bytes travel base64-encoded, HasHeaders is a boolean,
        ''' and the sheet and mapping settings are strings sent as given, which may be Nothing when
        ''' not relevant to the data format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Twelve values, with the file name and bytes following the mailing Guid and the
            ' mapping strings before the return format.
            Dim results() As Object = Me.Invoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes a null state; only one upload through this overload can be pending at once.
        ''' </summary>
        Public Overloads Sub AddMailingListFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            Me.AddMailingListFileAsync(Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous upload. The file bytes are encoded using the blocking method's base64
        ''' setting because the operation is looked up by name.
        ''' </summary>
        Public Overloads Sub AddMailingListFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingListFileOperationCompleted Is Nothing) Then
                Me.AddMailingListFileOperationCompleted = AddressOf Me.OnAddMailingListFileOperationCompleted
            End If
            ' Sends the same twelve values, in the same order, as the blocking AddMailingListFile.
            Me.InvokeAsync("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListFileOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
