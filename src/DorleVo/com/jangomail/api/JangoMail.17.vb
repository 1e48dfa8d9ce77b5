' Exposes remote SOAP operations for opens, all clicks, clicks by URL, complaints by campaign and
' group lists as methods on a web-service client. Most operations come in up to three shapes: a
' blocking function that calls Invoke and casts element 0 of the reply, an Async overload without
' userState that forwards Nothing, and an Async overload that lazily creates a completion delegate
' and hands the call to InvokeAsync. When an asynchronous reply arrives, the matching private
' On...OperationCompleted handler wraps the framework's InvokeCompletedEventArgs in a typed
' argument and raises that operation's Completed event. Every method shown takes Username and
' Password and sends them as ordinary message parameters with the request.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the opens report as a DataSet without blocking: control returns at once and the
        ''' reply comes later through the Reports_GetOpens_DataSetCompleted event. userState is
        ''' carried through unchanged and comes back as the event's UserState, so a caller running
        ''' several requests can tell the replies apart. It is also the key that CancelAsync uses to
        ''' cancel this call.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and stored in its
            ' field. Later calls on the same instance reuse that one delegate instead of building
            ' a new one each time.
            If (Me.Reports_GetOpens_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_DataSetOperationCompleted = AddressOf Me.OnReports_GetOpens_DataSetOperationCompleted
            End If
            ' The operation name string must match the name of the attributed proxy method,
            ' because Invoke and InvokeAsync look up the SOAP metadata by that name. The array
            ' must list arguments in that method's parameter order: Username 0, Password 1, JobID
            ' 2, SortBy 3, SortOrder 4, WhichTime 5.
            Me.InvokeAsync("Reports_GetOpens_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, Me.Reports_GetOpens_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous exchange finishes. arg is the InvokeCompletedEventArgs that
        ''' InvokeAsync builds, holding the reply array, any exception, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Private Sub OnReports_GetOpens_DataSetOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field. With no subscribers the reply is dropped
            ' quietly and no typed event-args object is built.
            If (Not (Me.Reports_GetOpens_DataSetCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for this callback, because only InvokeAsync calls it, and
                ' InvokeAsync always passes InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown on this path. A faulted or cancelled call still raises
                ' the event, with Error or Cancelled set, so a handler has to check those before
                ' it uses the result.
                RaiseEvent Reports_GetOpens_DataSetCompleted(Me, New Reports_GetOpens_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction URI, the request and response namespaces, literal use and wrapped style
        ''' fix the wire format. Each argument becomes a child element named after its VB parameter,
        ''' inside a wrapper element named after the operation. Renaming a parameter or editing this
        ''' attribute therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String) As System.Xml.XmlNode
            ' Invoke blocks the calling thread until the reply is deserialised. A SOAP fault
            ' surfaces as a thrown SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_XML", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime})
            ' results puts the return value first and any out parameters after it. This operation
            ' has none, so only element 0 is read and cast to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Shorthand overload: it forwards to the overload below with userState set to Nothing. The
        ''' Completed event then reports no caller state, and there is no distinct token to pass to
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String)
            Me.Reports_GetOpens_XMLAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same asynchronous flow as the DataSet variant, but the Completed event delivers an
        ''' XmlNode result wrapped in Reports_GetOpens_XMLCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal userState As Object)
            ' Each operation keeps its own completion delegate field. That way each reply is
            ' routed to the handler that raises the correct typed event.
            If (Me.Reports_GetOpens_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_XMLOperationCompleted = AddressOf Me.OnReports_GetOpens_XMLOperationCompleted
            End If
            ' Argument order has to match the synchronous Reports_GetOpens_XML parameter list
            ' exactly, because serialisation follows that method's metadata, not this overload's.
            Me.InvokeAsync("Reports_GetOpens_XML", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, Me.Reports_GetOpens_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called on completion of Reports_GetOpens_XML requests only, because this handler is
        ''' wired solely to that operation's delegate.
        ''' </summary>
        Private Sub OnReports_GetOpens_XMLOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the XML reply, including any error it carried, is
            ' discarded with no trace.
            If (Not (Me.Reports_GetOpens_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight through. Any
                ' interpretation of the reply array is left to the typed event-args class.
                RaiseEvent Reports_GetOpens_XMLCompleted(Me, New Reports_GetOpens_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds three formatting arguments to the opens report request. The client does no parsing
        ''' of its own; whatever delimited text the server produces is returned as one String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Nine arguments in fixed order. For example RowDelimiter sits at index 6,
            ' ColDelimiter at 7 and TextQualifier at 8, after the six report arguments shared with
            ' the DataSet and XML forms.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_String", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier})
            ' The reply's single return element is cast to String. Splitting it into rows and
            ' columns using the delimiters supplied is up to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards every formatting argument unchanged and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetOpens_StringAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous String form takes ten parameters. The first nine go into the request
        ''' array; userState stays on the client and is only echoed back.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The delegate is created lazily so the handler is bound once per client instance.
            If (Me.Reports_GetOpens_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_StringOperationCompleted = AddressOf Me.OnReports_GetOpens_StringOperationCompleted
            End If
            ' The array must stay in step with Reports_GetOpens_String. Inserting or reordering a
            ' parameter there without doing the same here would send values under the wrong
            ' element names.
            Me.InvokeAsync("Reports_GetOpens_String", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetOpens_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Reports_GetOpens_String calls, dispatched through the delegate
        ''' stored above.
        ''' </summary>
        Private Sub OnReports_GetOpens_StringOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.Reports_GetOpens_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply's string, any exception, the cancellation flag and userState are
                ' handed to the typed args unchanged.
                RaiseEvent Reports_GetOpens_StringCompleted(Me, New Reports_GetOpens_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The all-clicks report drops WhichTime compared with the opens report. Its request
        ''' carries only five values: credentials, JobID and the two sort settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAllClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' The array is {Username, Password, JobID, SortBy, SortOrder}, so SortOrder is index
            ' 4, the last element.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' The cast succeeds only if the deserialised return value is a DataSet or Nothing. Any
            ' other type would raise InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full asynchronous overload.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetAllClicks_DataSetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of Reports_GetAllClicks_DataSet. The reply is delivered through
        ''' Reports_GetAllClicks_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Binds the all-clicks DataSet completion handler once, on the first asynchronous
            ' call.
            If (Me.Reports_GetAllClicks_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_DataSetOperationCompleted = AddressOf Me.OnReports_GetAllClicks_DataSetOperationCompleted
            End If
            ' Must list the same five values in the same order as the synchronous method.
            Me.InvokeAsync("Reports_GetAllClicks_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetAllClicks_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of asynchronous all-clicks DataSet requests.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_DataSetOperationCompleted(ByVal arg As Object)
            ' Nothing happens for the reply unless a handler has subscribed to
            ' Reports_GetAllClicks_DataSetCompleted.
            If (Not (Me.Reports_GetAllClicks_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled request still reaches subscribers here, with Cancelled set to True.
                RaiseEvent Reports_GetAllClicks_DataSetCompleted(Me, New Reports_GetAllClicks_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the all-clicks report. The attribute's action URI differs from the DataSet
        ''' form only in its suffix, and that suffix selects the server's response shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAllClicks_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Sends the five all-clicks arguments and blocks until the XmlNode reply is available.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Returns the first reply element as an XmlNode. No copy or validation is done on the
            ' client.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetAllClicks_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the all-clicks XML request and returns immediately. The result comes through
        ''' Reports_GetAllClicks_XMLCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Keeps one reusable delegate for all-clicks XML completions.
            If (Me.Reports_GetAllClicks_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_XMLOperationCompleted = AddressOf Me.OnReports_GetAllClicks_XMLOperationCompleted
            End If
            ' The operation name here and the attribute's action URI both end in _XML and must
            ' stay paired with the synchronous method's name.
            Me.InvokeAsync("Reports_GetAllClicks_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetAllClicks_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous all-clicks XML calls.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_XMLOperationCompleted(ByVal arg As Object)
            ' Guards against raising an event that has no listeners.
            If (Not (Me.Reports_GetAllClicks_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply in Reports_GetAllClicks_XMLCompletedEventArgs for subscribers.
                RaiseEvent Reports_GetAllClicks_XMLCompleted(Me, New Reports_GetAllClicks_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String form of the all-clicks report. The three formatting arguments follow the five
        ''' report arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAllClicks_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight values in order. RowDelimiter at index 5, ColDelimiter at 6 and TextQualifier
            ' at 7, one position earlier than in the opens String form because there is no
            ' WhichTime.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the delimited text exactly as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds a Nothing userState and defers to the full overload.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetAllClicks_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous all-clicks String call. Nine parameters, of which eight are sent to the
        ''' server.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' One delegate per instance for this operation's completions.
            If (Me.Reports_GetAllClicks_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_StringOperationCompleted = AddressOf Me.OnReports_GetAllClicks_StringOperationCompleted
            End If
            ' Order must match Reports_GetAllClicks_String, or the server receives values under
            ' the wrong element names.
            Me.InvokeAsync("Reports_GetAllClicks_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetAllClicks_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous all-clicks String calls.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_StringOperationCompleted(ByVal arg As Object)
            ' Drops the reply when nobody is subscribed.
            If (Not (Me.Reports_GetAllClicks_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards result, error, cancel flag and userState to the typed event.
                RaiseEvent Reports_GetAllClicks_StringCompleted(Me, New Reports_GetAllClicks_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Clicks report narrowed to one URL. URL is inserted after JobID, so every later parameter
        ''' shifts one place to the right compared with the all-clicks report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Worked order: Username 0, Password 1, JobID 2, URL 3, SortBy 4, SortOrder 5, giving
            ' six elements in total.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_DataSet", New Object() {Username, Password, JobID, URL, SortBy, SortOrder})
            ' Returns the DataSet from the first reply element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetClicksByURL_DataSetAsync(Username, Password, JobID, URL, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking clicks-by-URL DataSet request. The result arrives in
        ''' Reports_GetClicksByURL_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Lazily binds this operation's completion handler.
            If (Me.Reports_GetClicksByURL_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_DataSetOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_DataSetOperationCompleted
            End If
            ' URL must stay at index 3 to line up with the synchronous method's parameter list.
            Me.InvokeAsync("Reports_GetClicksByURL_DataSet", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, Me.Reports_GetClicksByURL_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous clicks-by-URL DataSet calls.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_DataSetOperationCompleted(ByVal arg As Object)
            ' Only builds and raises the event when there is a subscriber.
            If (Not (Me.Reports_GetClicksByURL_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the completed reply to listeners, whether it succeeded, faulted or was
                ' cancelled.
                RaiseEvent Reports_GetClicksByURL_DataSetCompleted(Me, New Reports_GetClicksByURL_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML variant of the per-URL clicks report. It takes the same six arguments as the DataSet
        ''' variant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Blocking call. A SOAP fault raises an exception instead of returning.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_XML", New Object() {Username, Password, JobID, URL, SortBy, SortOrder})
            ' Casts the first reply element to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetClicksByURL_XMLAsync(Username, Password, JobID, URL, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the per-URL clicks XML request asynchronously.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Reuses one completion delegate across calls.
            If (Me.Reports_GetClicksByURL_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_XMLOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_XMLOperationCompleted
            End If
            ' Same six-element order as Reports_GetClicksByURL_XML.
            Me.InvokeAsync("Reports_GetClicksByURL_XML", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, Me.Reports_GetClicksByURL_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous clicks-by-URL XML calls.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_XMLOperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler is attached.
            If (Not (Me.Reports_GetClicksByURL_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Reports_GetClicksByURL_XMLCompleted with the reply wrapped in its typed
                ' args.
                RaiseEvent Reports_GetClicksByURL_XMLCompleted(Me, New Reports_GetClicksByURL_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest request shown: nine arguments, combining the URL filter with the three
        ''' text-formatting arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Order: credentials 0–1, JobID 2, URL 3, SortBy 4, SortOrder 5, RowDelimiter 6,
            ' ColDelimiter 7, TextQualifier 8.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_String", New Object() {Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the server's delimited text unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Defers to the full overload, adding Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetClicksByURL_StringAsync(Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous per-URL String call. Ten parameters, of which the last, userState, is kept
        ''' local to the client.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Binds the completion handler on first use only.
            If (Me.Reports_GetClicksByURL_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_StringOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_StringOperationCompleted
            End If
            ' Must mirror Reports_GetClicksByURL_String's parameter order element for element.
            Me.InvokeAsync("Reports_GetClicksByURL_String", New Object() {Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetClicksByURL_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous clicks-by-URL String calls.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_StringOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args and no notification.
            If (Not (Me.Reports_GetClicksByURL_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers result, error, cancel flag and userState to subscribers.
                RaiseEvent Reports_GetClicksByURL_StringCompleted(Me, New Reports_GetClicksByURL_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Complaints report for one job. The spelling Dataset in the method name, the action URI
        ''' and the Invoke string must all stay identical, because the lookup and the wire action
        ''' both depend on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Same five-argument layout as the all-clicks report.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Returns the DataSet from reply element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetComplaintsByCampaign_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the complaints DataSet request. The reply arrives through
        ''' Reports_GetComplaintsByCampaign_DatasetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate.
            If (Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_DatasetOperationCompleted
            End If
            ' The operation string keeps the Dataset spelling so that it matches the synchronous
            ' method name.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous complaints DataSet calls.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_DatasetOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler has subscribed.
            If (Not (Me.Reports_GetComplaintsByCampaign_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the finished reply to listeners through its typed args.
                RaiseEvent Reports_GetComplaintsByCampaign_DatasetCompleted(Me, New Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the complaints report, with the same five arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Blocks for the reply and throws if the service returns a fault.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Casts the first reply element to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetComplaintsByCampaign_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous complaints XML request.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' One delegate per client instance for this operation.
            If (Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_XMLOperationCompleted
            End If
            ' Arguments in the synchronous method's order.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous complaints XML calls.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_XMLOperationCompleted(ByVal arg As Object)
            ' Returns without action when nothing listens.
            If (Not (Me.Reports_GetComplaintsByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with the reply data.
                RaiseEvent Reports_GetComplaintsByCampaign_XMLCompleted(Me, New Reports_GetComplaintsByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Complaints report as delimited text. The eight arguments are laid out like the
        ''' all-clicks String form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' RowDelimiter 5, ColDelimiter 6, TextQualifier 7.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the reply string as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds Nothing as userState and forwards.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetComplaintsByCampaign_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous complaints String request.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Binds the handler once per instance.
            If (Me.Reports_GetComplaintsByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_StringOperationCompleted
            End If
            ' Must keep the eight-element order of the synchronous method.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetComplaintsByCampaign_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous complaints String calls.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_StringOperationCompleted(ByVal arg As Object)
            ' Ignores the reply if unsubscribed.
            If (Not (Me.Reports_GetComplaintsByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps and raises the completion data for subscribers.
                RaiseEvent Reports_GetComplaintsByCampaign_StringCompleted(Me, New Reports_GetComplaintsByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists groups for the account. This operation sends only the two credentials and no job
        ''' or sort arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetList_DataSet(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
            ' A two-element array: Username at 0, Password at 1.
            Dim results() As Object = Me.Invoke("Groups_GetList_DataSet", New Object() {Username, Password})
            ' Returns the DataSet in the first reply element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Groups_GetList_DataSetAsync(ByVal Username As String, ByVal Password As String)
            Me.Groups_GetList_DataSetAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous group list as a DataSet, reported through Groups_GetList_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Groups_GetList_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.Groups_GetList_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetList_DataSetOperationCompleted = AddressOf Me.OnGroups_GetList_DataSetOperationCompleted
            End If
            ' Sends just the credentials. Order must match Groups_GetList_DataSet.
            Me.InvokeAsync("Groups_GetList_DataSet", New Object() {Username, Password}, Me.Groups_GetList_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous group-list DataSet calls.
        ''' </summary>
        Private Sub OnGroups_GetList_DataSetOperationCompleted(ByVal arg As Object)
            ' No event is raised without subscribers.
            If (Not (Me.Groups_GetList_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the result, error, cancel flag and userState to the typed args.
                RaiseEvent Groups_GetList_DataSetCompleted(Me, New Groups_GetList_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the group list, again carrying only the two credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetList_XML(ByVal Username As String, ByVal Password As String) As System.Xml.XmlNode
            ' Blocking call with a two-element argument array.
            Dim results() As Object = Me.Invoke("Groups_GetList_XML", New Object() {Username, Password})
            ' Casts reply element 0 to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Starts the group-list XML request asynchronously by forwarding to the userState overload
        ''' with Nothing.
        ''' </summary>
        Public Overloads Sub Groups_GetList_XMLAsync(ByVal Username As String, ByVal Password As String)
            Me.Groups_GetList_XMLAsync(Username, Password, Nothing)
        End Sub
        
    End Class
    
End Namespace
