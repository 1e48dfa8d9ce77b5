' Client for a SOAP vehicle lookup service, plus the XML-mapped types that its replies are read
' into. Most operations are exposed as three members. A blocking method calls Invoke and casts the
' first reply value. A Begin/End pair goes through BeginInvoke and EndInvoke, and the End call
' must receive the IAsyncResult that its Begin returned. Each request goes to the instance's Url,
' using the SOAP action and namespaces in that operation's SoapDocumentMethod attribute.
' Operations return a string, nothing, or a SolvaTixData, QualaVelTechnics or
' QualaVelIdentification, and any field missing from the reply keeps its default value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace vrm2.qualavelwebservice1
    
    ''' <summary>
    ''' XmlInclude names the abstract SolvaTixStd so the serializer knows that type when it builds the
    ''' mapping for this client. SolvaTixStd in turn includes SolvaTixData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="QualaVelServiceSoap", [Namespace]:="http://vehiclelookup.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolvaTixStd))>  _
    Public Class QualaVelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The address is read from Url each time a call starts, so assigning Url after
        ''' construction redirects every later call made on this instance. Timeout and credentials
        ''' likewise come from settings inherited from SoapHttpClientProtocol.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://vehiclelookup.example/QualaVelService.asmx"
        End Sub
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. Literal use with Wrapped style puts
        ''' one element named after the operation in the request namespace, with one child per
        ''' parameter named after that parameter. Renaming a parameter here therefore changes the
        ''' XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/EtgResponseXml", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgResponseXml() As String
            ' New Object(-1) {} is a zero-length array because -1 is its upper bound, which
            ' matches an operation with no arguments. A SOAP fault in the reply surfaces as a
            ' SoapException and a transport failure as a WebException, both thrown from Invoke.
            Dim results() As Object = Me.Invoke("EtgResponseXml", New Object(-1) {})
            ' The return value is always at index 0. A missing return element gives Nothing, while
            ' an empty one gives an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is started. The callback runs when the call completes,
        ''' and asyncState comes back through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginEtgResponseXml(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgResponseXml", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call has finished if it is still running, and throws any fault or
        ''' transport error that occurred during the call here rather than in the Begin method.
        ''' </summary>
        Public Function EndEtgResponseXml(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Invoke pairs the array values with the parameters of this method by position. The array
        ''' order RegNo, CustomerId, UserName, SolvaTixVer must therefore match the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/VrmLookup", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions) As SolvaTixData
            Dim results() As Object = Me.Invoke("VrmLookup", New Object() {RegNo, CustomerId, UserName, SolvaTixVer})
            ' When the reply carries no result element this gives Nothing, so check for Nothing
            ' before use. A reply that is not a SolvaTixData cannot be cast and throws instead.
            Return CType(results(0),SolvaTixData)
        End Function
        
        ''' <summary>
        ''' Sends the same four values in the same order as VrmLookup, so a change to the arguments
        ''' of one must be made in the other as well.
        ''' </summary>
        Public Function BeginVrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal SolvaTixVer As SolvaTixVersions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VrmLookup", New Object() {RegNo, CustomerId, UserName, SolvaTixVer}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same cast as VrmLookup, so the same Nothing and cast cases apply to the
        ''' asynchronous result.
        ''' </summary>
        Public Function EndVrmLookup(ByVal asyncResult As System.IAsyncResult) As SolvaTixData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SolvaTixData)
        End Function
        
        ''' <summary>
        ''' The Boolean is written as the XML text true or false inside the isLcv element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/CapNetworkValuationHistoricalDates", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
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
        
        ''' <summary>
        ''' Both Date arguments are serialized as full date-times, so any time of day set on RegDate
        ''' or DateFrom is sent too. Mileage is an Integer here but a String in EtgVehicleValuation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/CapNetworkValuation", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CapNetworkValuation(ByVal CapCode As String, ByVal CapID As Integer, ByVal RegDate As Date, ByVal DateFrom As Date, ByVal Mileage As Integer, ByVal isLcv As Boolean) As String
            ' The six values follow the parameter order. BeginCapNetworkValuation builds the same
            ' array and must stay in step with this one.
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
        
        ''' <summary>
        ''' The Long argument is sent as its decimal text, so codes above the Integer range still
        ''' pass unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/EtgVehicleIdentification", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleIdentification(ByVal EtgNationalVehicleCode As Long) As QualaVelIdentification
            Dim results() As Object = Me.Invoke("EtgVehicleIdentification", New Object() {EtgNationalVehicleCode})
            ' The reply is read into a QualaVelIdentification by matching element names to its
            ' public fields.
            Return CType(results(0),QualaVelIdentification)
        End Function
        
        Public Function BeginEtgVehicleIdentification(ByVal EtgNationalVehicleCode As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleIdentification", New Object() {EtgNationalVehicleCode}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleIdentification(ByVal asyncResult As System.IAsyncResult) As QualaVelIdentification
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QualaVelIdentification)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/EtgVehicleSpecification", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EtgVehicleSpecification(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date) As String
            ' The code is sent as a Long and the date as a Date, so a code read from
            ' QualaVelTechnics must be parsed first.
            Dim results() As Object = Me.Invoke("EtgVehicleSpecification", New Object() {EtgNationalVehicleCode, RegistrationDate})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Takes the same code and date as EtgVehicleSpecification and adds the callback pair after
        ''' them.
        ''' </summary>
        Public Function BeginEtgVehicleSpecification(ByVal EtgNationalVehicleCode As Long, ByVal RegistrationDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EtgVehicleSpecification", New Object() {EtgNationalVehicleCode, RegistrationDate}, callback, asyncState)
        End Function
        
        Public Function EndEtgVehicleSpecification(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns the structured QualaVelTechnics rather than the string that
        ''' EtgVehicleSpecification returns for the same kind of code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/EtgVehicleTechnics", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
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
        
        ''' <summary>
        ''' Mileage is a String and is sent exactly as given, with no number formatting applied.
        ''' This differs from CapNetworkValuation, which takes mileage as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/EtgVehicleValuation", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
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
        
        ''' <summary>
        ''' The reply carries no value to return, so Invoke's result is discarded, but a fault from
        ''' the service still throws here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/ExposeTypes", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ExposeTypes(ByVal thatcham As ThatchamCategories)
            Me.Invoke("ExposeTypes", New Object() {thatcham})
        End Sub
        
        Public Function BeginExposeTypes(ByVal thatcham As ThatchamCategories, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExposeTypes", New Object() {thatcham}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Still needs to be called with the IAsyncResult from BeginExposeTypes, because any
        ''' failure of the call surfaces only here.
        ''' </summary>
        Public Sub EndExposeTypes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' Follows the same no-return pattern as ExposeTypes, but sends a SolvaTixVersions value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/ExposeTypesVer", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ExposeTypesVer(ByVal carwebversion As SolvaTixVersions)
            Me.Invoke("ExposeTypesVer", New Object() {carwebversion})
        End Sub
        
        Public Function BeginExposeTypesVer(ByVal carwebversion As SolvaTixVersions, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExposeTypesVer", New Object() {carwebversion}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As with EndExposeTypes, this is the only place where an error from the asynchronous call
        ''' is raised.
        ''' </summary>
        Public Sub EndExposeTypesVer(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' Sends a ThatchamCategories value and returns the service's text for it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vehiclelookup.example/ThatchamCategory", RequestNamespace:="http://vehiclelookup.example/", ResponseNamespace:="http://vehiclelookup.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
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
    End Class
    
    ''' <summary>
    ''' This is the result type of VrmLookup and EndVrmLookup. The identity fields it inherits from
    ''' SolvaTixStd are filled from the same response.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vehiclelookup.example/")>  _
    Public Class SolvaTixData
        Inherits SolvaTixStd
        
        ''' <summary>
        ''' This is an ordinary field of the reply, so a reply that sets it still deserializes
        ''' without a fault. Check it before relying on the other fields.
        ''' </summary>
        Public ErrorMessage As String
        
        Public CherishedTransferDate As String
        
        Public StartDateOfCurrentKeeper As String
        
        Public ScrappingMarker As String
        
        Public ScrappingDate As String
        
        Public ScrappedRemovedMarker As String
        
        ''' <summary>
        ''' The fuel, speed, weight and rating figures are all Strings. They must be parsed before
        ''' any arithmetic, and each is Nothing when the reply omits its element.
        ''' </summary>
        Public FuelConsumptionExtraUrbanMPG As String
        
        Public FuelConsumptionCombinedMPG As String
        
        Public FuelComsumptionUrbanColdMPG As String
        
        Public FuelConsumptionExtraUrbanLtr100Km As String
        
        Public FuelConsumptionCombined As String
        
        Public FuelConsumptionUrbanColdLtr100Km As String
        
        Public MaximumSpeedMPH As String
        
        Public AccelerationTo100KPHSecs As String
        
        Public ParticulatesGtoKm As String
        
        ''' <summary>
        ''' CO2 is text like the fields around it, so compare it as a number only after parsing.
        ''' </summary>
        Public CO2 As String
        
        Public GrossWeightKG As String
        
        Public UnladenWeightForVans As String
        
        Public PayloadForVans As String
        
        Public LoadLengthForVans As String
        
        Public WheelbaseForVans As String
        
        Public Seats As String
        
        Public MaximumTechnicallyPermissibleMass As String
        
        Public TechPermMaxTowableMassOfTrailer_Braked As String
        
        Public TechPermMaxTowableMassOfTrailer_Unbraked As String
        
        Public KerbWeightMin As String
        
        Public NCAPAdult As String
        
        Public NCAPChild As String
        
        Public NCAPPedestrian As String
        
        Public NCAPSafety As String
        
        Public NCAPOverall As String
        
        ''' <summary>
        ''' Each array is read from a wrapper element that holds one string per item. It is Nothing
        ''' when the wrapper element is absent and a zero-length array when the wrapper is present
        ''' but empty, so check it before indexing.
        ''' </summary>
        Public CapNetworkCodes() As String
        
        ''' <summary>
        ''' Follows the same Nothing and empty-array rules as CapNetworkCodes.
        ''' </summary>
        Public ETGlassCodes() As String
    End Class
    
    ''' <summary>
    ''' SolvaTixStd cannot be created directly. Responses deserialize into SolvaTixData, which the
    ''' XmlInclude below makes known to the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vehiclelookup.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolvaTixData))>  _
    Public MustInherit Class SolvaTixStd
        
        ''' <summary>
        ''' Fields serialize in declaration order, with these base-class fields before those of
        ''' SolvaTixData. Reordering them changes the element sequence in the XML.
        ''' </summary>
        Public VrmCurr As String
        
        Public CombinedMake As String
        
        Public CombinedModel As String
        
        Public EngineCapacity As String
        
        Public FuelType As String
        
        Public CombinedTransmission As String
        
        Public BodyStyle As String
        
        Public ModelYear As String
        
        Public CombinedVIN As String
        
        Public EngineNumber As String
        
        Public ColourCurrent As String
        
        ''' <summary>
        ''' RegistrationDate is text here, while QualaVelIdentification holds it as a Date, so
        ''' values from the two replies need converting before they can be compared.
        ''' </summary>
        Public RegistrationDate As String
    End Class
    
    ''' <summary>
    ''' EtgVehicleTechnics and EndEtgVehicleTechnics return this type. It mixes Integer fields,
    ''' String fields and String arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vehiclelookup.example/")>  _
    Public Class QualaVelTechnics
        
        Public NationalVehicleCode As String
        
        ''' <summary>
        ''' Integer fields default to 0 when their element is missing, so a missing value cannot be
        ''' told apart from a real zero. Element text that is not an integer makes deserialization
        ''' throw an InvalidOperationException.
        ''' </summary>
        Public NumberOfCylinders As Integer
        
        Public EngineLayoutName As String
        
        Public EngineLayoutNameEx As String
        
        Public EngineDisplacement As String
        
        ''' <summary>
        ''' EnginePower is an array, so the reply can hold several entries for it. It follows the
        ''' same Nothing and empty-array rules as the arrays in SolvaTixData.
        ''' </summary>
        Public EnginePower() As String
        
        Public EngineTorque As String
        
        Public ValvesPerCylinder As Integer
        
        Public EngineRoundedDisplacement As String
        
        Public NumberOfGears As Integer
        
        Public GearBoxType As String
        
        Public GearBoxTypeNameEx As String
        
        Public Fuel As String
        
        Public FuelNameEx As String
        
        Public DimensionLength As String
        
        Public DimensionHeight As String
        
        Public DimensionWidth As String
        
        Public DimensionWheelbase As String
        
        Public MinTrunkVolume As String
        
        Public MaxTrunkVolume As String
        
        ''' <summary>
        ''' Like NumberOfCylinders, this reads 0 when the reply leaves it out.
        ''' </summary>
        Public NumberOfSeats As Integer
        
        Public FuelTankCapacity As String
        
        Public TotalWeight As String
        
        Public CurbWeight As String
        
        Public RoofLoadWeight As String
        
        Public PayLoadWeight As String
        
        Public TrailerUnbrakedLoad As String
        
        Public TrailerBrakeLoad As String
        
        Public TopSpeed As String
        
        Public AccelerationTime As String
        
        ''' <summary>
        ''' The three consumption figures are arrays of strings, each with its own wrapper element
        ''' and its own Nothing case.
        ''' </summary>
        Public UrbanConsumption() As String
        
        Public OverLandConsumption() As String
        
        Public MixedConsumption() As String
        
        Public CO2Emission As String
        
        Public ExhaustTreatmentSystem As String
        
        ''' <summary>
        ''' The three insurance group fields are separate strings, and none of them is derived from
        ''' another.
        ''' </summary>
        Public InsuranceGroup20 As String
        
        Public InsuranceGroup As String
        
        Public InsuranceGroup50 As String
        
        Public TaxHorsePower As String
        
        Public EnergyEfficiencyClass As String
        
        Public FrontTyreNotation As String
        
        Public RearTyreNotation As String
    End Class
    
    ''' <summary>
    ''' EtgVehicleIdentification and EndEtgVehicleIdentification return this type.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vehiclelookup.example/")>  _
    Public Class QualaVelIdentification
        
        Public AlternativeName As String
        
        Public BodyStyleDescription As String
        
        Public DriveType As String
        
        Public Importer As String
        
        Public InternationalCode As String
        
        Public Make As String
        
        Public MakeCode As String
        
        Public ModelCode As String
        
        Public ModelName As String
        
        ''' <summary>
        ''' A missing element leaves this at Date.MinValue rather than Nothing, so test for that
        ''' value before using the date.
        ''' </summary>
        Public RegistrationDate As Date
        
        ''' <summary>
        ''' A missing element reads as False, which cannot be told apart from an explicit false.
        ''' </summary>
        Public VATReclaimable As Boolean
    End Class
    
End Namespace
