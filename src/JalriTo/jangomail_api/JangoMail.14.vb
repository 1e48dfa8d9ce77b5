' Wraps remote SOAP report and group-list operations as typed methods on a SoapHttpClientProtocol
' subclass, each offered in up to three forms: a blocking call, a Begin/End pair and an
' event-based Async call. Every form sends the same ordered argument array under an operation name
' string, and that string must match the name of the synchronous method carrying the
' SoapDocumentMethod attribute, because the base class reads the SOAP action, namespaces and
' wrapped literal message shape from that method. Async calls create a completion delegate once
' per instance, keep it in a field, and raise the matching Completed event only when it has
' subscribers. Results come back as an object array whose first element is cast to DataSet,
' XmlNode or String.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Finishes an operation started through BeginInvoke under the name
        ''' Reports_GetAllClicks_XML; the IAsyncResult must be the one that call returned, and
        ''' EndInvoke blocks until the response is in if it has not yet arrived.
        ''' </summary>
        Public Function EndReports_GetAllClicks_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' EndInvoke rethrows any SOAP fault or transport error from the call here, so failures
            ' of the asynchronous request surface on this line rather than in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the result array holds the operation's return value; a missing return
            ' gives Nothing here instead of an exception, since CType of Nothing to a reference
            ' type yields Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the caller cannot tell this
        ''' call's Completed event apart from another one by its state object.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetAllClicks_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the result arrives only through the
        ''' Reports_GetAllClicks_XMLCompleted event, with userState handed back unchanged in the
        ''' event arguments.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' The delegate is built on first use and then reused, so repeated calls share one
            ' callback instance rather than allocating a new one per request.
            If (Me.Reports_GetAllClicks_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_XMLOperationCompleted = AddressOf Me.OnReports_GetAllClicks_XMLOperationCompleted
            End If
            ' Argument order must match the parameter order of the synchronous method of the same
            ' name, because the base class maps the array to the request elements by position.
            Me.InvokeAsync("Reports_GetAllClicks_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetAllClicks_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion object, posted through the synchronization context
        ''' that was current when InvokeAsync ran, and turns it into the typed event arguments for
        ''' subscribers.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_XMLOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing field so that no arguments object is built when
            ' nothing is subscribed; in that case the result, including any error, is dropped
            ' silently.
            If (Not (Me.Reports_GetAllClicks_XMLCompletedEvent) Is Nothing) Then
                ' The completion callback always receives an InvokeCompletedEventArgs from
                ' InvokeAsync, so this cast holds for every call routed through the delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as-is; when Error is
                ' set, reading the typed result on the event arguments is expected to raise it
                ' rather than return a value.
                RaiseEvent Reports_GetAllClicks_XMLCompleted(Me, New Reports_GetAllClicks_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute on this synchronous method also governs the Begin and Async forms below,
        ''' because they pass this method's name to the base class, which looks the attribute up by
        ''' that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAllClicks_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Sends eight values in request order; for example RowDelimiter sits at index 5,
            ' ColDelimiter at 6 and TextQualifier at 7, and swapping any two would send each under
            ' the other's element name.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' The server's reply is returned as one String; any splitting on the delimiters passed
            ' in is left to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request as the blocking method and returns at once; callback runs on
        ''' completion and asyncState is exposed on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginReports_GetAllClicks_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetAllClicks_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called exactly once with the IAsyncResult from BeginReports_GetAllClicks_String
        ''' to collect the String result or the error.
        ''' </summary>
        Public Function EndReports_GetAllClicks_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload, which is enough when only one such
        ''' request is outstanding at a time.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetAllClicks_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the outcome is reported through Reports_GetAllClicks_StringCompleted
        ''' rather than a return value.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetAllClicks_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_StringOperationCompleted = AddressOf Me.OnReports_GetAllClicks_StringOperationCompleted
            End If
            ' Same eight-value array as the blocking call, with the cached delegate as the
            ' completion callback.
            Me.InvokeAsync("Reports_GetAllClicks_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetAllClicks_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion object into Reports_GetAllClicks_StringCompletedEventArgs
        ''' and raises the event only if a handler is attached.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetAllClicks_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetAllClicks_StringCompleted(Me, New Reports_GetAllClicks_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAP action and wrapped literal message format for the DataSet click-by-URL
        ''' report, and those settings also reach the Begin and Async forms named after it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Six values are sent; URL sits at index 3, between JobID and SortBy, matching the
            ' parameter order of this method.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_DataSet", New Object() {Username, Password, JobID, URL, SortBy, SortOrder})
            ' The returned DataSet is whatever the deserializer built from the response; a null
            ' return value comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the DataSet click-by-URL call; pair it with
        ''' EndReports_GetClicksByURL_DataSet to get the result.
        ''' </summary>
        Public Function BeginReports_GetClicksByURL_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetClicksByURL_DataSet", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginReports_GetClicksByURL_DataSet finishes, then
        ''' returns element 0 as a DataSet or rethrows the call's error.
        ''' </summary>
        Public Function EndReports_GetClicksByURL_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that forwards to the full overload with Nothing as the state object.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetClicksByURL_DataSetAsync(Username, Password, JobID, URL, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the DataSet click-by-URL call and reports through
        ''' Reports_GetClicksByURL_DataSetCompleted instead of returning.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetClicksByURL_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_DataSetOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_DataSetOperationCompleted
            End If
            ' The operation name string must stay identical to the synchronous method name, or the
            ' base class cannot find the attribute that describes the request.
            Me.InvokeAsync("Reports_GetClicksByURL_DataSet", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, Me.Reports_GetClicksByURL_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetClicksByURL_DataSetCompleted with the typed arguments; with no
        ''' subscriber the response is discarded.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetClicksByURL_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetClicksByURL_DataSetCompleted(Me, New Reports_GetClicksByURL_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declares the XML variant of the click-by-URL report; its result is handed back as a raw
        ''' XmlNode rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Sends the same six arguments as the DataSet variant; only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_XML", New Object() {Username, Password, JobID, URL, SortBy, SortOrder})
            ' The cast assumes the response element was deserialized as an XmlNode, which the
            ' XmlNode return type of this method drives.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begins the XML click-by-URL call without blocking; the IAsyncResult returned is the only
        ''' handle for collecting the result.
        ''' </summary>
        Public Function BeginReports_GetClicksByURL_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetClicksByURL_XML", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the XML click-by-URL call, rethrowing any fault raised while it ran.
        ''' </summary>
        Public Function EndReports_GetClicksByURL_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state object.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetClicksByURL_XMLAsync(Username, Password, JobID, URL, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based XML click-by-URL call; subscribe to Reports_GetClicksByURL_XMLCompleted
        ''' before calling, since an unsubscribed completion is dropped.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetClicksByURL_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_XMLOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_XMLOperationCompleted
            End If
            ' Uses the delegate field created just above, so the first call on an instance also
            ' wires the completion path.
            Me.InvokeAsync("Reports_GetClicksByURL_XML", New Object() {Username, Password, JobID, URL, SortBy, SortOrder}, Me.Reports_GetClicksByURL_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the completion object into Reports_GetClicksByURL_XMLCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetClicksByURL_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetClicksByURL_XMLCompleted(Me, New Reports_GetClicksByURL_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String form of the click-by-URL report, taking the delimiter and qualifier values after
        ''' the sort arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetClicksByURL_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetClicksByURL_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Nine values in order; for example index 3 is URL and indices 6 to 8 are
            ' RowDelimiter, ColDelimiter and TextQualifier.
            Dim results() As Object = Me.Invoke("Reports_GetClicksByURL_String", New Object() {Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the String click-by-URL call; all nine request values plus callback and state are
        ''' handed to BeginInvoke.
        ''' </summary>
        Public Function BeginReports_GetClicksByURL_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetClicksByURL_String", New Object() {Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String result of BeginReports_GetClicksByURL_String or rethrows its error.
        ''' </summary>
        Public Function EndReports_GetClicksByURL_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetClicksByURL_StringAsync(Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based String click-by-URL call, completing through
        ''' Reports_GetClicksByURL_StringCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetClicksByURL_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal URL As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetClicksByURL_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetClicksByURL_StringOperationCompleted = AddressOf Me.OnReports_GetClicksByURL_StringOperationCompleted
            End If
            ' The array must list the same nine values in the same order as the blocking method's
            ' parameters.
            Me.InvokeAsync("Reports_GetClicksByURL_String", New Object() {Username, Password, JobID, URL, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetClicksByURL_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetClicksByURL_StringCompleted only when a handler is attached, wrapping
        ''' the raw results and error.
        ''' </summary>
        Private Sub OnReports_GetClicksByURL_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetClicksByURL_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetClicksByURL_StringCompleted(Me, New Reports_GetClicksByURL_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation names here are spelled with Dataset, not DataSet; the spelling must stay
        ''' exactly as the method name, since the Invoke calls below look the method up by that
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Five values are sent: credentials, JobID and the two sort arguments, in that order.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Returns element 0 of the reply as a DataSet, or Nothing when the reply carries no
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the complaints-by-campaign DataSet call and returns an IAsyncResult for
        ''' EndReports_GetComplaintsByCampaign_Dataset.
        ''' </summary>
        Public Function BeginReports_GetComplaintsByCampaign_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetComplaintsByCampaign_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the DataSet from the matching Begin call, surfacing any call error
        ''' here.
        ''' </summary>
        Public Function EndReports_GetComplaintsByCampaign_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state object to the full overload.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetComplaintsByCampaign_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based complaints-by-campaign DataSet call; the result reaches subscribers of
        ''' Reports_GetComplaintsByCampaign_DatasetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_DatasetOperationCompleted
            End If
            ' Sends the same five-value array as the blocking call, under the Dataset-spelled
            ' operation name.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetComplaintsByCampaign_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs from the completion
        ''' object and raises the event when subscribed.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetComplaintsByCampaign_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetComplaintsByCampaign_DatasetCompleted(Me, New Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the complaints-by-campaign report, with the same inputs as the Dataset form
        ''' and an XmlNode result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Five values in the same order as the Dataset form; only the operation name changes
            ' the reply format.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begins the XML complaints call; collect the result with
        ''' EndReports_GetComplaintsByCampaign_XML.
        ''' </summary>
        Public Function BeginReports_GetComplaintsByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetComplaintsByCampaign_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the XmlNode from the matching Begin call, or rethrows its error.
        ''' </summary>
        Public Function EndReports_GetComplaintsByCampaign_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetComplaintsByCampaign_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based XML complaints call, reporting through
        ''' Reports_GetComplaintsByCampaign_XMLCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_XMLOperationCompleted
            End If
            ' Hands the five values and the cached delegate to InvokeAsync, which returns at once.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetComplaintsByCampaign_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetComplaintsByCampaign_XMLCompleted with typed arguments if anything is
        ''' subscribed.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetComplaintsByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetComplaintsByCampaign_XMLCompleted(Me, New Reports_GetComplaintsByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String form of the complaints report; adds the row, column and qualifier values after
        ''' the sort arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight values, with RowDelimiter at index 5, ColDelimiter at 6 and TextQualifier at
            ' 7, matching the parameter order.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByCampaign_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the String complaints call; pair it with
        ''' EndReports_GetComplaintsByCampaign_String.
        ''' </summary>
        Public Function BeginReports_GetComplaintsByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetComplaintsByCampaign_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the String complaints call ends, then returns its String or rethrows its
        ''' error.
        ''' </summary>
        Public Function EndReports_GetComplaintsByCampaign_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing state object.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetComplaintsByCampaign_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based String complaints call, completing through
        ''' Reports_GetComplaintsByCampaign_StringCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetComplaintsByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetComplaintsByCampaign_StringOperationCompleted
            End If
            ' The array mirrors the blocking method's eight parameters exactly.
            Me.InvokeAsync("Reports_GetComplaintsByCampaign_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetComplaintsByCampaign_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion object in Reports_GetComplaintsByCampaign_StringCompletedEventArgs
        ''' and raises the event when subscribed.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByCampaign_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetComplaintsByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetComplaintsByCampaign_StringCompleted(Me, New Reports_GetComplaintsByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Group list as a DataSet; needs only the two credential values, with no job or sort
        ''' inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetList_DataSet(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
            ' Two-element array: Username at index 0, Password at index 1.
            Dim results() As Object = Me.Invoke("Groups_GetList_DataSet", New Object() {Username, Password})
            ' Element 0 of the reply is returned as a DataSet, or Nothing if the reply has no
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the group-list DataSet call; collect it with EndGroups_GetList_DataSet.
        ''' </summary>
        Public Function BeginGroups_GetList_DataSet(ByVal Username As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetList_DataSet", New Object() {Username, Password}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the matching Begin call or rethrows its error.
        ''' </summary>
        Public Function EndGroups_GetList_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Groups_GetList_DataSetAsync(ByVal Username As String, ByVal Password As String)
            Me.Groups_GetList_DataSetAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based group-list DataSet call, reporting through Groups_GetList_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Groups_GetList_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.Groups_GetList_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetList_DataSetOperationCompleted = AddressOf Me.OnGroups_GetList_DataSetOperationCompleted
            End If
            ' The delegate passed here is the one cached in
            ' Groups_GetList_DataSetOperationCompleted on first use.
            Me.InvokeAsync("Groups_GetList_DataSet", New Object() {Username, Password}, Me.Groups_GetList_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Groups_GetList_DataSetCompleted with typed arguments only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGroups_GetList_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetList_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetList_DataSetCompleted(Me, New Groups_GetList_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the group list; same two inputs, XmlNode result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetList_XML(ByVal Username As String, ByVal Password As String) As System.Xml.XmlNode
            ' Sends the two credential values under the XML operation name.
            Dim results() As Object = Me.Invoke("Groups_GetList_XML", New Object() {Username, Password})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begins the XML group-list call; collect it with EndGroups_GetList_XML.
        ''' </summary>
        Public Function BeginGroups_GetList_XML(ByVal Username As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetList_XML", New Object() {Username, Password}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the XmlNode from the matching Begin call, surfacing any call error here.
        ''' </summary>
        Public Function EndGroups_GetList_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state object.
        ''' </summary>
        Public Overloads Sub Groups_GetList_XMLAsync(ByVal Username As String, ByVal Password As String)
            Me.Groups_GetList_XMLAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based XML group-list call, completing through Groups_GetList_XMLCompleted.
        ''' </summary>
        Public Overloads Sub Groups_GetList_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.Groups_GetList_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetList_XMLOperationCompleted = AddressOf Me.OnGroups_GetList_XMLOperationCompleted
            End If
            ' Two-value array plus the cached completion delegate.
            Me.InvokeAsync("Groups_GetList_XML", New Object() {Username, Password}, Me.Groups_GetList_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds Groups_GetList_XMLCompletedEventArgs and raises the event if subscribed.
        ''' </summary>
        Private Sub OnGroups_GetList_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetList_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetList_XMLCompleted(Me, New Groups_GetList_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String form of the group list; the three formatting values follow the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetList_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Five values: credentials at 0 and 1, then RowDelimiter, ColDelimiter and
            ' TextQualifier at 2, 3 and 4.
            Dim results() As Object = Me.Invoke("Groups_GetList_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the String group-list call; collect it with EndGroups_GetList_String.
        ''' </summary>
        Public Function BeginGroups_GetList_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetList_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String from the matching Begin call or rethrows its error.
        ''' </summary>
        Public Function EndGroups_GetList_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Groups_GetList_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Groups_GetList_StringAsync(Username, Password, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based String group-list call; the outcome is delivered through the completion
        ''' delegate cached in Groups_GetList_StringOperationCompleted.
        ''' </summary>
        Public Overloads Sub Groups_GetList_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Groups_GetList_StringOperationCompleted Is Nothing) Then
                Me.Groups_GetList_StringOperationCompleted = AddressOf Me.OnGroups_GetList_StringOperationCompleted
            End If
            ' Sends the same five-value array as the blocking method, using the delegate set up
            ' just above.
            Me.InvokeAsync("Groups_GetList_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, Me.Groups_GetList_StringOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
