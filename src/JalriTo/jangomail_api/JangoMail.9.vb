' Wraps four remote operations of the JangoMail SOAP service as ordinary methods: looking up
' transactional IDs for a relay message ID, getting a view-as-web-page URL, getting a spam score,
' and uploading an attachment. Each operation has three forms: a blocking call through Invoke, a
' Begin/End pair built on IAsyncResult, and an event-based Async method driven by a cached
' completion delegate. Every form passes the operation name and a positional argument array to the
' inherited protocol class, which serializes them using the SOAP attribute on the blocking method
' of that name. Username and password are sent as plain arguments of every request.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalIDsFromRelayID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionalIDsFromRelayID(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String) As System.Xml.XmlNode
            ' Invoke finds the SOAP metadata by this name string, so it must match the method name
            ' exactly. The array elements become the request's child elements in this order. The
            ' call blocks until the response arrives, and SOAP faults surface as exceptions.
            Dim results() As Object = Me.Invoke("GetTransactionalIDsFromRelayID", New Object() {Username, Password, RelayMsgID})
            ' The operation's return value is at index 0 of the results array; later slots would
            ' hold out parameters, and there are none here. CType of Nothing yields Nothing, so an
            ' empty result comes back as Nothing instead of failing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTransactionalIDsFromRelayID(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the response. The callback, if one is given,
            ' runs when the call finishes. The caller must then pass the IAsyncResult to
            ' EndGetTransactionalIDsFromRelayID to obtain the node.
            Return Me.BeginInvoke("GetTransactionalIDsFromRelayID", New Object() {Username, Password, RelayMsgID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTransactionalIDsFromRelayID(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' EndInvoke waits if the call is still running and rethrows any error from the
            ' request, so failures appear here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalIDsFromRelayIDAsync(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String)
            ' A Nothing userState means callers cannot tell overlapping calls apart in the
            ' completion event.
            Me.GetTransactionalIDsFromRelayIDAsync(Username, Password, RelayMsgID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalIDsFromRelayIDAsync(ByVal Username As String, ByVal Password As String, ByVal RelayMsgID As String, ByVal userState As Object)
            ' The completion delegate is created only on the first call and then reused by later
            ' calls on this instance, so each call avoids a new allocation.
            If (Me.GetTransactionalIDsFromRelayIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalIDsFromRelayIDOperationCompleted = AddressOf Me.OnGetTransactionalIDsFromRelayIDOperationCompleted
            End If
            ' InvokeAsync returns immediately and posts the delegate through the synchronization
            ' context captured here. In a UI application, the completion handler therefore runs on
            ' the thread that started the call.
            Me.InvokeAsync("GetTransactionalIDsFromRelayID", New Object() {Username, Password, RelayMsgID}, Me.GetTransactionalIDsFromRelayIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionalIDsFromRelayIDOperationCompleted(ByVal arg As Object)
            ' GetTransactionalIDsFromRelayIDCompletedEvent is the backing field Visual Basic
            ' creates for the event. Testing it skips building event arguments when no handler is
            ' attached.
            If (Not (Me.GetTransactionalIDsFromRelayIDCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which this cast
                ' unpacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are carried into the typed arguments, so
                ' handlers can match a call by userState and check Error and Cancelled before
                ' using the result.
                RaiseEvent GetTransactionalIDsFromRelayIDCompleted(Me, New GetTransactionalIDsFromRelayIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetViewAsWebPageURL", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetViewAsWebPageURL(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String) As String
            ' JobID is boxed into the object array. The order (username, password, job, address)
            ' must stay the same as the parameter order declared on this method.
            Dim results() As Object = Me.Invoke("GetViewAsWebPageURL", New Object() {Username, Password, JobID, EmailAddress})
            ' The result is taken as a string exactly as the service returned it; this method does
            ' no parsing or checking.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetViewAsWebPageURL(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same operation name as GetViewAsWebPageURL, so it is serialized from
            ' that method's SOAP attribute.
            Return Me.BeginInvoke("GetViewAsWebPageURL", New Object() {Username, Password, JobID, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetViewAsWebPageURL(ByVal asyncResult As System.IAsyncResult) As String
            ' Errors from the request are rethrown here, not in BeginGetViewAsWebPageURL.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetViewAsWebPageURLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String)
            ' Forwards with a Nothing userState to the overload that does the work.
            Me.GetViewAsWebPageURLAsync(Username, Password, JobID, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetViewAsWebPageURLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal userState As Object)
            ' Same lazy, one-time creation of the delegate as in the other Async methods.
            If (Me.GetViewAsWebPageURLOperationCompleted Is Nothing) Then
                Me.GetViewAsWebPageURLOperationCompleted = AddressOf Me.OnGetViewAsWebPageURLOperationCompleted
            End If
            Me.InvokeAsync("GetViewAsWebPageURL", New Object() {Username, Password, JobID, EmailAddress}, Me.GetViewAsWebPageURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetViewAsWebPageURLOperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless a handler is subscribed to
            ' GetViewAsWebPageURLCompleted.
            If (Not (Me.GetViewAsWebPageURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetViewAsWebPageURLCompleted(Me, New GetViewAsWebPageURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetSpamScore", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSpamScore(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' The spam score comes back as a string, not a number, so callers must convert it
            ' themselves.
            Dim results() As Object = Me.Invoke("GetSpamScore", New Object() {Username, Password, JobID})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSpamScore(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair each call with EndGetSpamScore to receive the score or the error.
            Return Me.BeginInvoke("GetSpamScore", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSpamScore(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSpamScoreAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Forwards with a Nothing userState to the overload that does the work.
            Me.GetSpamScoreAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSpamScoreAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The completion delegate is built once and shared by every later GetSpamScoreAsync
            ' call on this instance.
            If (Me.GetSpamScoreOperationCompleted Is Nothing) Then
                Me.GetSpamScoreOperationCompleted = AddressOf Me.OnGetSpamScoreOperationCompleted
            End If
            Me.InvokeAsync("GetSpamScore", New Object() {Username, Password, JobID}, Me.GetSpamScoreOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSpamScoreOperationCompleted(ByVal arg As Object)
            ' Only raises GetSpamScoreCompleted when a handler is attached.
            If (Not (Me.GetSpamScoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSpamScoreCompleted(Me, New GetSpamScoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/UploadAttachment", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadAttachment(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean) As String
            ' Because of the base64Binary attribute, AttachmentData is sent as base64 text: every
            ' 3 bytes become 4 characters. For example, 300,000 bytes of file data become 400,000
            ' characters in the request body.
            Dim results() As Object = Me.Invoke("UploadAttachment", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUploadAttachment(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin and Async forms have no base64 attribute of their own. They find
            ' UploadAttachment's metadata by name, so they encode the bytes the same way.
            Return Me.BeginInvoke("UploadAttachment", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUploadAttachment(ByVal asyncResult As System.IAsyncResult) As String
            ' The service's string reply is returned unchanged. Request errors are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UploadAttachmentAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean)
            Me.UploadAttachmentAsync(Username, Password, AttachmentData, FileName, OverwriteExistingFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UploadAttachmentAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal userState As Object)
            ' The delegate is created once and reused for each later upload.
            If (Me.UploadAttachmentOperationCompleted Is Nothing) Then
                Me.UploadAttachmentOperationCompleted = AddressOf Me.OnUploadAttachmentOperationCompleted
            End If
            ' The arguments are sent in the same positional order as the blocking
            ' UploadAttachment, so reordering either list would put values into the wrong request
            ' elements.
            Me.InvokeAsync("UploadAttachment", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, Me.UploadAttachmentOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
