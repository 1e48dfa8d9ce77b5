' Calls a remote SOAP web service over HTTP for spam score, attachment and asset upload,
' transactional email statistics, account usage and complaint reports. Most operations appear as a
' blocking function that hands its arguments to the base class Invoke and casts the first result,
' plus a pair of asynchronous overloads built on InvokeAsync. Each asynchronous operation has a
' private callback that turns the base completion data into a typed event. The callback delegate
' for each operation is created lazily and kept in a field of the class, and the event is raised
' only if a handler is attached when the call completes. Report operations come in XML, DataSet
' and delimited string variants of the same query.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Forwards to the overload below with userState set to Nothing, so the completion event's
        ''' UserState is Nothing and gives no way to tell several outstanding spam score calls
        ''' apart.
        ''' </summary>
        Public Overloads Sub GetSpamScoreAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.GetSpamScoreAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. The score arrives later through the
        ''' GetSpamScoreCompleted event rather than as a return value.
        ''' </summary>
        Public Overloads Sub GetSpamScoreAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and stored in the
            ' field. Later calls reuse that one instance instead of allocating a new delegate each
            ' time.
            If (Me.GetSpamScoreOperationCompleted Is Nothing) Then
                Me.GetSpamScoreOperationCompleted = AddressOf Me.OnGetSpamScoreOperationCompleted
            End If
            ' The operation name must match the name the base class uses to find the operation's
            ' SOAP metadata. The argument array is positional and must follow the order Username,
            ' Password, JobID. userState is handed through unchanged to the completion event.
            Me.InvokeAsync("GetSpamScore", New Object() {Username, Password, JobID}, Me.GetSpamScoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this with an InvokeCompletedEventArgs boxed as Object, which the
        ''' cast below depends on.
        ''' </summary>
        Private Sub OnGetSpamScoreOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed when the call finishes, the outcome is dropped without
            ' notice, including any error. Handlers therefore have to be attached before the call
            ' can complete.
            If (Not (Me.GetSpamScoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, the error, the cancel flag and the caller's token are
                ' passed into the typed event arguments. A failed call still raises the event,
                ' carrying its exception in Error rather than throwing here.
                RaiseEvent GetSpamScoreCompleted(Me, New GetSpamScoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the request body is one wrapper element named after the
        ''' operation, in the stated namespace, with one child element per parameter in declaration
        ''' order. The base64Binary data type sends the byte array as base64 text, which is a third
        ''' larger than the raw data: a 3000-byte file becomes 4000 characters in the request. The
        ''' function returns the server's reply as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/UploadAttachment", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadAttachment(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean) As String
            ' Invoke serializes the array by position against this method's parameters and blocks
            ' until the response is read. It throws on a SOAP fault or a transport failure instead
            ' of returning.
            Dim results() As Object = Me.Invoke("UploadAttachment", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile})
            ' The return value is element 0 of the results array. If that element is Nothing,
            ' CType passes Nothing through and the function returns Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so completions of overlapping uploads cannot be matched
        ''' to their calls by token.
        ''' </summary>
        Public Overloads Sub UploadAttachmentAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean)
            Me.UploadAttachmentAsync(Username, Password, AttachmentData, FileName, OverwriteExistingFile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of UploadAttachment. The server's reply string is delivered through
        ''' UploadAttachmentCompleted.
        ''' </summary>
        Public Overloads Sub UploadAttachmentAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal userState As Object)
            ' The callback delegate is created once per instance and reused for every later
            ' asynchronous upload.
            If (Me.UploadAttachmentOperationCompleted Is Nothing) Then
                Me.UploadAttachmentOperationCompleted = AddressOf Me.OnUploadAttachmentOperationCompleted
            End If
            ' The arguments are the same five, in the same order, as the blocking call.
            ' InvokeAsync returns at once and posts the completion delegate to the synchronization
            ' context captured when the call started, so in a UI application the event handler
            ' runs on the UI thread.
            Me.InvokeAsync("UploadAttachment", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, Me.UploadAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the untyped completion data from the base class into the upload's own event
        ''' arguments.
        ''' </summary>
        Private Sub OnUploadAttachmentOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a completed upload, or its error, goes unreported.
            If (Not (Me.UploadAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure is reported through the event's Error property rather than thrown, so
                ' handlers should check Error before reading the result.
                RaiseEvent UploadAttachmentCompleted(Me, New UploadAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list and wire format as UploadAttachment, including base64
        ''' encoding of the bytes. It uses a separate operation name and SOAPAction, so the request
        ''' reaches a different operation on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/UploadAsset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadAsset(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean) As String
            ' The arguments are passed in the same positional order as UploadAttachment:
            ' credentials, data, file name, overwrite flag.
            Dim results() As Object = Me.Invoke("UploadAsset", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile})
            ' The first element of the results array holds the reply text and is returned as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub UploadAssetAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean)
            Me.UploadAssetAsync(Username, Password, AttachmentData, FileName, OverwriteExistingFile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking counterpart of UploadAsset. The result is delivered through the
        ''' UploadAssetCompleted event.
        ''' </summary>
        Public Overloads Sub UploadAssetAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal userState As Object)
            ' The delegate is built lazily and kept in the field, so repeated calls share one
            ' callback instance.
            If (Me.UploadAssetOperationCompleted Is Nothing) Then
                Me.UploadAssetOperationCompleted = AddressOf Me.OnUploadAssetOperationCompleted
            End If
            ' The operation name must stay in step with the attributed UploadAsset method, because
            ' the base class resolves the operation's metadata by that name.
            Me.InvokeAsync("UploadAsset", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, Me.UploadAssetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion data into UploadAssetCompleted arguments.
        ''' </summary>
        Private Sub OnUploadAssetOperationCompleted(ByVal arg As Object)
            ' The event fires only when at least one handler is attached at completion time.
            If (Not (Me.UploadAssetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation reach the handler as properties of the event arguments,
                ' not as exceptions.
                RaiseEvent UploadAssetCompleted(Me, New UploadAssetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the statistics for one transactional email as delimited text. ColDelimiter and
        ''' TextQualifier are sent unchanged, and this code does no parsing of the returned text.
        ''' TransactionalID is a Long, so it is written as a 64-bit integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Argument order matches the parameter order: credentials, then TransactionalID,
            ' ColDelimiter, TextQualifier.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_String", New Object() {Username, Password, TransactionalID, ColDelimiter, TextQualifier})
            ' Returns element 0 of the results array, the delimited text produced by the server.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_Transactional_GetSingleEmailStats_StringAsync(Username, Password, TransactionalID, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the string report request without blocking. The text arrives through the matching
        ''' completed event.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The callback is created lazily on first use and then reused.
            If (Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_StringOperationCompleted
            End If
            ' The five arguments are packed in the same order as the blocking variant, and
            ' userState travels through to the event.
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_String", New Object() {Username, Password, TransactionalID, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion data for the string statistics report.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_StringOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the report and any error are discarded.
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is wrapped unchanged. Any error appears in the event
                ' arguments' Error property.
                RaiseEvent Reports_Transactional_GetSingleEmailStats_StringCompleted(Me, New Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same query as the string variant, but the response is deserialized into a DataSet. No
        ''' delimiters are passed, because the structure of the result comes from the response
        ''' itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_Dataset(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long) As System.Data.DataSet
            ' Only the credentials and the transaction id are sent.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_Dataset", New Object() {Username, Password, TransactionalID})
            ' The cast throws InvalidCastException if element 0 is neither a DataSet nor Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long)
            Me.Reports_Transactional_GetSingleEmailStats_DatasetAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking DataSet form of the single email statistics report.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal userState As Object)
            ' The delegate is built on the first call and stored for reuse.
            If (Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_DatasetOperationCompleted
            End If
            ' The same three positional arguments as the blocking call.
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_Dataset", New Object() {Username, Password, TransactionalID}, Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in the DataSet variant's event arguments.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_DatasetOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed request arrives with Error set instead of throwing on this thread.
                RaiseEvent Reports_Transactional_GetSingleEmailStats_DatasetCompleted(Me, New Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML variant of the single email statistics report. The response is returned as an
        ''' XmlNode for the caller to navigate, with no further interpretation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long) As System.Xml.XmlNode
            ' Credentials and transaction id, in parameter order.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_XML", New Object() {Username, Password, TransactionalID})
            ' Element 0 is cast to XmlNode, and Nothing passes through unchanged.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long)
            Me.Reports_Transactional_GetSingleEmailStats_XMLAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking XML form of the single email statistics report.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Long, ByVal userState As Object)
            ' The callback delegate is created lazily and reused.
            If (Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_XMLOperationCompleted
            End If
            ' The argument order matches the blocking XML variant.
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_XML", New Object() {Username, Password, TransactionalID}, Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the XML statistics report.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_XMLOperationCompleted(ByVal arg As Object)
            ' The result is dropped if no handler is subscribed.
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives results, error, cancel flag and token in typed event
                ' arguments.
                RaiseEvent Reports_Transactional_GetSingleEmailStats_XMLCompleted(Me, New Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account usage report as an XmlNode. Only the credentials are sent, so there is nothing
        ''' to filter by.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAccountUsage_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAccountUsage_XML(ByVal Username As String, ByVal Password As String) As System.Xml.XmlNode
            ' The argument array holds only Username and Password.
            Dim results() As Object = Me.Invoke("Reports_GetAccountUsage_XML", New Object() {Username, Password})
            ' The XML result is element 0 of the results array.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetAccountUsage_XMLAsync(ByVal Username As String, ByVal Password As String)
            Me.Reports_GetAccountUsage_XMLAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking XML account usage request.
        ''' </summary>
        Public Overloads Sub Reports_GetAccountUsage_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' The delegate is built once and kept for later calls.
            If (Me.Reports_GetAccountUsage_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetAccountUsage_XMLOperationCompleted = AddressOf Me.OnReports_GetAccountUsage_XMLOperationCompleted
            End If
            ' The operation name must match the attributed blocking method for metadata lookup.
            Me.InvokeAsync("Reports_GetAccountUsage_XML", New Object() {Username, Password}, Me.Reports_GetAccountUsage_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the base completion data for the XML usage report.
        ''' </summary>
        Private Sub OnReports_GetAccountUsage_XMLOperationCompleted(ByVal arg As Object)
            ' The event fires only when a handler is attached at completion time.
            If (Not (Me.Reports_GetAccountUsage_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are delivered in the event arguments rather than thrown.
                RaiseEvent Reports_GetAccountUsage_XMLCompleted(Me, New Reports_GetAccountUsage_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account usage as text. Unlike the other string reports, it takes no delimiter arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAccountUsage_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetAccountUsage_String(ByVal Username As String, ByVal Password As String) As String
            ' Only the credentials are sent.
            Dim results() As Object = Me.Invoke("Reports_GetAccountUsage_String", New Object() {Username, Password})
            ' Returns element 0 as a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetAccountUsage_StringAsync(ByVal Username As String, ByVal Password As String)
            Me.Reports_GetAccountUsage_StringAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking text account usage request.
        ''' </summary>
        Public Overloads Sub Reports_GetAccountUsage_StringAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' Lazily creates the completion delegate, then reuses it.
            If (Me.Reports_GetAccountUsage_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetAccountUsage_StringOperationCompleted = AddressOf Me.OnReports_GetAccountUsage_StringOperationCompleted
            End If
            ' The same two positional arguments as the blocking call.
            Me.InvokeAsync("Reports_GetAccountUsage_String", New Object() {Username, Password}, Me.Reports_GetAccountUsage_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the text usage report.
        ''' </summary>
        Private Sub OnReports_GetAccountUsage_StringOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the report text and any error are discarded.
            If (Not (Me.Reports_GetAccountUsage_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed on unchanged inside the typed arguments.
                RaiseEvent Reports_GetAccountUsage_StringCompleted(Me, New Reports_GetAccountUsage_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Transactional report as XML, selected by a GroupName string that is sent unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetReport_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetReport_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Xml.XmlNode
            ' The argument order is credentials, then GroupName.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetReport_XML", New Object() {Username, Password, GroupName})
            ' The XmlNode result is taken from element 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetReport_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Reports_Transactional_GetReport_XMLAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the transactional group report.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetReport_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' The delegate is built on first use and stored for reuse.
            If (Me.Reports_Transactional_GetReport_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetReport_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetReport_XMLOperationCompleted
            End If
            ' Same three positional arguments as the blocking variant.
            Me.InvokeAsync("Reports_Transactional_GetReport_XML", New Object() {Username, Password, GroupName}, Me.Reports_Transactional_GetReport_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the completion data for the transactional group report.
        ''' </summary>
        Private Sub OnReports_Transactional_GetReport_XMLOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.Reports_Transactional_GetReport_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler should check Error and Cancelled before reading the result.
                RaiseEvent Reports_Transactional_GetReport_XMLCompleted(Me, New Reports_Transactional_GetReport_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Complaints over a date range as XML. BeginDate and EndDate are plain strings, so no date
        ''' formatting or validation happens here and the text is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsAll_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsAll_XML(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' The argument order is credentials, BeginDate, EndDate.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsAll_XML", New Object() {Username, Password, BeginDate, EndDate})
            ' Element 0 is cast to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetComplaintsAll_XMLAsync(Username, Password, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking XML complaints request over a date range.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The callback delegate is created once and reused.
            If (Me.Reports_GetComplaintsAll_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsAll_XMLOperationCompleted = AddressOf Me.OnReports_GetComplaintsAll_XMLOperationCompleted
            End If
            ' The four arguments are packed in the blocking call's order.
            Me.InvokeAsync("Reports_GetComplaintsAll_XML", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetComplaintsAll_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the XML complaints report.
        ''' </summary>
        Private Sub OnReports_GetComplaintsAll_XMLOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result is dropped.
            If (Not (Me.Reports_GetComplaintsAll_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure reaches the handler through Error rather than as a thrown exception.
                RaiseEvent Reports_GetComplaintsAll_XMLCompleted(Me, New Reports_GetComplaintsAll_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet form of the complaints report over the same string date range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsAll_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsAll_DataSet(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Same four positional arguments as the XML variant.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsAll_DataSet", New Object() {Username, Password, BeginDate, EndDate})
            ' The cast throws if element 0 is not a DataSet and is not Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetComplaintsAll_DataSetAsync(Username, Password, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking DataSet complaints request.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The delegate is built lazily and kept in the field.
            If (Me.Reports_GetComplaintsAll_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsAll_DataSetOperationCompleted = AddressOf Me.OnReports_GetComplaintsAll_DataSetOperationCompleted
            End If
            ' The argument order matches the blocking DataSet variant.
            Me.InvokeAsync("Reports_GetComplaintsAll_DataSet", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetComplaintsAll_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the completion data for the DataSet complaints report.
        ''' </summary>
        Private Sub OnReports_GetComplaintsAll_DataSetOperationCompleted(ByVal arg As Object)
            ' The event fires only when a handler is attached.
            If (Not (Me.Reports_GetComplaintsAll_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancel flag and token are passed into the typed
                ' arguments.
                RaiseEvent Reports_GetComplaintsAll_DataSetCompleted(Me, New Reports_GetComplaintsAll_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text form of the complaints report. Unlike the single email report, it also takes a
        ''' RowDelimiter, giving seven parameters whose order must be kept in the argument arrays
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsAll_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsAll_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Positional order: credentials, BeginDate, EndDate, RowDelimiter, ColDelimiter,
            ' TextQualifier.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsAll_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the delimited text from element 0 without parsing it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seven arguments with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetComplaintsAll_StringAsync(Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking text complaints request.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.Reports_GetComplaintsAll_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsAll_StringOperationCompleted = AddressOf Me.OnReports_GetComplaintsAll_StringOperationCompleted
            End If
            ' The seven arguments must stay in the same order as the blocking variant, because
            ' they are matched to parameters by position.
            Me.InvokeAsync("Reports_GetComplaintsAll_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetComplaintsAll_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the text complaints report.
        ''' </summary>
        Private Sub OnReports_GetComplaintsAll_StringOperationCompleted(ByVal arg As Object)
            ' The event is raised only when subscribed.
            If (Not (Me.Reports_GetComplaintsAll_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are carried in the event arguments.
                RaiseEvent Reports_GetComplaintsAll_StringCompleted(Me, New Reports_GetComplaintsAll_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Complaints for one transactional group as XML. The group is chosen by a GroupID string
        ''' here, not by the GroupName used in the transactional report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByTransactionalGroup_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByTransactionalGroup_XML(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String) As System.Xml.XmlNode
            ' The argument order is credentials, BeginDate, EndDate, GroupID.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByTransactionalGroup_XML", New Object() {Username, Password, BeginDate, EndDate, GroupID})
            ' Element 0 is cast to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String)
            Me.Reports_GetComplaintsByTransactionalGroup_XMLAsync(Username, Password, BeginDate, EndDate, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking XML complaints request for one group.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String, ByVal userState As Object)
            ' The callback delegate is built on first use and reused.
            If (Me.Reports_GetComplaintsByTransactionalGroup_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByTransactionalGroup_XMLOperationCompleted = AddressOf Me.OnReports_GetComplaintsByTransactionalGroup_XMLOperationCompleted
            End If
            ' The five positional arguments match the blocking call.
            Me.InvokeAsync("Reports_GetComplaintsByTransactionalGroup_XML", New Object() {Username, Password, BeginDate, EndDate, GroupID}, Me.Reports_GetComplaintsByTransactionalGroup_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the completion data for the group complaints XML report.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByTransactionalGroup_XMLOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.Reports_GetComplaintsByTransactionalGroup_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures appear in Error on the event arguments.
                RaiseEvent Reports_GetComplaintsByTransactionalGroup_XMLCompleted(Me, New Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet form of the complaints report for one transactional group.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByTransactionalGroup_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByTransactionalGroup_DataSet(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String) As System.Data.DataSet
            ' Same five positional arguments as the XML group variant.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByTransactionalGroup_DataSet", New Object() {Username, Password, BeginDate, EndDate, GroupID})
            ' The cast throws InvalidCastException if element 0 is neither a DataSet nor Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String)
            Me.Reports_GetComplaintsByTransactionalGroup_DataSetAsync(Username, Password, BeginDate, EndDate, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking DataSet complaints request for one group.
        ''' </summary>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String, ByVal userState As Object)
            ' The completion delegate is created lazily and stored for reuse by later calls.
            If (Me.Reports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted = AddressOf Me.OnReports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted
            End If
            ' The operation name and argument order must match the attributed blocking method,
            ' because the base class resolves the operation by name and binds the arguments by
            ' position.
            Me.InvokeAsync("Reports_GetComplaintsByTransactionalGroup_DataSet", New Object() {Username, Password, BeginDate, EndDate, GroupID}, Me.Reports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
