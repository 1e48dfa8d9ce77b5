' Client-side SOAP proxy methods that send account credentials and request values to a remote web
' service over HTTP, and return its reply as a DataSet, XmlNode or String. Each synchronous method
' packs its arguments into an object array in declaration order, calls the base Invoke with its
' own method name, and casts the first returned element. Each asynchronous pair defers to an
' overload taking userState. That overload caches a completion delegate on first use and calls
' InvokeAsync. When the reply arrives, the matching private handler wraps the framework's
' InvokeCompletedEventArgs into an operation-specific args object and raises the Completed event
' only if handlers are attached.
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
        ''' Starts the AuthenticateUser call without blocking and returns at once; the outcome is
        ''' reported later through the AuthenticateUserCompleted event. The userState object travels
        ''' unchanged and comes back in the event args. Callers with several requests outstanding
        ''' can pass a distinct value for each, to tell results apart or to cancel one with
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub AuthenticateUserAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' The completion delegate is built once, on the first asynchronous call, and reused
            ' afterwards. Because it points at the private handler below, every AuthenticateUser
            ' completion passes through that handler.
            If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
                Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
            End If
            ' Username and Password travel in that order. InvokeAsync matches the array by
            ' position to the parameters of the method named by the string, so reordering the
            ' array, or renaming that method without changing the string, breaks serialization.
            ' Transport errors and SOAP faults are not thrown here; they arrive in the Error
            ' property of the completion args.
            Me.InvokeAsync("AuthenticateUser", New Object() {Username, Password}, Me.AuthenticateUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes, on the synchronization context that InvokeAsync captured
        ''' (the UI thread for a Windows Forms caller), and receives the framework's completion args
        ''' typed as Object.
        ''' </summary>
        Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
            ' AuthenticateUserCompletedEvent is the hidden delegate field that Visual Basic
            ' generates for the event. When it is Nothing, no handler is attached, so no args
            ' object is built and the reply is dropped.
            If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast
                ' recovers the Results, Error, Cancelled and UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded return values, with the reply at index 0. Error is
                ' set when the call failed, and Cancelled is set when it was cancelled. All four
                ' values are forwarded together, with this proxy as sender.
                RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header sent with the request. Literal use with
        ''' Wrapped style places the parameters inside a single element named after the operation,
        ''' in the given request namespace. The reply is read from the matching response namespace,
        ''' so these strings must agree with what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Blocks until the reply arrives. Invoke finds this proxy method by the name string to
            ' read its attribute and parameter names, so the string must equal the function's
            ' name. The five-element array follows the parameter order; for example, JobID 42 goes
            ' at index 2 and is sent as an xsd:int. A SOAP fault surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Invoke returns the return value first, followed by any out values, so index 0 is the
            ' DataSet built from the response. A Nothing reply passes through CType as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. It suits a caller with only one
        ''' such request outstanding at a time.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetRecipientActions_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetRecipientActions_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Lazy creation keeps a single delegate per operation for the life of this proxy
            ' instance, shared by every Reports_GetRecipientActions_Dataset completion.
            If (Me.Reports_GetRecipientActions_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_DatasetOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_DatasetOperationCompleted
            End If
            ' Uses the same five arguments, in the same order, as the synchronous call. The cached
            ' delegate is what InvokeAsync calls back when the response or an error comes in.
            Me.InvokeAsync("Reports_GetRecipientActions_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetRecipientActions_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the DataSet form of the recipient-actions report. It unwraps the
        ''' framework args and republishes them as Reports_GetRecipientActions_DatasetCompleted.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is forwarded still untyped inside Results, exactly as the framework
                ' decoded it.
                RaiseEvent Reports_GetRecipientActions_DatasetCompleted(Me, New Reports_GetRecipientActions_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the recipient-actions request shape with the DataSet variant, but the response
        ''' element is deserialized as raw XML instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' The action name differs from the DataSet form only in its suffix, so the two string
            ' literals must not be swapped: each must name its own proxy method.
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Index 0 is cast to XmlNode. The caller navigates it with DOM or XPath methods rather
            ' than tables.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and defers to the full overload below.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetRecipientActions_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetRecipientActions_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Creates the XML-variant completion delegate only on the first asynchronous request.
            If (Me.Reports_GetRecipientActions_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_XMLOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_XMLOperationCompleted
            End If
            ' Same argument array as the synchronous XML call. The reply is delivered to the
            ' handler below rather than returned.
            Me.InvokeAsync("Reports_GetRecipientActions_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetRecipientActions_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetRecipientActions_XMLCompleted with the framework's result, error,
        ''' cancel flag and user state.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The XmlNode reply is still at index 0 of Results when it is handed on.
                RaiseEvent Reports_GetRecipientActions_XMLCompleted(Me, New Reports_GetRecipientActions_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text form of the recipient-actions report. Three extra string parameters control how
        ''' rows, columns and quoted values appear in the returned text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight arguments: indexes 5, 6 and 7 carry RowDelimiter, ColDelimiter and
            ' TextQualifier, passed through unchanged to the server. Because binding is
            ' positional, swapping two of them in the array swaps their roles.
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' The whole report comes back as one String at index 0. No splitting happens on the
            ' client side.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the eight arguments plus Nothing as userState to the nine-parameter overload.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetRecipientActions_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetRecipientActions_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The delegate for the text report is created once and then reused for every later
            ' call.
            If (Me.Reports_GetRecipientActions_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_StringOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_StringOperationCompleted
            End If
            ' Array order must match the synchronous text method exactly, including the three
            ' delimiter strings at the end.
            Me.InvokeAsync("Reports_GetRecipientActions_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetRecipientActions_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the text report. It raises
        ''' Reports_GetRecipientActions_StringCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report string is forwarded inside Results, together with any error and the
                ' cancel flag.
                RaiseEvent Reports_GetRecipientActions_StringCompleted(Me, New Reports_GetRecipientActions_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Survey-response report as a DataSet. Unlike the recipient-actions report, it takes no
        ''' SortOrder.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String) As System.Data.DataSet
            ' The array holds four elements (Username, Password, JobID, SortBy), matching the
            ' function's four parameters.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_Dataset", New Object() {Username, Password, JobID, SortBy})
            ' Index 0 holds the DataSet. An empty report still arrives as whatever the server
            ' returns, and is cast without further checks.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and delegates to the full survey DataSet overload.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String)
            Me.Reports_GetSurveyResponses_DatasetAsync(Username, Password, JobID, SortBy, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSurveyResponses_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal userState As Object)
            ' The completion delegate for the survey DataSet is built lazily on first use.
            If (Me.Reports_GetSurveyResponses_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_DatasetOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_DatasetOperationCompleted
            End If
            ' Same four arguments as the synchronous survey DataSet call, in the same order.
            Me.InvokeAsync("Reports_GetSurveyResponses_Dataset", New Object() {Username, Password, JobID, SortBy}, Me.Reports_GetSurveyResponses_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the survey DataSet completion as
        ''' Reports_GetSurveyResponses_DatasetCompleted.
        ''' </summary>
        Private Sub OnReports_GetSurveyResponses_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSurveyResponses_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged to the typed
                ' args.
                RaiseEvent Reports_GetSurveyResponses_DatasetCompleted(Me, New Reports_GetSurveyResponses_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the survey-response report. It uses the same four parameters as the DataSet
        ''' form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String) As System.Xml.XmlNode
            ' The operation name string must stay identical to this function's name for Invoke to
            ' find its metadata.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_XML", New Object() {Username, Password, JobID, SortBy})
            ' Casts index 0 to XmlNode. A reply of another type raises InvalidCastException here.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for a single outstanding survey XML request.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String)
            Me.Reports_GetSurveyResponses_XMLAsync(Username, Password, JobID, SortBy, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSurveyResponses_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal userState As Object)
            ' The cached delegate ties every survey XML completion to the handler below.
            If (Me.Reports_GetSurveyResponses_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_XMLOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_XMLOperationCompleted
            End If
            ' Starts the survey XML request without blocking. Errors come back through the event
            ' rather than as exceptions.
            Me.InvokeAsync("Reports_GetSurveyResponses_XML", New Object() {Username, Password, JobID, SortBy}, Me.Reports_GetSurveyResponses_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the survey XML completion. It builds the args object only when someone is
        ''' listening.
        ''' </summary>
        Private Sub OnReports_GetSurveyResponses_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSurveyResponses_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The XmlNode reply remains at index 0 of Results when forwarded.
                RaiseEvent Reports_GetSurveyResponses_XMLCompleted(Me, New Reports_GetSurveyResponses_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text form of the survey report. It takes seven parameters, because there is no SortOrder
        ''' before the delimiters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' With SortOrder absent, the delimiters shift down one place: RowDelimiter at index 4,
            ' ColDelimiter at 5 and TextQualifier at 6.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_String", New Object() {Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the flattened survey report as a single String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seven survey-text arguments plus Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetSurveyResponses_StringAsync(Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSurveyResponses_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazily creates the delegate for the survey text completion.
            If (Me.Reports_GetSurveyResponses_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_StringOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_StringOperationCompleted
            End If
            ' The seven-element array must mirror the synchronous survey text call, including the
            ' delimiter positions.
            Me.InvokeAsync("Reports_GetSurveyResponses_String", New Object() {Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetSurveyResponses_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetSurveyResponses_StringCompleted with the framework's completion data.
        ''' </summary>
        Private Sub OnReports_GetSurveyResponses_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSurveyResponses_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the report string, still inside Results, along with the error, cancel
                ' flag and user state.
                RaiseEvent Reports_GetSurveyResponses_StringCompleted(Me, New Reports_GetSurveyResponses_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text report over a date range rather than a single JobID, again formatted with the three
        ''' delimiter strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailReport_Multiple_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailReport_Multiple_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' BeginDate and EndDate sit at indexes 2 and 3 and are serialized as xsd:dateTime.
            ' Their Kind decides the offset written: Utc gives a Z suffix, Local gives a local
            ' offset, and Unspecified gives none. Date is a value type, so it can never be
            ' Nothing.
            Dim results() As Object = Me.Invoke("GetMassEmailReport_Multiple_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' The combined report for the range comes back as a single String at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and defers to the eight-parameter overload.
        ''' </summary>
        Public Overloads Sub GetMassEmailReport_Multiple_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.GetMassEmailReport_Multiple_StringAsync(Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub GetMassEmailReport_Multiple_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The delegate for the date-range report is created on the first asynchronous call
            ' only.
            If (Me.GetMassEmailReport_Multiple_StringOperationCompleted Is Nothing) Then
                Me.GetMassEmailReport_Multiple_StringOperationCompleted = AddressOf Me.OnGetMassEmailReport_Multiple_StringOperationCompleted
            End If
            ' Same seven arguments as the synchronous call. Both dates are serialized the same way
            ' as there.
            Me.InvokeAsync("GetMassEmailReport_Multiple_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.GetMassEmailReport_Multiple_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the date-range report completion as
        ''' GetMassEmailReport_Multiple_StringCompleted.
        ''' </summary>
        Private Sub OnGetMassEmailReport_Multiple_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailReport_Multiple_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report string travels in Results, together with any failure recorded in
                ' Error.
                RaiseEvent GetMassEmailReport_Multiple_StringCompleted(Me, New GetMassEmailReport_Multiple_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an IP address string for the server to add. The reply is returned as plain text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SMTPRelay_AddIP", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMTPRelay_AddIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String) As String
            ' The address is not parsed or checked before sending, so any text in IPAddress
            ' reaches the server unchanged at index 2.
            Dim results() As Object = Me.Invoke("SMTPRelay_AddIP", New Object() {Username, Password, IPAddress})
            ' Index 0 holds the server's textual reply, which the caller must interpret.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for the add-address request.
        ''' </summary>
        Public Overloads Sub SMTPRelay_AddIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String)
            Me.SMTPRelay_AddIPAsync(Username, Password, IPAddress, Nothing)
        End Sub
        
        Public Overloads Sub SMTPRelay_AddIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal userState As Object)
            ' Lazily creates the delegate for add-address completions.
            If (Me.SMTPRelay_AddIPOperationCompleted Is Nothing) Then
                Me.SMTPRelay_AddIPOperationCompleted = AddressOf Me.OnSMTPRelay_AddIPOperationCompleted
            End If
            ' Sends the same three arguments as the synchronous add-address call, without
            ' blocking.
            Me.InvokeAsync("SMTPRelay_AddIP", New Object() {Username, Password, IPAddress}, Me.SMTPRelay_AddIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SMTPRelay_AddIPCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSMTPRelay_AddIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.SMTPRelay_AddIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply text stays inside Results, and any transport or SOAP failure is
                ' carried in Error.
                RaiseEvent SMTPRelay_AddIPCompleted(Me, New SMTPRelay_AddIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of the add-address call. It has the same three parameters and a String
        ''' reply, but a different SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SMTPRelay_DeleteIP", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMTPRelay_DeleteIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String) As String
            ' The address goes at index 2 exactly as given. The server's text reply comes back at
            ' index 0.
            Dim results() As Object = Me.Invoke("SMTPRelay_DeleteIP", New Object() {Username, Password, IPAddress})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for the delete-address request.
        ''' </summary>
        Public Overloads Sub SMTPRelay_DeleteIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String)
            Me.SMTPRelay_DeleteIPAsync(Username, Password, IPAddress, Nothing)
        End Sub
        
        Public Overloads Sub SMTPRelay_DeleteIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal userState As Object)
            ' Lazily creates the delegate for delete-address completions.
            If (Me.SMTPRelay_DeleteIPOperationCompleted Is Nothing) Then
                Me.SMTPRelay_DeleteIPOperationCompleted = AddressOf Me.OnSMTPRelay_DeleteIPOperationCompleted
            End If
            ' Three arguments, in the same order as the synchronous delete call.
            Me.InvokeAsync("SMTPRelay_DeleteIP", New Object() {Username, Password, IPAddress}, Me.SMTPRelay_DeleteIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SMTPRelay_DeleteIPCompleted with the framework's completion data.
        ''' </summary>
        Private Sub OnSMTPRelay_DeleteIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.SMTPRelay_DeleteIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SMTPRelay_DeleteIPCompleted(Me, New SMTPRelay_DeleteIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two list names, source and destination, and returns the server's reply as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/MergeEmailLists", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MergeEmailLists(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String) As String
            ' SourceEmailList is at index 2 and DestinationEmailList at index 3. Swapping them at
            ' the call site reverses which list is merged into which.
            Dim results() As Object = Me.Invoke("MergeEmailLists", New Object() {Username, Password, SourceEmailList, DestinationEmailList})
            ' Index 0 is the server's textual reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for the merge request.
        ''' </summary>
        Public Overloads Sub MergeEmailListsAsync(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String)
            Me.MergeEmailListsAsync(Username, Password, SourceEmailList, DestinationEmailList, Nothing)
        End Sub
        
        Public Overloads Sub MergeEmailListsAsync(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String, ByVal userState As Object)
            ' Lazily creates the delegate for merge completions.
            If (Me.MergeEmailListsOperationCompleted Is Nothing) Then
                Me.MergeEmailListsOperationCompleted = AddressOf Me.OnMergeEmailListsOperationCompleted
            End If
            ' Keeps source before destination, as in the synchronous merge call.
            Me.InvokeAsync("MergeEmailLists", New Object() {Username, Password, SourceEmailList, DestinationEmailList}, Me.MergeEmailListsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MergeEmailListsCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnMergeEmailListsOperationCompleted(ByVal arg As Object)
            If (Not (Me.MergeEmailListsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MergeEmailListsCompleted(Me, New MergeEmailListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up records by a caller-supplied identifier and returns the matches as XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalIDsFromCustomID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionalIDsFromCustomID(ByVal Username As String, ByVal Password As String, ByVal CustomID As String) As System.Xml.XmlNode
            ' CustomID is sent as a string at index 2, with no client-side formatting.
            Dim results() As Object = Me.Invoke("GetTransactionalIDsFromCustomID", New Object() {Username, Password, CustomID})
            ' Casts index 0 to XmlNode for DOM or XPath navigation.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for the custom-identifier lookup.
        ''' </summary>
        Public Overloads Sub GetTransactionalIDsFromCustomIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomID As String)
            Me.GetTransactionalIDsFromCustomIDAsync(Username, Password, CustomID, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionalIDsFromCustomIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomID As String, ByVal userState As Object)
            ' Lazily creates the delegate for this lookup's completions.
            If (Me.GetTransactionalIDsFromCustomIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalIDsFromCustomIDOperationCompleted = AddressOf Me.OnGetTransactionalIDsFromCustomIDOperationCompleted
            End If
            ' The three arguments are in the same order as the synchronous lookup.
            Me.InvokeAsync("GetTransactionalIDsFromCustomID", New Object() {Username, Password, CustomID}, Me.GetTransactionalIDsFromCustomIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTransactionalIDsFromCustomIDCompleted with the completion data.
        ''' </summary>
        Private Sub OnGetTransactionalIDsFromCustomIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionalIDsFromCustomIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionalIDsFromCustomIDCompleted(Me, New GetTransactionalIDsFromCustomIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parallel lookup keyed by RelayMsgID instead of CustomID. It returns XML in the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalIDsFromRelayID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionalIDsFromRelayID(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String) As System.Xml.XmlNode
            ' RelayMsgID occupies index 2, where the other lookup puts CustomID.
            Dim results() As Object = Me.Invoke("GetTransactionalIDsFromRelayID", New Object() {Username, Password, RelayMsgID})
            ' The XmlNode reply is taken from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for the relay-identifier lookup.
        ''' </summary>
        Public Overloads Sub GetTransactionalIDsFromRelayIDAsync(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String)
            Me.GetTransactionalIDsFromRelayIDAsync(Username, Password, RelayMsgID, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionalIDsFromRelayIDAsync(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String, ByVal userState As Object)
            ' Lazily creates the delegate for relay lookup completions.
            If (Me.GetTransactionalIDsFromRelayIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalIDsFromRelayIDOperationCompleted = AddressOf Me.OnGetTransactionalIDsFromRelayIDOperationCompleted
            End If
            ' Sends the three relay lookup arguments without blocking.
            Me.InvokeAsync("GetTransactionalIDsFromRelayID", New Object() {Username, Password, RelayMsgID}, Me.GetTransactionalIDsFromRelayIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTransactionalIDsFromRelayIDCompleted with the completion data.
        ''' </summary>
        Private Sub OnGetTransactionalIDsFromRelayIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionalIDsFromRelayIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionalIDsFromRelayIDCompleted(Me, New GetTransactionalIDsFromRelayIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a JobID and a recipient address and returns the server's reply as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetViewAsWebPageURL", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetViewAsWebPageURL(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String) As String
            ' JobID is sent as xsd:int at index 2 and EmailAddress as text at index 3.
            Dim results() As Object = Me.Invoke("GetViewAsWebPageURL", New Object() {Username, Password, JobID, EmailAddress})
            ' Index 0 is cast to String. Nothing passes through as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState for this request.
        ''' </summary>
        Public Overloads Sub GetViewAsWebPageURLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String)
            Me.GetViewAsWebPageURLAsync(Username, Password, JobID, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub GetViewAsWebPageURLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal userState As Object)
            ' Lazily creates the delegate for this operation's completions.
            If (Me.GetViewAsWebPageURLOperationCompleted Is Nothing) Then
                Me.GetViewAsWebPageURLOperationCompleted = AddressOf Me.OnGetViewAsWebPageURLOperationCompleted
            End If
            ' Sends the same four arguments as the synchronous call.
            Me.InvokeAsync("GetViewAsWebPageURL", New Object() {Username, Password, JobID, EmailAddress}, Me.GetViewAsWebPageURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetViewAsWebPageURLCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGetViewAsWebPageURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetViewAsWebPageURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetViewAsWebPageURLCompleted(Me, New GetViewAsWebPageURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a JobID and returns the reply typed as String. Callers that need a numeric score
        ''' must convert it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetSpamScore", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSpamScore(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' Three arguments, with JobID at index 2 serialized as xsd:int. A fault surfaces here
            ' as a SoapException.
            Dim results() As Object = Me.Invoke("GetSpamScore", New Object() {Username, Password, JobID})
            ' The result is cast to String from index 0, with no numeric parsing.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
