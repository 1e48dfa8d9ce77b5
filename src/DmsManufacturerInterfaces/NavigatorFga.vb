' Builds ADF vehicle, address and activity objects and posts lead, update or activity messages as
' XML over HTTP to an endpoint configured per branch. The constructor fetches the branch
' configuration from the back-end program WIN.FGA.CONFIG and caches the URL, the CRM credentials,
' the enabled flag and the list of allowed makes. SendLead, SendUpdate and SendActivity each wrap
' their payload in a DispositionMessage with those credentials and hand it to SendDisposition.
' SendDisposition serializes the message, POSTs it, parses the reply with ResponseAnalysis,
' returns a DispositionResult and logs the exchange through WIN.FGAUK.LOG. ActiveService and
' IsMakeValid answer from the cached configuration, falling back to a back-end lookup or the
' built-in make list.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsManufacturerInterfaces.DmsAdf
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text
Imports System.Web.Services
Imports System.Net

Public Class NavigatorFga


#Region "Diagnostics Logging"

    ''' <summary>
    ''' Receives the error text from the Catch blocks of the constructor, the builders and
    ''' IsMakeValid.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    Public Event Diagnostics_Message_Received(ByVal Msg As String)

#End Region

#Region "IDisposable Implementation"

    Private _disposed As Boolean = False

    Public Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Only flips the disposed flag, once; repeated calls change nothing and no other field is
    ''' released.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me._disposed Then
            Me._disposed = True
        End If
    End Sub
    Public Sub EnsureDisposed()


    End Sub

#End Region

#Region "Termination"
    ''' <summary>
    ''' Drops the cached configuration array; the URL, credentials and flags already copied from it
    ''' in the constructor stay in place.
    ''' </summary>
    Public Sub Terminate()
        Try
            Me._cfg = Nothing
        Catch
        End Try
    End Sub
#End Region

#Region "Constructors"

    ''' <summary>
    ''' An explicit non-empty CrmId or CrmCode overrides the configured value; empty strings fall
    ''' back first to the configuration, then to the built-in constants.
    ''' </summary>
    Public Sub New(ByVal BranchNumber As String, ByVal CrmId As String, ByVal CrmCode As String)
        Try
            Me._branch = BranchNumber

            Dim db As New clsDmsData

            With db
                ' The branch number goes into attribute 1 of a scratch record that is passed to
                ' WIN.FGA.CONFIG. The reply is split on AM, so _cfg(0) is the URL, (1) the CRM id,
                ' (2) the CRM code, (3) the makes and (4) the enabled flag.
                .CreateRecordOnly("tmp")
                .set_data("tmp", 1, 0, 0, Me._branch)
                .CreateRecordOnly("cfg")
                .set_record("cfg", .CallProg("WIN.FGA.CONFIG", .get_record("tmp")))
                Me._cfg = .get_record("cfg").StringVal.Split(AM)

            End With

            ' Each configuration read has its own Try, so a short reply such as one with only
            ' three attributes leaves the later fields at their defaults instead of aborting the
            ' constructor.
            Try
                ' A Nothing CrmId makes Equals throw; this Catch swallows it, but the later
                ' default check throws again into the outer Catch, leaving _crmId and _crmCode
                ' unset.
                If CrmId.Equals(String.Empty) Then CrmId = Me._cfg(1)
            Catch
            End Try
            Try
                If CrmCode.Equals(String.Empty) Then CrmCode = Me._cfg(2)
            Catch
            End Try
            Try
                Me._fgaukUrl = Me._cfg(0)
            Catch

            End Try
            Try
                Me._fgaukOn = Me._cfg(4)
            Catch

            End Try
            Try
                ' Multi-valued makes arrive VM-separated and are turned into a comma list, the
                ' format that IsMakeValid splits on.
                Me._fgaukMakes = Me._cfg(3).Replace(VM, ",")
            Catch

            End Try
            ' The built-in URL is used only when the configuration supplied none.
            If Me._fgaukUrl = String.Empty Then Me._fgaukUrl = _DEFAULTURL

            If CrmId.Equals(String.Empty) Then CrmId = _DEFAULTCRMID
            If CrmCode.Equals(String.Empty) Then CrmCode = _DEFAULTCRMCODE
            Me._branch = BranchNumber
            Me._crmId = CrmId
            Me._crmCode = CrmCode
        Catch ex As Exception
            Me.WriteDiagnostics("Fiat_New - Error: " + ex.Message)
        End Try
    End Sub
#End Region


#Region "ADF Builders"
    ''' <summary>
    ''' Copies the strings one for one into a new Vehicle, fixes the odometer status to "unknown"
    ''' and attaches a single default colour combination. Any exception, including one raised while
    ''' reaching the nested odometer or price members, is passed to WriteDiagnostics and the
    ''' function returns Nothing.
    ''' </summary>
    Public Function AdfVehicle(ByVal Interest As String, _
        ByVal Status As String, _
        ByVal Year As String, _
        ByVal Make As String, _
        ByVal Model As String, _
        ByVal StockNo As String, _
        ByVal Doors As String, _
        ByVal Transmission As String, _
        ByVal VIN As String, _
        ByVal VehTrim As String, _
        ByVal BodyStyle As String, _
        ByVal OdoUnits As String, _
        ByVal Mileage As String, _
        ByVal Price As String, _
        ByVal PriceType As String, _
        ByVal PriceCurr As String _
        ) As DmsAdf.Vehicle
        Try
            Dim Veh As New DmsAdf.Vehicle
            Dim cc As New DmsAdf.Colorcombination
            With Veh
                .interest = Interest
                .status = Status
                .year = Year
                .make = Make
                .model = Model
                .vin = VIN
                .stock = StockNo
                .trim = VehTrim
                .doors = Doors
                .bodystyle = BodyStyle
                .transmission = Transmission
                With .odometer
                    .units = OdoUnits
                    .Value = Mileage
                    .status = "unknown"
                End With
                .colorcombination = {cc}
                .price.currency = PriceCurr
                .price.type = PriceType
                .price.Value = Price
            End With
            Return Veh
        Catch ex As Exception
            Me.WriteDiagnostics("Fiat_AdfVehicle - Error: " + ex.Message)
            Return Nothing
        End Try
    End Function
    Public Function AdfAddress(ByVal AddressData As String, ByVal Type As String) As DmsAdf.Address
        Try
            Dim AddressA() As String = AddressData.Split(VM)
            Dim AddressASize As Integer = AddressA.Length
            Dim Addr As New DmsAdf.Address
            Dim St1 As New DmsAdf.Street, _
            St2 As New DmsAdf.Street
            St1.line = "1" : St1.Value = AddressA(0)
            St2.line = "2" : St2.Value = AddressA(1)
            Addr.street = {St1, St2}
            Addr.type = Type
            With Addr
                If AddressA(3) <> "" Then
                    .city = AddressA(3)
                Else
                    .city = AddressA(2)
                End If
            End With
            If AddressASize = 6 Then
                Addr.postalcode = AddressA(5)
            Else
                Addr.postalcode = AddressA(4)
            End If
            Return Addr
        Catch ex As Exception
            Me.WriteDiagnostics("Fiat_AdfAddress - Error: " + ex.Message)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Activities"
    Public Enum ActivityType
        LeadReceived = 1
        AutoResponsesSent = 2
        SalesmansEmail = 3
        SalesmansPhoneCall = 4
        VehicleMarkedSold = 5
        LeadDeleted = 6
        AppointmentMade = 7
        TestDriven = 8
        LeadMerged = 9
        CustomerPhoneCall = 10
        CustomerEmail = 11
        VehicleDelivered = 12
        LeadOpenedForReview = 13
        BroadcastEmail = 14
        AppointmentNoShow = 15
        AppointmentShow = 16
        LostSale = 17
        CustomerDeclined = 18
        PurchaseOffer = 19
        CreditApplication = 20
        AppraisalOfTradeIn = 21
        CustomerCSI = 22
        CustomerOptOut = 23
        LeadReactivated = 24
        UserMergedEnquiry = 25
        DifferentBrandSelected = 26
    End Enum
    ''' <summary>
    ''' Maps the numeric code text to the enum. Anything not matched exactly, including "", " 7" or
    ''' "07", falls to LeadReceived.
    ''' </summary>
    Public Shared Function GetActivityType(ByVal Code As String) As ActivityType
        Dim act As ActivityType
        Select Case Code
            Case "1"
                act = ActivityType.LeadReceived
            Case "2"
                act = ActivityType.AutoResponsesSent
            Case "3"
                act = ActivityType.SalesmansEmail
            Case "4"
                act = ActivityType.SalesmansPhoneCall
            Case "5"
                act = ActivityType.VehicleMarkedSold
            Case "6"
                act = ActivityType.LeadDeleted
            Case "7"
                act = ActivityType.AppointmentMade
            Case "8"
                act = ActivityType.TestDriven
            Case "9"
                act = ActivityType.LeadMerged
            Case "10"
                act = ActivityType.CustomerPhoneCall
            Case "11"
                act = ActivityType.CustomerEmail
            Case "12"
                act = ActivityType.VehicleDelivered
            Case "13"
                act = ActivityType.LeadOpenedForReview
            Case "14"
                act = ActivityType.BroadcastEmail
            Case "15"
                act = ActivityType.AppointmentNoShow
            Case "16"
                act = ActivityType.AppointmentShow
            Case "17"
                act = ActivityType.LostSale
            Case "18"
                act = ActivityType.CustomerDeclined
            Case "19"
                act = ActivityType.PurchaseOffer
            Case "20"
                act = ActivityType.CreditApplication
            Case "21"
                act = ActivityType.AppraisalOfTradeIn
            Case "22"
                act = ActivityType.CustomerCSI
            Case "23"
                act = ActivityType.CustomerOptOut
            Case "24"
                act = ActivityType.LeadReactivated
            Case "25"
                act = ActivityType.LeadMerged
            Case "26"
                act = ActivityType.DifferentBrandSelected
            Case Else
                act = ActivityType.LeadReceived
        End Select
        Return act
    End Function
    ''' <summary>
    ''' Turns the enum back into its numeric id string. The Else branch gives an empty id only for
    ''' integer values cast to ActivityType that match no member.
    ''' </summary>
    Public Function MakeFgaActivity(ByVal LeadId As String, ByVal Type As ActivityType, ByVal Details As String, ByVal Salesman As String, ByVal VendorDispCode As String, ByVal AssociatedLeadId As String) As DmsAdf.Activity
        Dim ActivityTypeId As String = String.Empty
        Select Case Type
            Case ActivityType.AppointmentMade
                ActivityTypeId = "7"
            Case ActivityType.AppointmentNoShow
                ActivityTypeId = "15"
            Case ActivityType.AppointmentShow
                ActivityTypeId = "16"
            Case ActivityType.AppraisalOfTradeIn
                ActivityTypeId = "21"
            Case ActivityType.AutoResponsesSent
                ActivityTypeId = "2"
            Case ActivityType.BroadcastEmail
                ActivityTypeId = "14"
            Case ActivityType.CreditApplication
                ActivityTypeId = "20"
            Case ActivityType.CustomerCSI
                ActivityTypeId = "22"
            Case ActivityType.CustomerDeclined
                ActivityTypeId = "18"
            Case ActivityType.CustomerEmail
                ActivityTypeId = "11"
            Case ActivityType.CustomerOptOut
                ActivityTypeId = "23"
            Case ActivityType.CustomerPhoneCall
                ActivityTypeId = "10"
            Case ActivityType.DifferentBrandSelected
                ActivityTypeId = "26"
            Case ActivityType.LeadDeleted
                ActivityTypeId = "6"
            Case ActivityType.LeadMerged
                ActivityTypeId = "9"
            Case ActivityType.LeadOpenedForReview
                ActivityTypeId = "13"
            Case ActivityType.LeadReactivated
                ActivityTypeId = "24"
            Case ActivityType.LeadReceived
                ActivityTypeId = "1"
            Case ActivityType.LostSale
                ActivityTypeId = "17"
            Case ActivityType.PurchaseOffer
                ActivityTypeId = "19"
            Case ActivityType.SalesmansEmail
                ActivityTypeId = "3"
            Case ActivityType.SalesmansPhoneCall
                ActivityTypeId = "4"
            Case ActivityType.TestDriven
                ActivityTypeId = "8"
            Case ActivityType.UserMergedEnquiry
                ActivityTypeId = "9"
            Case ActivityType.VehicleDelivered
                ActivityTypeId = "12"
            Case ActivityType.VehicleMarkedSold
                ActivityTypeId = "5"
            Case Else
                ActivityTypeId = ""
        End Select
        Dim ac As New DmsAdf.Activity(LeadId)
        With ac
            ' The timestamp is taken when the activity is built, not when it is sent. Failures
            ' inside this Try are swallowed, so the returned activity may be only partly filled.
            Try
                .ActivityDate = Utils.CurrentTimeStampAdf()
                .AssociatedLeadID = AssociatedLeadId
                .Details = Details
                .SalesRepresentative = Salesman
                .TypeId = ActivityTypeId
                .VendorDispositionCode = VendorDispCode
            Catch
            End Try
        End With
        Return ac
    End Function
#End Region

#Region "Valid Makes"

    ''' <summary>
    ''' The ordinals must follow the order of the names in _MAKES, because VehicleMake indexes that
    ''' list by ordinal.
    ''' </summary>
    Public Enum ValidVehicleMakes
        Chrysler = 0
        Jeep
        Fiat
        FiatProfessional
        Abarth
        AlfaRomeo
    End Enum
    ''' <summary>
    ''' Returns True only on a case-insensitive exact match against the configured list, or against
    ''' the built-in list when none is configured; the built-in list is then stored in the field for
    ''' later calls. Entries are not trimmed, so a configured "Fiat, Jeep" matches " Jeep" but not
    ''' "Jeep". A Nothing Make throws, is passed to WriteDiagnostics, and gives False.
    ''' </summary>
    Public Function IsMakeValid(ByVal Make As String) As Boolean
        Try
            Dim val As Boolean = False
            If _fgaukMakes = String.Empty Then
                _fgaukMakes = _MAKES
            End If
            Dim l() As String = _fgaukMakes.Split(CChar(","))
            For Each m As String In l
                If m.ToUpper().Equals(Make.ToUpper()) Then
                    val = True
                    Exit For
                End If
            Next
            Return val
        Catch ex As Exception
            WriteDiagnostics(("Fiat_IsMakeValid - Error: " + ex.Message))
            Return False
        End Try
    End Function
#Region "Utilities"
    ''' <summary>
    ''' Example: AlfaRomeo has ordinal 5, which selects "Alfa Romeo". An ordinal outside 0 to 5
    ''' throws and returns an empty string.
    ''' </summary>
    Public Shared Function VehicleMake(ByVal Make As ValidVehicleMakes) As String
        Try
            Return _MAKES.Split(CChar(","))(CInt(Make))
        Catch
            Return String.Empty
        End Try
    End Function
#End Region

#End Region

#Region "Properties"
    Private _crmId As String = String.Empty
    Private _crmCode As String = String.Empty
    Public ReadOnly Property EndPointUrl As Object
        Get
            Return Me._fgaukUrl
        End Get
    End Property
    Public ReadOnly Property CrmId() As String
        Get
            Return Me._crmId
        End Get
    End Property
    Public ReadOnly Property CrmCode() As String
        Get
            Return Me._crmCode
        End Get
    End Property
    ''' <summary>
    ''' Each read calls ActiveService again, which may mean a back-end call when the configuration
    ''' had no enabled flag.
    ''' </summary>
    Public ReadOnly Property DealerIsActive As Boolean
        Get
            Return Me.ActiveService()
        End Get
    End Property
#End Region

#Region "Disposition Methods"
    Public Enum SendDispositionResponseCode
        Successful = 1
        ParsingError = 2
        UnkownDealer = 3
        UnspecifiedError = 4
        UnsupportedLeadType = 5
    End Enum
    Public Enum LeadUpdateResponseCode
        Successful = 1
        UnknownLead = 2
        DataFormatError = 3
        UnspecifiedError = 4
    End Enum
    Public Enum ProviderType
        Internet = 0
        DealerWebsite
        WalkIn
        Phone
        Inventory
        SpecialFinance
        Fax
        Other
    End Enum

    ''' <summary>
    ''' Parses the endpoint reply with plain substring searches, not an XML parser. A tag with
    ''' attributes or a namespace prefix is therefore not found, and its value reads as empty.
    ''' </summary>
    Public Class ResponseAnalysis
        Private _callSuccess As Boolean = False
        Private _dispSucess As Boolean = False
        Private _leadId As String = String.Empty
        Private _navCode As String = String.Empty
        Private _dispId As String = String.Empty

        Public Sub New(ByVal ResponseString As String)
            ' l is the text inside the first Response element. cs is the first Successful element
            ' anywhere in the reply, while ds is the first one inside Response, so the two can
            ' coincide.
            Dim l As String = Me.GetChunk("Response", ResponseString)
            Dim cs As String = Me.GetChunk("Successful", ResponseString)
            Dim li As String = Me.GetChunk("LeadId", l)
            Dim nc As String = Me.GetChunk("VendorDispositionCode", l)
            Dim di As String = Me.GetChunk("LeadDispositionId", l)
            Dim ds As String = Me.GetChunk("Successful", l)
            ' The comparison is case-sensitive: only the exact text "true" counts as success.
            Me._callSuccess = Me.ExtractXmlValue(cs) = "true"
            Me._dispId = Me.ExtractXmlValue(di)
            Me._dispSucess = Me.ExtractXmlValue(ds) = "true"
            Me._leadId = Me.ExtractXmlValue(li)
            Me._navCode = Me.ExtractXmlValue(nc)
            ' When the reply has neither a disposition id nor a Successful element inside
            ' Response, the presence of a LeadId alone counts as success.
            If di = "" And ds = "" Then
                Me._dispSucess = Me._leadId <> ""
            End If
        End Sub
        ''' <summary>
        ''' Returns the opening tag together with the content up to the closing tag. For example
        ''' "&lt;LeadId&gt;42&lt;/LeadId&gt;" gives "&lt;LeadId&gt;42". A missing opening tag, a
        ''' missing closing tag, or a closing tag placed before the opening one makes Substring
        ''' throw, and the function returns "".
        ''' </summary>
        Private Function GetChunk(ByVal FieldName As String, ByVal Xml As String) As String
            Dim strTag1 As String = "<" & FieldName & ">"
            Dim strTag2 As String = "</" & FieldName & ">"
            Dim tag1 As Integer = Xml.IndexOf(strTag1)
            Dim tag2 As Integer = Xml.IndexOf(strTag2)
            Try
                Return Xml.Substring(tag1, tag2 - tag1)
            Catch
                Return String.Empty
            End Try
        End Function
        ''' <summary>
        ''' Keeps only what follows the first "&gt;", so "&lt;LeadId&gt;42" becomes "42". An empty
        ''' chunk stays empty because IndexOf returns -1 and Substring(0, 0) is used.
        ''' </summary>
        Private Function ExtractXmlValue(ByVal Chunk As String) As String
            Try
                Dim cp As Integer = Chunk.IndexOf(">")
                Dim l As Integer = Chunk.Length
                Return Chunk.Substring(cp + 1, l - (cp + 1))
            Catch
                Return String.Empty
            End Try
        End Function
        Public ReadOnly Property CallSuccess As Boolean
            Get
                Return Me._callSuccess
            End Get
        End Property
        Public ReadOnly Property DispositionSuccess As Boolean
            Get
                Return Me._dispSucess
            End Get
        End Property
        Public ReadOnly Property LeadId As String
            Get
                Return Me._leadId
            End Get
        End Property
        Public ReadOnly Property NavigatorRef As String
            Get
                Return Me._navCode
            End Get
        End Property
        Public ReadOnly Property DispositionId As String
            Get
                Return Me._dispId
            End Get
        End Property
    End Class

    ''' <summary>
    ''' IsSuccess here means the HTTP exchange completed; whether the remote side accepted the data
    ''' is carried per item in ResponseItem.Successful.
    ''' </summary>
    Public Class DispositionResult
        Private _success As Boolean = False
        Private _msg As String = String.Empty
        Private _responses As Microsoft.VisualBasic.Collection
        Private _enquiryNumber As String = String.Empty
        Public Class ResponseItem
            Public LeadID As String
            Public VendorDispCode As String
            Public Successful As Boolean
            Public LeadDispID As String
            Public Position As String
            Public ResponseCode As String
            Public ErrorMessage As String
            Public CrmLeadID As String
        End Class
        ''' <summary>
        ''' The Collection is 1-based, so valid indexes run from 1 to ResponseCount; any other index
        ''' returns Nothing instead of throwing.
        ''' </summary>
        Default Public ReadOnly Property Response(ByVal Index As Integer) As ResponseItem
            Get
                If Index > 0 And Index <= Me._responses.Count Then
                    Return CType(Me._responses(Index), ResponseItem)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property ResponseCount As Integer
            Get
                Return Me._responses.Count
            End Get
        End Property

        Public Sub AddResponseItem(ByVal Response As ResponseItem)
            ' Added with no key, so the items can only be reached by their position.
            Me._responses.Add(Response, Nothing, Nothing, Nothing)
        End Sub
        Public Sub New(ByVal Success As Boolean)
            Me._success = Success
            Me._responses = New Collection
        End Sub
        Public ReadOnly Property IsSuccess As Boolean
            Get
                Return Me._success
            End Get
        End Property
        Public Property Message As String
            Get
                Return Me._msg
            End Get
            Set(value As String)
                Me._msg = value
            End Set
        End Property
        Public Property EnquiryNumber As String
            Get
                Return Me._enquiryNumber
            End Get
            Set(value As String)
                Me._enquiryNumber = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' SendDisposition catches its own errors, so the Nothing return here covers only failures
    ''' while building the message itself.
    ''' </summary>
    Public Function SendLead(ByVal LeadAdf As DmsAdf.Adf) As DispositionResult
        Try
            Dim msg As New DispositionMessage
            msg.Leads = New Leads
            With msg
                .Leads.adf = LeadAdf
                .CrmId = Me._crmId
                .SecurityCode = Me._crmCode
            End With

            Return Me.SendDisposition(msg)
        Catch ex As Exception
            Me.WriteDiagnostics("Fiat_SendLead - Error: " + ex.Message)
            Return Nothing
        End Try
    End Function

    Public Function SendUpdate(ByVal UpdatesList() As DmsAdf.Update) As DispositionResult
        Dim msg As New DispositionMessage With {.LeadUpdates = UpdatesList, .CrmID = Me._crmId, .SecurityCode = Me._crmCode}
        Return Me.SendDisposition(msg)
    End Function

    Public Function SendActivity(ByVal ActivityList() As DmsAdf.Activity) As DispositionResult
        Dim msg As New DispositionMessage With {.Activities = ActivityList, .CrmID = Me._crmId, .SecurityCode = Me._crmCode}
        Return Me.SendDisposition(msg)
    End Function
    Private _lastResponse As String
    ReadOnly Property LastResponseText() As String
        Get
            Return Me._lastResponse
        End Get
    End Property
    ''' <summary>
    ''' Decodes the bytes as UTF-8, while SendDisposition reads replies as code page 1252.
    ''' </summary>
    Protected Function UTF8ByteArrayToString(ByVal characters As Byte()) As String
        Dim encoding As UTF8Encoding = New UTF8Encoding()
        Dim constructedString As String = encoding.GetString(characters)
        Return (constructedString)
    End Function
    Private _lastRequest As String
    ''' <summary>
    ''' Sends the branch (attribute 1), the request text (3) and the response text (4) to
    ''' WIN.FGAUK.LOG, once for each kind of payload present, with attribute 2 set to 1 for leads, 2
    ''' for activities and 3 for updates. A message carrying both leads and activities is therefore
    ''' logged twice with the same texts. The reply records are not read.
    ''' </summary>
    Protected Sub LogFgaInteraction(ByVal Msg As DispositionMessage)
        Dim db As New clsDmsData
        With db
            .CreateRecordOnly("args")
            .CreateRecordOnly("res")
            .set_data("args", 1, 0, 0, Me._branch)
            .set_data("args", 3, 0, 0, Me._lastRequest)
            .set_data("args", 4, 0, 0, Me._lastResponse)
            If Not IsNothing(Msg.Leads) Then
                .set_data("args", 2, 0, 0, "1")
                .set_record("res", .CallProg("WIN.FGAUK.LOG", .get_record("args")))
            End If
            If Not IsNothing(Msg.Activities) Then
                .set_data("args", 2, 0, 0, "2")
                .set_record("res", .CallProg("WIN.FGAUK.LOG", .get_record("args")))
            End If
            If Not IsNothing(Msg.LeadUpdates) Then
                .set_data("args", 2, 0, 0, "3")
                .set_record("res", .CallProg("WIN.FGAUK.LOG", .get_record("args")))
            End If


        End With
    End Sub

    ''' <summary>
    ''' Starts from an unsuccessful result, so any exception before the reply is read returns
    ''' IsSuccess False with no items, after showing a message box. That covers connection failures
    ''' and the WebException that GetResponse raises on an HTTP error status.
    ''' </summary>
    Protected Function SendDisposition(ByVal Message As DispositionMessage) As DispositionResult
        Dim ret As New DispositionResult(False)
        Try
            Dim hasActivities As Boolean = Not IsNothing(Message.Activities)
            Dim hasUpdates As Boolean = Not IsNothing(Message.LeadUpdates)
            Dim hasLeads As Boolean = Not IsNothing(Message.Leads)
            ' The request and response texts are kept in fields so that LogFgaInteraction and
            ' LastResponseText can read them after the call.
            Dim json As String = Message.ToXmlString
            Me._lastRequest = json
            Dim httpWebRequest As HttpWebRequest = CType(WebRequest.Create(Me._fgaukUrl), HttpWebRequest)
            httpWebRequest.KeepAlive = False
            ' ContentLength is taken from the encoded byte count, not from the string length,
            ' because non-ASCII characters need more than one UTF-8 byte.
            Dim bytes() As Byte = (New UTF8Encoding()).GetBytes(json)
            httpWebRequest.Method = "POST"
            httpWebRequest.ContentLength = bytes.Length
            httpWebRequest.ContentType = "text/xml"

            Dim newStream As Stream = httpWebRequest.GetRequestStream
            newStream.Write(bytes, 0, bytes.Length)
            newStream.Close()

            Dim httpWebResponse As WebResponse = httpWebRequest.GetResponse
            ' The reply is always decoded as code page 1252, whatever charset the response headers
            ' declare.
            Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)
            Dim result As String
            Using httpWebResponse
                Using reader As New StreamReader(httpWebResponse.GetResponseStream, encoding)
                    result = reader.ReadToEnd()
                End Using
            End Using

            Me._lastResponse = result
            Dim analyzed As New ResponseAnalysis(result)
            If Not analyzed.DispositionSuccess And Not hasUpdates Then
            End If
            If analyzed.LeadId <> "" And hasLeads Then
                Try
                    If Message.Leads.adf.prospect.id.Value <> "" Then
                    End If
                Catch

                End Try
            End If
            ' Once a reply has been read the result reports success whatever it contains; callers
            ' have to inspect the items. An activities message gets the full parsed item, a leads
            ' message only the returned LeadId, and an updates message gets no item.
            ret = New DispositionResult(True)
            If hasActivities AndAlso Not IsNothing(analyzed) Then
                Dim ri As New DispositionResult.ResponseItem
                ri.LeadID = analyzed.LeadId
                ri.VendorDispCode = analyzed.NavigatorRef
                ri.Successful = analyzed.DispositionSuccess
                ri.LeadDispID = analyzed.DispositionId
                ret.AddResponseItem(ri)
            End If
            If hasLeads Then
                Dim ri As New DispositionResult.ResponseItem
                ri.LeadID = analyzed.LeadId
                ret.AddResponseItem(ri)
            End If
            ' Logging happens only after a completed exchange; failed calls are not logged.
            Me.LogFgaInteraction(Message)

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "FGAUK Web Error")
        End Try
        Return ret
    End Function

#End Region
#Region "Service Enablers"
    ''' <summary>
    ''' A configured flag of "1" means active and any other non-empty flag means inactive. With no
    ''' flag, WIN.FGAUK.ACTIVE is asked, and the branch counts as active only if attribute 1 of the
    ''' reply is exactly "YES". Errors give False.
    ''' </summary>
    Public Function ActiveService() As Boolean
        Dim b As Boolean = False
        Try
            If Me._fgaukOn <> String.Empty Then
                b = Me._fgaukOn = "1"
            Else
                Dim db As New clsDmsData
                With db
                    .CreateRecordOnly("pars")
                    .CreateRecordOnly("res")
                    .set_data("pars", 1, 0, 0, Me._branch)
                    .set_record("res", .CallProg("WIN.FGAUK.ACTIVE", .get_record("pars")))
                    b = .get_data("res", 1, 0, 0) = "YES"
                End With
                GC.WaitForPendingFinalizers()
                GC.Collect()
            End If
        Catch
            b = False
        End Try
        Return b
    End Function
    ''' <summary>
    ''' Unlike the instance overload, this always asks the back-end, since there is no cached
    ''' configuration to consult.
    ''' </summary>
    Public Shared Function ActiveService(ByVal Branch As String) As Boolean
        Dim b As Boolean = False
        Try
            Dim db As New clsDmsData
            With db
                .CreateRecordOnly("pars")
                .CreateRecordOnly("res")
                .set_data("pars", 1, 0, 0, Branch)
                .set_record("res", .CallProg("WIN.FGAUK.ACTIVE", .get_record("pars")))
                b = .get_data("res", 1, 0, 0) = "YES"
            End With
        Catch
            b = False
        End Try
        Return b
    End Function
#End Region

#Region "Private Area"
#Region "Constants"
    ''' <summary>
    ''' Used only when neither the constructor argument nor the configuration supplied a CRM id.
    ''' </summary>
    Private Const _DEFAULTCRMID As String = "4"
    Private Const _DEFAULTCRMCODE As String = "YOUR_CRM_SECURITY_CODE"
    Private Const _DEFAULTURL As String = ""
    ''' <summary>
    ''' The order of the names must match ValidVehicleMakes; the list is also the fallback for
    ''' IsMakeValid.
    ''' </summary>
    Private Const _MAKES As String = "Chrysler,Jeep,Fiat,Fiat Professional,Abarth,Alfa Romeo"
#End Region

    Private _branch As String = String.Empty
    ''' <summary>
    ''' Starts as an empty array, so index reads before the constructor's assignment throw rather
    ''' than return Nothing.
    ''' </summary>
    Private _cfg() As String = {}
    Private _fgaukUrl As String = String.Empty
    Private _fgaukOn As String = String.Empty
    Private _fgaukMakes As String = String.Empty
    Private _brcode As String

#End Region
End Class
