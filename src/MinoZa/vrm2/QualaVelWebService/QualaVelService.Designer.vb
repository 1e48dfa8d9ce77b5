Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace vrm2.QualaVelWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="QualaVelServiceSoap", [Namespace]:="http://vehicle-lookup.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolvaTixStd))>  _
    Public Class QualaVelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private EtgResponseXmlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VrmLookupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CapNetworkValuationHistoricalDatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CapNetworkValuationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EtgVehicleIdentificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EtgVehicleSpecificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EtgVehicleTechnicsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EtgVehicleValuationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExposeTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExposeTypesVerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ThatchamCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.MinoZa_vrm2_QualaVelWebService_QualaVelService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event EtgResponseXmlCompleted As EtgResponseXmlCompletedEventHandler
        
        Public Event VrmLookupCompleted As VrmLookupCompletedEventHandler
        
        Public Event CapNetworkValuationHistoricalDatesCompleted As CapNetworkValuationHistoricalDatesCompletedEventHandler
        
        Public Event CapNetworkValuationCompleted As CapNetworkValuationCompletedEventHandler
        
        Public Event EtgVehicleIdentificationCompleted As EtgVehicleIdentificationCompletedEventHandler
        
        Public Event EtgVehicleSpecificationCompleted As EtgVehicleSpecificationCompletedEventHandler
        
        Public Event EtgVehicleTechnicsCompleted As EtgVehicleTechnicsCompletedEventHandler
        
        Public Event EtgVehicleValuationCompleted As EtgVehicleValuationCompletedEventHandler
        
        Public Event ExposeTypesCompleted As ExposeTypesCompletedEventHandler
        
        Public Event ExposeTypesVerCompleted As ExposeTypesVerCompletedEventHandler
        
        Public Event ThatchamCategoryCompleted As ThatchamCategoryCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/EtgResponseXml", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgResponseXml() As String
            Dim results() As Object = Me.Invoke("EtgResponseXml", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginEtgResponseXml(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgResponseXml", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndEtgResponseXml(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EtgResponseXmlAsync()
            Me.EtgResponseXmlAsync(Nothing)
        End Sub
        
        Public Overloads Sub EtgResponseXmlAsync(ByVal userState As Object)
            If (Me.EtgResponseXmlOperationCompleted Is Nothing) Then
                Me.EtgResponseXmlOperationCompleted = AddressOf Me.OnEtgResponseXmlOperationCompleted
            End If
            Me.InvokeAsync("EtgResponseXml", New Object(-1) {}, Me.EtgResponseXmlOperationCompleted, userState)
        End Sub
        
        Private Sub OnEtgResponseXmlOperationCompleted(ByVal arg As Object)
            If (Not (Me.EtgResponseXmlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EtgResponseXmlCompleted(Me, New EtgResponseXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/VrmLookup", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions) As SolvaTixData
            Dim results() As Object = Me.Invoke("VrmLookup", New Object() {RegNo, CustomerId, UserName, SolvaTixVer})
            Return CType(results(0),SolvaTixData)
        End Function
        
        Public Function BeginVrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VrmLookup", New Object() {RegNo, CustomerId, UserName, SolvaTixVer}, callback, asyncState)
        End Function
        
        Public Function EndVrmLookup(ByVal asyncResult As System.IAsyncResult) As SolvaTixData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SolvaTixData)
        End Function
        
        Public Overloads Sub VrmLookupAsync(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions)
            Me.VrmLookupAsync(RegNo, CustomerId, UserName, SolvaTixVer, Nothing)
        End Sub
        
        Public Overloads Sub VrmLookupAsync(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions, ByVal userState As Object)
            If (Me.VrmLookupOperationCompleted Is Nothing) Then
                Me.VrmLookupOperationCompleted = AddressOf Me.OnVrmLookupOperationCompleted
            End If
            Me.InvokeAsync("VrmLookup", New Object() {RegNo, CustomerId, UserName, SolvaTixVer}, Me.VrmLookupOperationCompleted, userState)
        End Sub
        
        Private Sub OnVrmLookupOperationCompleted(ByVal arg As Object)
            If (Not (Me.VrmLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VrmLookupCompleted(Me, New VrmLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/CapNetworkValuationHistoricalDates", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CapNetworkValuationHistoricalDates(ByVal isLcv As Boolean) As String
            Dim results() As Object = Me.Invoke("CapNetworkValuationHistoricalDates", New Object() {isLcv})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCapNetworkValuationHistoricalDates(ByVal isLcv As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CapNetworkValuationHistoricalDates", New Object() {isLcv}, callback, asyncState)
        End Function
        
        Public Function EndCapNetworkValuationHistoricalDates(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CapNetworkValuationHistoricalDatesAsync(ByVal isLcv As Boolean)
            Me.CapNetworkValuationHistoricalDatesAsync(isLcv, Nothing)
        End Sub
        
        Public Overloads Sub CapNetworkValuationHistoricalDatesAsync(ByVal isLcv As Boolean, ByVal userState As Object)
            If (Me.CapNetworkValuationHistoricalDatesOperationCompleted Is Nothing) Then
                Me.CapNetworkValuationHistoricalDatesOperationCompleted = AddressOf Me.OnCapNetworkValuationHistoricalDatesOperationCompleted
            End If
            Me.InvokeAsync("CapNetworkValuationHistoricalDates", New Object() {isLcv}, Me.CapNetworkValuationHistoricalDatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCapNetworkValuationHistoricalDatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CapNetworkValuationHistoricalDatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CapNetworkValuationHistoricalDatesCompleted(Me, New CapNetworkValuationHistoricalDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/CapNetworkValuation", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CapNetworkValuation(ByVal CapCode As String, ByVal CapID As Integer, ByVal RegDate As Date, ByVal DateFrom As Date, ByVal Mileage As Integer, ByVal isLcv As Boolean) As String
            Dim results() As Object = Me.Invoke("CapNetworkValuation", New Object() {CapCode, CapID, RegDate, DateFrom, Mileage, isLcv})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCapNetworkValuation(ByVal CapCode As String, ByVal CapID As Integer, ByVal RegDate As Date, ByVal DateFrom As Date, ByVal Mileage As Integer, ByVal isLcv As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CapNetworkValuation", New Object() {CapCode, CapID, RegDate, DateFrom, Mileage, isLcv}, callback, asyncState)
        End Function
        
        Public Function EndCapNetworkValuation(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CapNetworkValuationAsync(ByVal CapCode As String, ByVal CapID As Integer, ByVal RegDate As Date, ByVal DateFrom As Date, ByVal Mileage As Integer, ByVal isLcv As Boolean)
            Me.CapNetworkValuationAsync(CapCode, CapID, RegDate, DateFrom, Mileage, isLcv, Nothing)
        End Sub
        
        Public Overloads Sub CapNetworkValuationAsync(ByVal CapCode As String, ByVal CapID As Integer, ByVal RegDate As Date, ByVal DateFrom As Date, ByVal Mileage As Integer, ByVal isLcv As Boolean, ByVal userState As Object)
            If (Me.CapNetworkValuationOperationCompleted Is Nothing) Then
                Me.CapNetworkValuationOperationCompleted = AddressOf Me.OnCapNetworkValuationOperationCompleted
            End If
            Me.InvokeAsync("CapNetworkValuation", New Object() {CapCode, CapID, RegDate, DateFrom, Mileage, isLcv}, Me.CapNetworkValuationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCapNetworkValuationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CapNetworkValuationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CapNetworkValuationCompleted(Me, New CapNetworkValuationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/EtgVehicleIdentification", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleIdentification(ByVal EtgNationalVehicleCode As Long) As QualaVelIdentification
            Dim results() As Object = Me.Invoke("EtgVehicleIdentification", New Object() {EtgNationalVehicleCode})
            Return CType(results(0),QualaVelIdentification)
        End Function
        
        Public Function BeginEtgVehicleIdentification(ByVal EtgNationalVehicleCode As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleIdentification", New Object() {EtgNationalVehicleCode}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleIdentification(ByVal asyncResult As System.IAsyncResult) As QualaVelIdentification
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QualaVelIdentification)
        End Function
        
        Public Overloads Sub EtgVehicleIdentificationAsync(ByVal EtgNationalVehicleCode As Long)
            Me.EtgVehicleIdentificationAsync(EtgNationalVehicleCode, Nothing)
        End Sub
        
        Public Overloads Sub EtgVehicleIdentificationAsync(ByVal EtgNationalVehicleCode As Long, ByVal userState As Object)
            If (Me.EtgVehicleIdentificationOperationCompleted Is Nothing) Then
                Me.EtgVehicleIdentificationOperationCompleted = AddressOf Me.OnEtgVehicleIdentificationOperationCompleted
            End If
            Me.InvokeAsync("EtgVehicleIdentification", New Object() {EtgNationalVehicleCode}, Me.EtgVehicleIdentificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnEtgVehicleIdentificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.EtgVehicleIdentificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EtgVehicleIdentificationCompleted(Me, New EtgVehicleIdentificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/EtgVehicleSpecification", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleSpecification(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date) As String
            Dim results() As Object = Me.Invoke("EtgVehicleSpecification", New Object() {EtgNationalVehicleCode, RegistrationDate})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginEtgVehicleSpecification(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleSpecification", New Object() {EtgNationalVehicleCode, RegistrationDate}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleSpecification(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EtgVehicleSpecificationAsync(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date)
            Me.EtgVehicleSpecificationAsync(EtgNationalVehicleCode, RegistrationDate, Nothing)
        End Sub
        
        Public Overloads Sub EtgVehicleSpecificationAsync(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal userState As Object)
            If (Me.EtgVehicleSpecificationOperationCompleted Is Nothing) Then
                Me.EtgVehicleSpecificationOperationCompleted = AddressOf Me.OnEtgVehicleSpecificationOperationCompleted
            End If
            Me.InvokeAsync("EtgVehicleSpecification", New Object() {EtgNationalVehicleCode, RegistrationDate}, Me.EtgVehicleSpecificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnEtgVehicleSpecificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.EtgVehicleSpecificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EtgVehicleSpecificationCompleted(Me, New EtgVehicleSpecificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/EtgVehicleTechnics", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleTechnics(ByVal NationalVehicleCode As Long) As QualaVelTechnics
            Dim results() As Object = Me.Invoke("EtgVehicleTechnics", New Object() {NationalVehicleCode})
            Return CType(results(0),QualaVelTechnics)
        End Function
        
        Public Function BeginEtgVehicleTechnics(ByVal NationalVehicleCode As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleTechnics", New Object() {NationalVehicleCode}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleTechnics(ByVal asyncResult As System.IAsyncResult) As QualaVelTechnics
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QualaVelTechnics)
        End Function
        
        Public Overloads Sub EtgVehicleTechnicsAsync(ByVal NationalVehicleCode As Long)
            Me.EtgVehicleTechnicsAsync(NationalVehicleCode, Nothing)
        End Sub
        
        Public Overloads Sub EtgVehicleTechnicsAsync(ByVal NationalVehicleCode As Long, ByVal userState As Object)
            If (Me.EtgVehicleTechnicsOperationCompleted Is Nothing) Then
                Me.EtgVehicleTechnicsOperationCompleted = AddressOf Me.OnEtgVehicleTechnicsOperationCompleted
            End If
            Me.InvokeAsync("EtgVehicleTechnics", New Object() {NationalVehicleCode}, Me.EtgVehicleTechnicsOperationCompleted, userState)
        End Sub
        
        Private Sub OnEtgVehicleTechnicsOperationCompleted(ByVal arg As Object)
            If (Not (Me.EtgVehicleTechnicsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EtgVehicleTechnicsCompleted(Me, New EtgVehicleTechnicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/EtgVehicleValuation", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleValuation(ByVal NationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal Mileage As String, ByVal LowMileageIndicator As Boolean) As String
            Dim results() As Object = Me.Invoke("EtgVehicleValuation", New Object() {NationalVehicleCode, RegistrationDate, Mileage, LowMileageIndicator})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginEtgVehicleValuation(ByVal NationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal Mileage As String, ByVal LowMileageIndicator As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleValuation", New Object() {NationalVehicleCode, RegistrationDate, Mileage, LowMileageIndicator}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleValuation(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EtgVehicleValuationAsync(ByVal NationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal Mileage As String, ByVal LowMileageIndicator As Boolean)
            Me.EtgVehicleValuationAsync(NationalVehicleCode, RegistrationDate, Mileage, LowMileageIndicator, Nothing)
        End Sub
        
        Public Overloads Sub EtgVehicleValuationAsync(ByVal NationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal Mileage As String, ByVal LowMileageIndicator As Boolean, ByVal userState As Object)
            If (Me.EtgVehicleValuationOperationCompleted Is Nothing) Then
                Me.EtgVehicleValuationOperationCompleted = AddressOf Me.OnEtgVehicleValuationOperationCompleted
            End If
            Me.InvokeAsync("EtgVehicleValuation", New Object() {NationalVehicleCode, RegistrationDate, Mileage, LowMileageIndicator}, Me.EtgVehicleValuationOperationCompleted, userState)
        End Sub
        
        Private Sub OnEtgVehicleValuationOperationCompleted(ByVal arg As Object)
            If (Not (Me.EtgVehicleValuationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EtgVehicleValuationCompleted(Me, New EtgVehicleValuationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/ExposeTypes", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ExposeTypes(ByVal thatcham As ThatchamCategories)
            Me.Invoke("ExposeTypes", New Object() {thatcham})
        End Sub
        
        Public Function BeginExposeTypes(ByVal thatcham As ThatchamCategories, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExposeTypes", New Object() {thatcham}, callback, asyncState)
        End Function
        
        Public Sub EndExposeTypes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub ExposeTypesAsync(ByVal thatcham As ThatchamCategories)
            Me.ExposeTypesAsync(thatcham, Nothing)
        End Sub
        
        Public Overloads Sub ExposeTypesAsync(ByVal thatcham As ThatchamCategories, ByVal userState As Object)
            If (Me.ExposeTypesOperationCompleted Is Nothing) Then
                Me.ExposeTypesOperationCompleted = AddressOf Me.OnExposeTypesOperationCompleted
            End If
            Me.InvokeAsync("ExposeTypes", New Object() {thatcham}, Me.ExposeTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnExposeTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExposeTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExposeTypesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/ExposeTypesVer", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ExposeTypesVer(ByVal carwebversion As SolvaTixVersions)
            Me.Invoke("ExposeTypesVer", New Object() {carwebversion})
        End Sub
        
        Public Function BeginExposeTypesVer(ByVal carwebversion As SolvaTixVersions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExposeTypesVer", New Object() {carwebversion}, callback, asyncState)
        End Function
        
        Public Sub EndExposeTypesVer(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub ExposeTypesVerAsync(ByVal carwebversion As SolvaTixVersions)
            Me.ExposeTypesVerAsync(carwebversion, Nothing)
        End Sub
        
        Public Overloads Sub ExposeTypesVerAsync(ByVal carwebversion As SolvaTixVersions, ByVal userState As Object)
            If (Me.ExposeTypesVerOperationCompleted Is Nothing) Then
                Me.ExposeTypesVerOperationCompleted = AddressOf Me.OnExposeTypesVerOperationCompleted
            End If
            Me.InvokeAsync("ExposeTypesVer", New Object() {carwebversion}, Me.ExposeTypesVerOperationCompleted, userState)
        End Sub
        
        Private Sub OnExposeTypesVerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExposeTypesVerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExposeTypesVerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehicle-lookup.example/ThatchamCategory", RequestNamespace:="http://vehicle-lookup.example/", ResponseNamespace:="http://vehicle-lookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ThatchamCategory(ByVal Code As ThatchamCategories) As String
            Dim results() As Object = Me.Invoke("ThatchamCategory", New Object() {Code})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginThatchamCategory(ByVal Code As ThatchamCategories, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ThatchamCategory", New Object() {Code}, callback, asyncState)
        End Function
        
        Public Function EndThatchamCategory(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ThatchamCategoryAsync(ByVal Code As ThatchamCategories)
            Me.ThatchamCategoryAsync(Code, Nothing)
        End Sub
        
        Public Overloads Sub ThatchamCategoryAsync(ByVal Code As ThatchamCategories, ByVal userState As Object)
            If (Me.ThatchamCategoryOperationCompleted Is Nothing) Then
                Me.ThatchamCategoryOperationCompleted = AddressOf Me.OnThatchamCategoryOperationCompleted
            End If
            Me.InvokeAsync("ThatchamCategory", New Object() {Code}, Me.ThatchamCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnThatchamCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ThatchamCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ThatchamCategoryCompleted(Me, New ThatchamCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
