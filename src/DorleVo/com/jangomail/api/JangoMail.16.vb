' Wraps remote SOAP operations for bounce lists, mailing groups, group fields, group members and
' mass sends as methods on a partial proxy class derived from SoapHttpClientProtocol. Each
' operation has a blocking function that passes its arguments to Invoke and returns the first
' result cast to String. It also has a pair of Async subs: the shorter one passes Nothing as the
' user state to the longer one, which caches a callback delegate in a per-operation field on first
' use and starts InvokeAsync with it. When a call finishes, the paired private handler turns the
' library's InvokeCompletedEventArgs into that operation's own args type and raises its Completed
' event. Every call sends Username and Password first, and the name string given to Invoke and
' InvokeAsync must match the attributed function's name, because the library looks up the SOAP
' metadata by that name.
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
        ''' The SOAPAction URI, the request and response namespaces, Literal use and Wrapped style
        ''' together fix the wire format. The request body is one element named after the operation,
        ''' with each parameter as a child element named exactly like the VB parameter. Renaming a
        ''' parameter or the function therefore changes what the server receives. InvokeAsync for
        ''' this operation reads this same attribute, because it finds the metadata through the same
        ''' name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListAll2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListAll2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Invoke finds this method's SOAP metadata by the string name and serializes the array
            ' by position against the declared parameters, so the array must list them in
            ' signature order. A SOAP fault comes back here as a SoapException and a transport
            ' failure as a WebException; both are thrown straight to the caller.
            Dim results() As Object = Me.Invoke("GetBounceListAll2", New Object() {Username, Password, Since})
            ' results(0) holds the deserialized return element. If the response carries no value,
            ' results(0) is Nothing and CType passes Nothing through, so callers should allow a
            ' Nothing result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no user state. With Nothing as the token, overlapping calls to this
        ''' operation cannot be told apart by UserState in the completion event.
        ''' </summary>
        Public Overloads Sub GetBounceListAll2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListAll2Async(Username, Password, Since, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is never sent to the server. It travels unchanged to the completion event's
        ''' UserState and is the key that CancelAsync takes to cancel this pending call.
        ''' </summary>
        Public Overloads Sub GetBounceListAll2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later async
            ' call of this operation. The check only avoids allocating a new delegate each time,
            ' because the delegate always points at the same handler.
            If (Me.GetBounceListAll2OperationCompleted Is Nothing) Then
                Me.GetBounceListAll2OperationCompleted = AddressOf Me.OnGetBounceListAll2OperationCompleted
            End If
            ' InvokeAsync returns at once. The library captures the current synchronization
            ' context when the call starts and posts the callback through it, so a call started on
            ' a UI thread raises its Completed event back on that thread. Failures are not thrown
            ' here; they arrive through the event args.
            Me.InvokeAsync("GetBounceListAll2", New Object() {Username, Password, Since}, Me.GetBounceListAll2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that InvokeAsync hands to the callback. The handler
        ''' repackages it without looking at Error or Cancelled, so subscribers must check those
        ''' before they use the result.
        ''' </summary>
        Private Sub OnGetBounceListAll2OperationCompleted(ByVal arg As Object)
            ' GetBounceListAll2CompletedEvent is the hidden backing delegate that VB creates for
            ' the GetBounceListAll2Completed event. Testing it skips building the args object when
            ' nobody has subscribed; RaiseEvent would do nothing in that case anyway.
            If (Not (Me.GetBounceListAll2CompletedEvent) Is Nothing) Then
                ' The cast relies on the argument coming from InvokeAsync, which passes an
                ' InvokeCompletedEventArgs. Any other argument type would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded in that order to the typed
                ' args constructor, and the proxy itself is the sender.
                RaiseEvent GetBounceListAll2Completed(Me, New GetBounceListAll2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal contract as GetBounceListAll2, differing only in the SOAPAction and
        ''' the wrapper element name. The three bounce-list operations share the signature
        ''' (Username, Password, Since), so only the name string decides which remote operation
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Since is passed as a plain string, so this side does no date conversion or
            ' formatting. Whatever text the caller builds is serialized as the text of the Since
            ' element.
            Dim results() As Object = Me.Invoke("GetBounceListNormal2", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as the state; that overload does the actual
        ''' work.
        ''' </summary>
        Public Overloads Sub GetBounceListNormal2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormal2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' This operation keeps its own callback field, so its completions never go through
            ' another operation's handler, even when several different async calls are in flight
            ' on the same proxy.
            If (Me.GetBounceListNormal2OperationCompleted Is Nothing) Then
                Me.GetBounceListNormal2OperationCompleted = AddressOf Me.OnGetBounceListNormal2OperationCompleted
            End If
            Me.InvokeAsync("GetBounceListNormal2", New Object() {Username, Password, Since}, Me.GetBounceListNormal2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of GetBounceListNormal2Async is dropped here,
            ' including any error the call produced.
            If (Not (Me.GetBounceListNormal2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBounceListNormal2Completed(Me, New GetBounceListNormal2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Invoke and InvokeAsync strings must match this function name exactly, underscore
        ''' included. The lookup fails at run time, not at compile time, if they drift apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal_IncludePast2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal_IncludePast2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Worked example: Username "u", Password "p" and Since "s" become three child
            ' elements, Username, Password and Since, in that order, under a
            ' GetBounceListNormal_IncludePast2 element.
            Dim results() As Object = Me.Invoke("GetBounceListNormal_IncludePast2", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetBounceListNormal_IncludePast2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal_IncludePast2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormal_IncludePast2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' Because the delegate is stored at class level, the first async call on a proxy fixes
            ' the handler for all later calls of this operation. Assigning the field anywhere else
            ' would redirect all of them.
            If (Me.GetBounceListNormal_IncludePast2OperationCompleted Is Nothing) Then
                Me.GetBounceListNormal_IncludePast2OperationCompleted = AddressOf Me.OnGetBounceListNormal_IncludePast2OperationCompleted
            End If
            Me.InvokeAsync("GetBounceListNormal_IncludePast2", New Object() {Username, Password, Since}, Me.GetBounceListNormal_IncludePast2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal_IncludePast2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBounceListNormal_IncludePast2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion, so subscribers receive separate
                ' instances even for repeated calls that use the same userState.
                RaiseEvent GetBounceListNormal_IncludePast2Completed(Me, New GetBounceListNormal_IncludePast2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GroupID is declared as Integer, so it is serialized as an xs:int element. Values outside
        ''' the 32-bit signed range cannot be expressed through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupByID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupByID(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer) As String
            ' GroupID is boxed when the array is built. For example, 42 reaches Invoke as an
            ' Object holding Integer 42, and the serializer writes it as the text 42 inside the
            ' GroupID element.
            Dim results() As Object = Me.Invoke("DeleteGroupByID", New Object() {Username, Password, GroupID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteGroupByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer)
            Me.DeleteGroupByIDAsync(Username, Password, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' If two deletes by ID run at once, passing a distinct userState, such as the GroupID
        ''' itself, lets the Completed handler tell which group each result belongs to.
        ''' </summary>
        Public Overloads Sub DeleteGroupByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer, ByVal userState As Object)
            If (Me.DeleteGroupByIDOperationCompleted Is Nothing) Then
                Me.DeleteGroupByIDOperationCompleted = AddressOf Me.OnDeleteGroupByIDOperationCompleted
            End If
            Me.InvokeAsync("DeleteGroupByID", New Object() {Username, Password, GroupID}, Me.DeleteGroupByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupByIDOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other handlers. Without it, an args object would be
            ' allocated for a delete whose outcome no one reads.
            If (Not (Me.DeleteGroupByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupByIDCompleted(Me, New DeleteGroupByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters map to six child elements of the wrapper. FieldName and NewFieldValue are
        ''' single strings, so each call carries one field and value pair for the member identified
        ''' by GroupName and EmailAddress.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_EditMember_ByAddress", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_EditMember_ByAddress(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String) As String
            ' The array order is Username, Password, GroupName, EmailAddress, FieldName,
            ' NewFieldValue. Swapping two String entries still compiles, but it sends each value
            ' under the other element's name.
            Dim results() As Object = Me.Invoke("Groups_EditMember_ByAddress", New Object() {Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_EditMember_ByAddressAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String)
            Me.Groups_EditMember_ByAddressAsync(Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes after the six operation parameters and is not part of the request body.
        ''' Only the six values in the Object array are serialized.
        ''' </summary>
        Public Overloads Sub Groups_EditMember_ByAddressAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal userState As Object)
            If (Me.Groups_EditMember_ByAddressOperationCompleted Is Nothing) Then
                Me.Groups_EditMember_ByAddressOperationCompleted = AddressOf Me.OnGroups_EditMember_ByAddressOperationCompleted
            End If
            Me.InvokeAsync("Groups_EditMember_ByAddress", New Object() {Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue}, Me.Groups_EditMember_ByAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_EditMember_ByAddressOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of Groups_EditMember_ByAddressCompleted. Only subscribers
            ' to that event see the reply string or the error.
            If (Not (Me.Groups_EditMember_ByAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_EditMember_ByAddressCompleted(Me, New Groups_EditMember_ByAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from Groups_EditMember_ByAddress only in identifying the member by the Integer
        ''' GroupMemberID instead of EmailAddress. GroupName is still sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_EditMember_ByID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_EditMember_ByID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String) As String
            ' GroupMemberID is fourth in the array, matching its fourth position in the signature.
            ' The serializer relies on that position, not on the value's type.
            Dim results() As Object = Me.Invoke("Groups_EditMember_ByID", New Object() {Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_EditMember_ByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String)
            Me.Groups_EditMember_ByIDAsync(Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue, Nothing)
        End Sub
        
        Public Overloads Sub Groups_EditMember_ByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal userState As Object)
            If (Me.Groups_EditMember_ByIDOperationCompleted Is Nothing) Then
                Me.Groups_EditMember_ByIDOperationCompleted = AddressOf Me.OnGroups_EditMember_ByIDOperationCompleted
            End If
            ' The same six values go to InvokeAsync in the same order as in the sync call, so the
            ' sync and async variants send identical request bodies.
            Me.InvokeAsync("Groups_EditMember_ByID", New Object() {Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue}, Me.Groups_EditMember_ByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_EditMember_ByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_EditMember_ByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_EditMember_ByIDCompleted(Me, New Groups_EditMember_ByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the group by its String name rather than by the Integer ID that
        ''' DeleteGroupByID uses. Both return the server's reply string unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupByName", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupByName(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' The GroupName text is sent as written. This proxy does no trimming or case change,
            ' so the server alone decides which group the name matches.
            Dim results() As Object = Me.Invoke("DeleteGroupByName", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteGroupByNameAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.DeleteGroupByNameAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupByNameAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.DeleteGroupByNameOperationCompleted Is Nothing) Then
                Me.DeleteGroupByNameOperationCompleted = AddressOf Me.OnDeleteGroupByNameOperationCompleted
            End If
            ' Starts the delete in the background. Its outcome reaches the caller only through
            ' DeleteGroupByNameCompleted.
            Me.InvokeAsync("DeleteGroupByName", New Object() {Username, Password, GroupName}, Me.DeleteGroupByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteGroupByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupByNameCompleted(Me, New DeleteGroupByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddGroupField and AddGroupField_Big take the same parameters and differ only in the
        ''' operation name. Whatever distinguishes them happens on the server; this proxy treats
        ''' them identically.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupField", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            Dim results() As Object = Me.Invoke("AddGroupField", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.AddGroupFieldAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            If (Me.AddGroupFieldOperationCompleted Is Nothing) Then
                Me.AddGroupFieldOperationCompleted = AddressOf Me.OnAddGroupFieldOperationCompleted
            End If
            ' Adding a field asynchronously returns before the server has acted, so code that then
            ' adds members using the new FieldName should wait for AddGroupFieldCompleted.
            Me.InvokeAsync("AddGroupField", New Object() {Username, Password, GroupName, FieldName}, Me.AddGroupFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupFieldCompleted(Me, New AddGroupFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupField_Big", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupField_Big(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            ' Only the name string "AddGroupField_Big" separates this request from AddGroupField.
            ' Copying the body from that method without changing the string would call the wrong
            ' operation.
            Dim results() As Object = Me.Invoke("AddGroupField_Big", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddGroupField_BigAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.AddGroupField_BigAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupField_BigAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            If (Me.AddGroupField_BigOperationCompleted Is Nothing) Then
                Me.AddGroupField_BigOperationCompleted = AddressOf Me.OnAddGroupField_BigOperationCompleted
            End If
            ' Uses its own AddGroup_Big delegate field rather than AddGroupField's, so the
            ' completions of the two look-alike operations stay apart.
            Me.InvokeAsync("AddGroupField_Big", New Object() {Username, Password, GroupName, FieldName}, Me.AddGroupField_BigOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupField_BigOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupField_BigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupField_BigCompleted(Me, New AddGroupField_BigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four parameters as AddGroupField, so both the field's group and its name
        ''' must be given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupField", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            Dim results() As Object = Me.Invoke("DeleteGroupField", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.DeleteGroupFieldAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            If (Me.DeleteGroupFieldOperationCompleted Is Nothing) Then
                Me.DeleteGroupFieldOperationCompleted = AddressOf Me.OnDeleteGroupFieldOperationCompleted
            End If
            ' As with the other operations, a failed delete shows up only in the Error property of
            ' DeleteGroupFieldCompleted's args, never as an exception from this call.
            Me.InvokeAsync("DeleteGroupField", New Object() {Username, Password, GroupName, FieldName}, Me.DeleteGroupFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteGroupFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupFieldCompleted(Me, New DeleteGroupFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike AddGroupMember below, FieldNames and FieldValues here are single String values,
        ''' not arrays, and each is sent as one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupMemberString", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupMemberString(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String) As String
            Dim results() As Object = Me.Invoke("AddGroupMemberString", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddGroupMemberStringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String)
            Me.AddGroupMemberStringAsync(Username, Password, GroupName, EmailAddress, FieldNames, FieldValues, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupMemberStringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String, ByVal userState As Object)
            If (Me.AddGroupMemberStringOperationCompleted Is Nothing) Then
                Me.AddGroupMemberStringOperationCompleted = AddressOf Me.OnAddGroupMemberStringOperationCompleted
            End If
            Me.InvokeAsync("AddGroupMemberString", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, Me.AddGroupMemberStringOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupMemberStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupMemberStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupMemberStringCompleted(Me, New AddGroupMemberStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FieldNames() and FieldValues() are arrays. For example, FieldNames {"A","B"} is
        ''' serialized as a FieldNames element holding two string children, A then B. Nothing here
        ''' checks that the two arrays have the same length or that either is non-Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupMember", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String) As String
            ' Each array goes into the Object array as a single entry, so the request has six
            ' parameters however many field entries the arrays hold.
            Dim results() As Object = Me.Invoke("AddGroupMember", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String)
            Me.AddGroupMemberAsync(Username, Password, GroupName, EmailAddress, FieldNames, FieldValues, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String, ByVal userState As Object)
            If (Me.AddGroupMemberOperationCompleted Is Nothing) Then
                Me.AddGroupMemberOperationCompleted = AddressOf Me.OnAddGroupMemberOperationCompleted
            End If
            ' The arrays go to InvokeAsync in the same positions as in the sync call. The
            ' completion comes back through OnAddGroupMemberOperationCompleted.
            Me.InvokeAsync("AddGroupMember", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, Me.AddGroupMemberOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupMemberCompleted(Me, New AddGroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the member by GroupName and EmailAddress; the proxy applies no validation or
        ''' normalization to either string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupMember", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As String
            Dim results() As Object = Me.Invoke("DeleteGroupMember", New Object() {Username, Password, GroupName, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.DeleteGroupMemberAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.DeleteGroupMemberOperationCompleted Is Nothing) Then
                Me.DeleteGroupMemberOperationCompleted = AddressOf Me.OnDeleteGroupMemberOperationCompleted
            End If
            ' The four values are serialized in signature order, and the server's reply string
            ' reaches DeleteGroupMemberCompleted subscribers.
            Me.InvokeAsync("DeleteGroupMember", New Object() {Username, Password, GroupName, EmailAddress}, Me.DeleteGroupMemberOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteGroupMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupMemberCompleted(Me, New DeleteGroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve String parameters each become their own element, in the order shown. None is
        ''' optional at this level, so every one must be supplied in the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMassEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String) As String
            ' Message bodies are sent as element text. XmlSerializer escapes characters such as <
            ' and & in MessageHTML, so the HTML needs no manual encoding before this call.
            Dim results() As Object = Me.Invoke("SendMassEmail", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String)
            ' The shortest overload still needs all twelve operation values; only userState is
            ' defaulted, to Nothing.
            Me.SendMassEmailAsync(Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options, Nothing)
        End Sub
        
        Public Overloads Sub SendMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal userState As Object)
            If (Me.SendMassEmailOperationCompleted Is Nothing) Then
                Me.SendMassEmailOperationCompleted = AddressOf Me.OnSendMassEmailOperationCompleted
            End If
            ' userState is the thirteenth argument and, as elsewhere, stays on the client side.
            ' Only the first twelve values are sent.
            Me.InvokeAsync("SendMassEmail", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options}, Me.SendMassEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMassEmailOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of SendMassEmailCompleted, so a send started without a
            ' subscriber has no client-side record of its reply.
            If (Not (Me.SendMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMassEmailCompleted(Me, New SendMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' JobID is an Integer. Apart from it, the request repeats SendMassEmail's ToGroups,
        ''' ToGroupFilter, ToOther and ToWebDatabase in the same relative order, while the sender,
        ''' subject, bodies and Options are not sent at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailPrevious", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMassEmailPrevious(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String) As String
            ' The array order must be Username, Password, JobID, then the four To values. JobID,
            ' in third position, is boxed as an Integer.
            Dim results() As Object = Me.Invoke("SendMassEmailPrevious", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendMassEmailPreviousAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String)
            ' Forwards with Nothing as the state, so overlapping resends cannot be told apart by
            ' UserState.
            Me.SendMassEmailPreviousAsync(Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Nothing)
        End Sub
        
        Public Overloads Sub SendMassEmailPreviousAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal userState As Object)
            ' The callback is OnSendMassEmailPreviousOperationCompleted, so completions reach
            ' SendMassEmailPreviousCompleted subscribers only through that handler.
            If (Me.SendMassEmailPreviousOperationCompleted Is Nothing) Then
                Me.SendMassEmailPreviousOperationCompleted = AddressOf Me.OnSendMassEmailPreviousOperationCompleted
            End If
            ' The name string must match SendMassEmailPrevious exactly for InvokeAsync to find
            ' this operation's metadata and attribute.
            Me.InvokeAsync("SendMassEmailPrevious", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase}, Me.SendMassEmailPreviousOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
