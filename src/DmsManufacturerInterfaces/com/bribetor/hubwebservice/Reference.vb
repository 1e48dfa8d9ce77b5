' Sends six SOAP calls over HTTP to a remote web service and returns each reply as a string. Each
' operation follows the same pattern. A blocking method passes its arguments to Invoke as an
' object array and casts the first result element to String. Two Async overloads lazily cache a
' completion callback and call InvokeAsync, and that callback raises a typed Completed event whose
' argument class rethrows any call error when Result is read. The shadowed Url and
' UseDefaultCredentials properties share one flag. With it, default credentials switched on for a
' localhost endpoint are switched off again when the endpoint moves elsewhere, unless the caller
' set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.bribetor.hubwebservice
    
    ''' <summary>
    ''' Client proxy bound to one SOAP binding name and namespace. Every operation is marked RPC
    ''' style with an empty SOAPAction, and the request and response elements are both qualified
    ''' with the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="manufhubv1.cfcSoapBinding", [Namespace]:="http://webservices")>  _
    Public Class manufhubv1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the getstaff async call. It stays Nothing until the first
        ''' getstaffAsync call creates it, and later calls reuse it. The five fields below play the
        ''' same role for the other operations.
        ''' </summary>
        Private getstaffOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inputcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inputstaffOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getmakemodelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inputactivityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getcentralleadsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor has itself turned on default credentials for a local
        ''' endpoint. Any assignment through the UseDefaultCredentials property sets it True, and
        ''' the constructor also sets it True for a non-local endpoint, so the Url setter then
        ''' leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowing
            ' Url setter while the flag still holds its default False, so the setter's reset check
            ' sees whatever the base Url held before.
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_com_bribetor_hubwebservice_manufhubv1Service
            ' A localhost endpoint on a port of 1024 or above gets the current Windows credentials
            ' by default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must follow the line above: assigning through Me.UseDefaultCredentials sets
                ' the flag True. Resetting it to False marks the credentials as implicit, so a
                ' later move to a remote Url can clear them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is treated as explicit, so later Url changes
                ' never touch credentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The setter clears default credentials only when all three conditions hold: the old Url
        ''' is local, the credentials were not set explicitly, and the new Url is not local.
        ''' Example: a proxy built with a localhost port-8080 endpoint and then pointed at a remote
        ''' host on port 80 ends with UseDefaultCredentials False. If the caller had assigned
        ''' UseDefaultCredentials first, the flag is True and they stay on.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Moving back to a
                    ' local Url later does not switch credentials back on, because no branch here
                    ' sets them True.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned after the check because the check must read the old address from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment counts as explicit, even one that repeats the current value, and it stops
        ''' the Url setter from changing credentials afterwards.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised by its On...OperationCompleted callback once the matching
        ''' Async call finishes, fails or is cancelled. With no handler attached, the outcome is
        ''' dropped.
        ''' </summary>
        Public Event getstaffCompleted As getstaffCompletedEventHandler
        
        Public Event inputcustomerCompleted As inputcustomerCompletedEventHandler
        
        Public Event inputstaffCompleted As inputstaffCompletedEventHandler
        
        Public Event getmakemodelCompleted As getmakemodelCompletedEventHandler
        
        Public Event inputactivityCompleted As inputactivityCompletedEventHandler
        
        Public Event getcentralleadsCompleted As getcentralleadsCompletedEventHandler
        
        ''' <summary>
        ''' Blocks until the reply arrives. A SOAP fault or transport failure surfaces as an
        ''' exception from Invoke instead of a return value. The reply element is named
        ''' getstaffReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getstaff(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getstaffReturn")> String
            Dim results() As Object = Me.Invoke("getstaff", New Object() {username, password})
            ' The single return value sits at index 0. CType leaves a Nothing reply as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the event's UserState is Nothing for calls made
        ''' through this overload.
        ''' </summary>
        Public Overloads Sub getstaffAsync(ByVal username As String, ByVal password As String)
            Me.getstaffAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub getstaffAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused for every later getstaff
            ' async call.
            If (Me.getstaffOperationCompleted Is Nothing) Then
                Me.getstaffOperationCompleted = AddressOf Me.OngetstaffOperationCompleted
            End If
            ' Returns without waiting. The base class later calls the cached callback with an
            ' InvokeCompletedEventArgs that carries results, error, cancel flag and the userState
            ' given here.
            Me.InvokeAsync("getstaff", New Object() {username, password}, Me.getstaffOperationCompleted, userState)
        End Sub
        
        Private Sub OngetstaffOperationCompleted(ByVal arg As Object)
            ' getstaffCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' event. Testing it skips the wrapping work when nobody listens.
            If (Not (Me.getstaffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results array along unread, so errors stay inside the event
                ' arguments until a handler reads Result.
                RaiseEvent getstaffCompleted(Me, New getstaffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All 36 parameters are strings, including the ones whose names suggest flags, ids or
        ''' dates, so any formatting is the caller's job. The position of each value in the Invoke
        ''' array is matched to this signature's parameter list, so reordering either one alone
        ''' sends values under the wrong element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputcustomer(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String) As <System.Xml.Serialization.SoapElementAttribute("inputcustomerReturn")> String
            ' The array lists the arguments in exactly the signature's order, from username first
            ' to extdburn last.
            Dim results() As Object = Me.Invoke("inputcustomer", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub inputcustomerAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String)
            ' Same forwarding as getstaffAsync: the full argument list followed by a Nothing user
            ' state.
            Me.inputcustomerAsync(username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, Nothing)
        End Sub
        
        Public Overloads Sub inputcustomerAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal userState As Object)
            ' Lazily cached callback, as for getstaff.
            If (Me.inputcustomerOperationCompleted Is Nothing) Then
                Me.inputcustomerOperationCompleted = AddressOf Me.OninputcustomerOperationCompleted
            End If
            ' This array must stay in step with the one in inputcustomer and with both Async
            ' signatures.
            Me.InvokeAsync("inputcustomer", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn}, Me.inputcustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OninputcustomerOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to inputcustomerCompleted.
            If (Not (Me.inputcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inputcustomerCompleted(Me, New inputcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userlevelid is the only non-string argument here. It is boxed into the array as a Double
        ''' and serialized as a SOAP double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputstaff(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double) As <System.Xml.Serialization.SoapElementAttribute("inputstaffReturn")> String
            ' The array order is username, password, extdburn, salesmanname, userlevelid, matching
            ' the signature.
            Dim results() As Object = Me.Invoke("inputstaff", New Object() {username, password, extdburn, salesmanname, userlevelid})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub inputstaffAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double)
            ' Forwards with a Nothing user state.
            Me.inputstaffAsync(username, password, extdburn, salesmanname, userlevelid, Nothing)
        End Sub
        
        Public Overloads Sub inputstaffAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double, ByVal userState As Object)
            ' Callback created on first use and then reused.
            If (Me.inputstaffOperationCompleted Is Nothing) Then
                Me.inputstaffOperationCompleted = AddressOf Me.OninputstaffOperationCompleted
            End If
            Me.InvokeAsync("inputstaff", New Object() {username, password, extdburn, salesmanname, userlevelid}, Me.inputstaffOperationCompleted, userState)
        End Sub
        
        Private Sub OninputstaffOperationCompleted(ByVal arg As Object)
            ' Without a handler on inputstaffCompleted, the result and any error are discarded.
            If (Not (Me.inputstaffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inputstaffCompleted(Me, New inputstaffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation that sends no username or password. Its one argument is countrycode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getmakemodel(ByVal countrycode As String) As <System.Xml.Serialization.SoapElementAttribute("getmakemodelReturn")> String
            ' The single-element array carries countrycode, and Nothing is sent as is.
            Dim results() As Object = Me.Invoke("getmakemodel", New Object() {countrycode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getmakemodelAsync(ByVal countrycode As String)
            ' Forwards with a Nothing user state.
            Me.getmakemodelAsync(countrycode, Nothing)
        End Sub
        
        Public Overloads Sub getmakemodelAsync(ByVal countrycode As String, ByVal userState As Object)
            ' Callback created on first use and then reused.
            If (Me.getmakemodelOperationCompleted Is Nothing) Then
                Me.getmakemodelOperationCompleted = AddressOf Me.OngetmakemodelOperationCompleted
            End If
            Me.InvokeAsync("getmakemodel", New Object() {countrycode}, Me.getmakemodelOperationCompleted, userState)
        End Sub
        
        Private Sub OngetmakemodelOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nothing is subscribed to getmakemodelCompleted.
            If (Not (Me.getmakemodelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getmakemodelCompleted(Me, New getmakemodelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike inputcustomer, which takes egmcustid as a String, this operation takes egmcustid
        ''' and contactnumber as Double. The remaining activity fields are passed as strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputactivity(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String) As <System.Xml.Serialization.SoapElementAttribute("inputactivityReturn")> String
            ' The fifteen values are listed in signature order. Both Double values are boxed.
            Dim results() As Object = Me.Invoke("inputactivity", New Object() {username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub inputactivityAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String)
            ' Forwards with a Nothing user state.
            Me.inputactivityAsync(username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup, Nothing)
        End Sub
        
        Public Overloads Sub inputactivityAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String, ByVal userState As Object)
            ' Callback created on first use and then reused.
            If (Me.inputactivityOperationCompleted Is Nothing) Then
                Me.inputactivityOperationCompleted = AddressOf Me.OninputactivityOperationCompleted
            End If
            Me.InvokeAsync("inputactivity", New Object() {username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup}, Me.inputactivityOperationCompleted, userState)
        End Sub
        
        Private Sub OninputactivityOperationCompleted(ByVal arg As Object)
            ' Without a handler on inputactivityCompleted, the result and any error are discarded.
            If (Not (Me.inputactivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inputactivityCompleted(Me, New inputactivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two credential arguments as getstaff. The reply element is named
        ''' getcentralleadsReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getcentralleads(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getcentralleadsReturn")> String
            ' The array order is username then password.
            Dim results() As Object = Me.Invoke("getcentralleads", New Object() {username, password})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getcentralleadsAsync(ByVal username As String, ByVal password As String)
            ' Forwards with a Nothing user state.
            Me.getcentralleadsAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub getcentralleadsAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' Callback created on first use and then reused.
            If (Me.getcentralleadsOperationCompleted Is Nothing) Then
                Me.getcentralleadsOperationCompleted = AddressOf Me.OngetcentralleadsOperationCompleted
            End If
            Me.InvokeAsync("getcentralleads", New Object() {username, password}, Me.getcentralleadsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetcentralleadsOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nothing is subscribed to getcentralleadsCompleted.
            If (Not (Me.getcentralleadsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getcentralleadsCompleted(Me, New getcentralleadsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. The pending call started with this userState then completes
        ''' with Cancelled set, and reading Result on its event arguments throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty count as not local, so the Uri constructor below never sees
            ' them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw, and the
            ' exception passes out through the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Event arguments for getstaffCompleted. They keep the raw results array and expose it as a
    ''' String only after the base class has checked Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getstaffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values exactly as the base class delivered them. Only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's completion callback, can
        ''' create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is read if the call failed or was cancelled. Handlers
                ' should therefore test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for inputcustomerCompleted. They behave the same as the getstaff ones:
    ''' Result throws on error or cancellation and otherwise casts element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Read Error and Cancelled first, because this call throws when either is set.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for inputstaffCompleted, with the same guarded Result as the other argument
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputstaffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a failed or cancelled call before element 0 is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for getmakemodelCompleted. Result yields the reply string, or throws if the
    ''' call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getmakemodelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The guard runs before the cast, so an error never reaches the array access.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for inputactivityCompleted, with the same guarded Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputactivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a failed or cancelled call before element 0 is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for getcentralleadsCompleted. Result throws on error or cancellation and
    ''' otherwise returns element 0 as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getcentralleadsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Read Error and Cancelled first, because this call throws when either is set.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
