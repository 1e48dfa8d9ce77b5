' Wraps remote SOAP operations of a mail service as methods on a SoapHttpClientProtocol subclass,
' with each operation offered in two forms. The synchronous function passes its arguments to
' Invoke, blocks until the reply arrives and casts the first element of the result array to the
' declared return type. The asynchronous form is a pair of overloads: the shorter one passes
' Nothing as userState to the longer one, which stores a per-operation callback delegate on first
' use and hands the same argument array to InvokeAsync. When the reply arrives, a private
' completion method wraps the generic InvokeCompletedEventArgs in args specific to that operation
' and raises the matching event. The methods share no state other than these per-operation
' delegate and event fields and the base class's connection settings, such as Url.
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
        ''' Document/literal with wrapped parameters means the request body is one element named
        ''' after the operation, with one child per parameter, each named after the VB parameter.
        ''' Renaming a parameter therefore changes the XML the service receives, even though callers
        ''' still compile. The first string is sent as the SOAPAction header and must match what the
        ''' service expects for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Invoke finds the operation by this name among this class's own methods, so the
            ' string has to equal the VB method name exactly. Renaming the function without
            ' changing the string breaks every call. The array is matched by position against the
            ' signature, so its order must follow the parameter list.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Index 0 holds the return value; any ByRef values would follow, and this operation
            ' has none. Under Option Strict Off the CType is checked only at run time, so a reply
            ' of another type throws InvalidCastException here. A Nothing result passes through as
            ' Nothing, so callers must allow for a missing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Service faults and transport errors do not surface from this call as exceptions. They
        ''' arrive later as the Error property of the completed event args, so a caller who never
        ''' attaches a handler never learns that the call failed.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            ' This passes Nothing as userState, so a handler cannot tell apart results from
            ' overlapping calls made through this overload.
            Me.Reports_GetPageViews_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged on the completed event args. When several of these calls
        ''' may be pending, pass a distinct object per call, because the handler has no other way to
        ''' match a result to its request. HttpWebClientProtocol.CancelAsync takes this same object.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' The callback delegate is created once, on first use, and reused by every later call
            ' of this operation. Overlapping calls therefore share one callback and differ only by
            ' userState.
            If (Me.Reports_GetPageViews_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_DatasetOperationCompleted = AddressOf Me.OnReports_GetPageViews_DatasetOperationCompleted
            End If
            ' This returns at once, and the reply arrives later through the callback. Username and
            ' Password go in the body of every request, because each call carries its own
            ' credentials.
            Me.InvokeAsync("Reports_GetPageViews_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetPageViews_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this back through the stored delegate. The outcome arrives as a plain
        ''' Object because a SendOrPostCallback takes a single Object argument. The callback is
        ''' posted through the SynchronizationContext captured when the call started, so in a
        ''' Windows Forms or WPF app the handlers run on the thread that began the call.
        ''' </summary>
        Private Sub OnReports_GetPageViews_DatasetOperationCompleted(ByVal arg As Object)
            ' Reports_GetPageViews_DatasetCompletedEvent is the hidden field VB creates for the
            ' event, and it is Nothing while no handler is attached. In that case the result,
            ' including any error, is dropped without notice.
            If (Not (Me.Reports_GetPageViews_DatasetCompletedEvent) Is Nothing) Then
                ' Results is the same kind of array that the synchronous
                ' Reports_GetPageViews_Dataset reads at index 0, built by deserializing the reply,
                ' so on success the DataSet sits in its first element.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised for failed and cancelled calls too. In those cases Error or
                ' Cancelled is set and the result is not usable, so handlers must check both
                ' first.
                RaiseEvent Reports_GetPageViews_DatasetCompleted(Me, New Reports_GetPageViews_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate service operation with the same five parameters as
        ''' Reports_GetPageViews_Dataset. Only the SOAPAction, the request element name and the
        ''' return type differ, and the reply is handed back as a raw XmlNode that the caller must
        ''' walk itself rather than a filled DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' With JobID = 42 the array is {Username, Password, 42, SortBy, SortOrder}, and the
            ' serializer writes the Integer as the text 42 inside the JobID child element of the
            ' wrapped request.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' A reply that is not an XmlNode throws InvalidCastException here, and a Nothing
            ' result is returned as Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Reports_GetPageViews_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetPageViews_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns immediately. The XmlNode reply reaches callers only through
        ''' Reports_GetPageViews_XMLCompleted handlers, by way of
        ''' OnReports_GetPageViews_XMLOperationCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetPageViews_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_XMLOperationCompleted = AddressOf Me.OnReports_GetPageViews_XMLOperationCompleted
            End If
            ' This shares the lazily created callback pattern: the first call stores the delegate
            ' and every later call of this operation reuses it.
            Me.InvokeAsync("Reports_GetPageViews_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetPageViews_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetPageViews_XMLOperationCompleted(ByVal arg As Object)
            ' RaiseEvent already does nothing when no handler is attached. This outer test
            ' therefore serves to skip the cast and the allocation of the args object when nobody
            ' is listening.
            If (Not (Me.Reports_GetPageViews_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetPageViews_XMLCompleted(Me, New Reports_GetPageViews_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string form adds RowDelimiter, ColDelimiter and TextQualifier. The client only
        ''' forwards them: they become the sixth to eighth child elements of the request, in that
        ''' order, and nothing here inspects them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Position decides the element name. RowDelimiter, ColDelimiter and TextQualifier sit
            ' at indices 5, 6 and 7, so swapping two of them in this array while leaving the
            ' signature unchanged would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' The whole report comes back as one String, and splitting it with the delimiters is
            ' left to the caller. A Nothing reply is returned as Nothing, and the CType does not
            ' convert it to an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetPageViews_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetPageViews_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array is built at the moment of the call, so reassigning the caller's
        ''' variables after this returns does not change what InvokeAsync serializes.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetPageViews_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_StringOperationCompleted = AddressOf Me.OnReports_GetPageViews_StringOperationCompleted
            End If
            ' InvokeAsync looks up the operation by the same name string as Invoke, which resolves
            ' to the synchronous Reports_GetPageViews_String and its SoapDocumentMethod attribute.
            ' The async path has no attribute of its own, so deleting or renaming the synchronous
            ' function breaks this call as well.
            Me.InvokeAsync("Reports_GetPageViews_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetPageViews_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This method is private and is reached only through the delegate stored in
        ''' Reports_GetPageViews_StringOperationCompleted, which is why arg can be cast straight to
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnReports_GetPageViews_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetPageViews_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetPageViews_StringCompleted(Me, New Reports_GetPageViews_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same five parameters and return type as Reports_GetPageViews_Dataset, but a
        ''' distinct SOAPAction and request element, so the service routes it to a different
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' The name string must match this method's name, as with the other operations. Sharing
            ' the SortBy and SortOrder arguments with the page-view report does not make the
            ' reports interchangeable.
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Reports_GetMailboxFull_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMailboxFull_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' This operation uses its own delegate field and event. Its completions never raise the
        ''' page-view events, even when calls of both kinds are pending on the same instance at
        ''' once.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetMailboxFull_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_DatasetOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_DatasetOperationCompleted
            End If
            ' The argument order must match the parameters of the synchronous
            ' Reports_GetMailboxFull_Dataset, because that signature is what InvokeAsync
            ' serializes against.
            Me.InvokeAsync("Reports_GetMailboxFull_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetMailboxFull_DatasetOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMailboxFull_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMailboxFull_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMailboxFull_DatasetCompleted(Me, New Reports_GetMailboxFull_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns the mailbox report as a raw XmlNode. It takes the same JobID, SortBy and
        ''' SortOrder arguments as the Dataset form, so the two differ only in how the reply is
        ''' shaped for the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Reports_GetMailboxFull_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMailboxFull_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetMailboxFull_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetMailboxFull_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_XMLOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_XMLOperationCompleted
            End If
            ' Nothing comes back from this Sub. The XmlNode reaches the caller only through
            ' Reports_GetMailboxFull_XMLCompleted, once the completion method has checked for
            ' subscribers.
            Me.InvokeAsync("Reports_GetMailboxFull_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetMailboxFull_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMailboxFull_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMailboxFull_XMLCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
                ' Results, Error, Cancelled and UserState are copied across unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMailboxFull_XMLCompleted(Me, New Reports_GetMailboxFull_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The mass-email operations take a date range instead of a JobID. BeginDate and EndDate
        ''' are Strings, so the client does no date parsing or formatting and the text is sent
        ''' exactly as the caller gave it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_DataSet3", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_DataSet3(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' This array has six elements, against five for the JobID reports. The two date
            ' strings take the place JobID holds in those arrays, which moves SortBy and SortOrder
            ' to indices 4 and 5.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_DataSet3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Reports_GetMassEmailInformation_DataSet3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMassEmailInformation_DataSet3Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetMassEmailInformation_DataSet3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetMassEmailInformation_DataSet3OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_DataSet3OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_DataSet3OperationCompleted
            End If
            ' Each async call sends its own copy of the date range, so overlapping requests for
            ' different ranges on one instance are told apart only by the userState each one
            ' carries.
            Me.InvokeAsync("Reports_GetMassEmailInformation_DataSet3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_DataSet3OperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMassEmailInformation_DataSet3OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMassEmailInformation_DataSet3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler attached after the call started still receives this event, because the
                ' subscriber check happens only on completion.
                RaiseEvent Reports_GetMassEmailInformation_DataSet3Completed(Me, New Reports_GetMassEmailInformation_DataSet3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the XML form of the date-range report, with the same six parameters as
        ''' Reports_GetMassEmailInformation_DataSet3. A reply that is not an XmlNode throws
        ''' InvalidCastException at the return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_XML3", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_XML3(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_XML3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Reports_GetMassEmailInformation_XML3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMassEmailInformation_XML3Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazy delegate assignment and the InvokeAsync call follow the same order as every
        ''' other operation here. The field must be set before InvokeAsync reads it, or the call
        ''' would be started with a Nothing callback.
        ''' </summary>
        Public Overloads Sub Reports_GetMassEmailInformation_XML3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetMassEmailInformation_XML3OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_XML3OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_XML3OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetMassEmailInformation_XML3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_XML3OperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMassEmailInformation_XML3OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMassEmailInformation_XML3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMassEmailInformation_XML3Completed(Me, New Reports_GetMassEmailInformation_XML3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the text form of the date-range report, with nine parameters: the credentials,
        ''' the two dates, the two sort values and the three delimiter settings that the service
        ''' uses to shape the returned String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_String3", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_String3(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The layout is: credentials at 0 and 1, dates at 2 and 3, sort values at 4 and 5,
            ' then RowDelimiter, ColDelimiter and TextQualifier at 6, 7 and 8.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_String3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetMassEmailInformation_String3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetMassEmailInformation_String3Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only this userState overload reaches InvokeAsync, and the shorter overload just forwards
        ''' to it. A change to the argument list must therefore be made here and in the synchronous
        ''' function alike.
        ''' </summary>
        Public Overloads Sub Reports_GetMassEmailInformation_String3Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetMassEmailInformation_String3OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_String3OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_String3OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetMassEmailInformation_String3", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMassEmailInformation_String3OperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMassEmailInformation_String3OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMassEmailInformation_String3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMassEmailInformation_String3Completed(Me, New Reports_GetMassEmailInformation_String3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a settings call rather than a report. Options is a single String, so any
        ''' structure it carries must be encoded by the caller before this point, and the reply is
        ''' also a plain String with no parsing on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Settings_ExternallyLaunchedEmails", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Settings_ExternallyLaunchedEmails(ByVal Username As String, ByVal Password As String, ByVal Options As String) As String
            Dim results() As Object = Me.Invoke("Settings_ExternallyLaunchedEmails", New Object() {Username, Password, Options})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Settings_ExternallyLaunchedEmailsAsync(ByVal Username As String, ByVal Password As String, ByVal Options As String)
            Me.Settings_ExternallyLaunchedEmailsAsync(Username, Password, Options, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other async starters, this allocates nothing for the result. The String reply
        ''' exists only inside the completed event args passed to
        ''' Settings_ExternallyLaunchedEmailsCompleted handlers.
        ''' </summary>
        Public Overloads Sub Settings_ExternallyLaunchedEmailsAsync(ByVal Username As String, ByVal Password As String, ByVal Options As String, ByVal userState As Object)
            If (Me.Settings_ExternallyLaunchedEmailsOperationCompleted Is Nothing) Then
                Me.Settings_ExternallyLaunchedEmailsOperationCompleted = AddressOf Me.OnSettings_ExternallyLaunchedEmailsOperationCompleted
            End If
            Me.InvokeAsync("Settings_ExternallyLaunchedEmails", New Object() {Username, Password, Options}, Me.Settings_ExternallyLaunchedEmailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSettings_ExternallyLaunchedEmailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.Settings_ExternallyLaunchedEmailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Settings_ExternallyLaunchedEmailsCompleted(Me, New Settings_ExternallyLaunchedEmailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the mailbox report as delimited text, with the same eight-parameter shape and
        ''' argument order as Reports_GetPageViews_String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetMailboxFull_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetMailboxFull_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetMailboxFull_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetMailboxFull_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_StringOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_StringOperationCompleted
            End If
            ' JobID is boxed as Integer at index 2, and the three text-format settings follow the
            ' sort values at indices 5 to 7.
            Me.InvokeAsync("Reports_GetMailboxFull_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMailboxFull_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetMailboxFull_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMailboxFull_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMailboxFull_StringCompleted(Me, New Reports_GetMailboxFull_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both group names are plain strings, and the client never compares them. Sending equal,
        ''' empty or Nothing names is left to the service to accept or refuse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_Rename", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String) As String
            Dim results() As Object = Me.Invoke("Groups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName})
            ' The outcome of the rename is reported only as this String. An exception is raised
            ' here only if the service answers with a SOAP fault, which Invoke turns into a
            ' SoapException.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String)
            Me.Groups_RenameAsync(Username, Password, OldGroupName, NewGroupName, Nothing)
        End Sub
        
        Public Overloads Sub Groups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal userState As Object)
            If (Me.Groups_RenameOperationCompleted Is Nothing) Then
                Me.Groups_RenameOperationCompleted = AddressOf Me.OnGroups_RenameOperationCompleted
            End If
            ' OldGroupName must stay before NewGroupName in this array. If the two were swapped,
            ' the new name would be serialized into the OldGroupName element and the rename would
            ' act in reverse.
            Me.InvokeAsync("Groups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, Me.Groups_RenameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_RenameOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_RenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_RenameCompleted(Me, New Groups_RenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Each call takes one JobID and one EmailAddress, so it fetches the log for a single
        ''' address in a single job. Covering many addresses means one round trip each.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSMTPLog", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSMTPLog(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String) As String
            ' No address validation happens on the client. The EmailAddress string is sent as
            ' given, at index 3 after the Integer JobID.
            Dim results() As Object = Me.Invoke("Reports_GetSMTPLog", New Object() {Username, Password, JobID, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetSMTPLogAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String)
            Me.Reports_GetSMTPLogAsync(Username, Password, JobID, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSMTPLogAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Reports_GetSMTPLogOperationCompleted Is Nothing) Then
                Me.Reports_GetSMTPLogOperationCompleted = AddressOf Me.OnReports_GetSMTPLogOperationCompleted
            End If
            ' This Sub returns nothing. The SMTP log text reaches the caller only through
            ' Reports_GetSMTPLogCompleted, on the thread chosen by the captured synchronization
            ' context.
            Me.InvokeAsync("Reports_GetSMTPLog", New Object() {Username, Password, JobID, EmailAddress}, Me.Reports_GetSMTPLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetSMTPLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSMTPLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The log string is not checked here, and an empty or Nothing reply goes to the
                ' handler as it is.
                RaiseEvent Reports_GetSMTPLogCompleted(Me, New Reports_GetSMTPLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This looks up a log by a 64-bit TransactionalID instead of a job and address. The Long
        ''' parameter is serialized as an xsd:long element, so values above the Integer range travel
        ''' intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSMTPLog_Transactional", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSMTPLog_Transactional(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long) As String
            Dim results() As Object = Me.Invoke("Reports_GetSMTPLog_Transactional", New Object() {Username, Password, TransactionalID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetSMTPLog_TransactionalAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long)
            Me.Reports_GetSMTPLog_TransactionalAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSMTPLog_TransactionalAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal userState As Object)
            If (Me.Reports_GetSMTPLog_TransactionalOperationCompleted Is Nothing) Then
                Me.Reports_GetSMTPLog_TransactionalOperationCompleted = AddressOf Me.OnReports_GetSMTPLog_TransactionalOperationCompleted
            End If
            ' TransactionalID is boxed into the array as Long. Passing it through an Integer
            ' variable first would change the value sent only if it were out of Integer range,
            ' which the compiler would reject.
            Me.InvokeAsync("Reports_GetSMTPLog_Transactional", New Object() {Username, Password, TransactionalID}, Me.Reports_GetSMTPLog_TransactionalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This has the same shape as the other completion methods, but it raises the transactional
        ''' log event, so handlers of Reports_GetSMTPLogCompleted never see these replies.
        ''' </summary>
        Private Sub OnReports_GetSMTPLog_TransactionalOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSMTPLog_TransactionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetSMTPLog_TransactionalCompleted(Me, New Reports_GetSMTPLog_TransactionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes only the credentials that every other operation already carries and returns
        ''' the service's reply as a String. Nothing is stored on the proxy, so later calls still
        ''' need Username and Password passed in each time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AuthenticateUser", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateUser(ByVal Username As String, ByVal Password As String) As String
            ' This two-element array matches the two wrapped child elements, Username and
            ' Password, in that order.
            Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {Username, Password})
            ' The reply is not interpreted here: a Nothing reply comes back as Nothing, and what
            ' the string means is left to the caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AuthenticateUserAsync(ByVal Username As String, ByVal Password As String)
            ' This forwards to the overload that takes userState, passing Nothing.
            Me.AuthenticateUserAsync(Username, Password, Nothing)
        End Sub
        
    End Class
    
End Namespace
