' Builds search URLs for a remote vehicle lookup service, sends them over HTTP, and copies the XML
' reply into records held by a clsDmsData object. The constructor calls GetParams, which fetches
' URLs, accounts and proxy settings from a server program and fixes the mode, base URL and
' credentials that BuildQueryString puts into every request. HpiQuery fills in missing fields of a
' HpiQueueItem, sends the built URL and returns the reply as a string, a stream or a deserialized
' HPICheck_Query. For string replies, ConvertXml walks the XML and Format maps each child of the
' root element to its own numbered record, keeping its position in static locals between calls.
' The session and enquiry numbers from the first string reply are added to every later query on
' the same instance, and Terminate disposes the data object, so it must be the last call.
Imports DorleVo
Imports System.Reflection
Imports System.Xml

Public Class MinoZaV2
    ''' <summary>
    ''' All record work (parameters, next numbers, XML output) goes through this one object, and
    ''' Terminate sets it to Nothing.
    ''' </summary>
    Private _dms As New DorleVo.clsDmsData
    ''' <summary>
    ''' Stays Nothing unless GetParams finds a proxy URL; HpiQuery only assigns a proxy to the
    ''' request when this is set.
    ''' </summary>
    Private _proxy As System.Net.WebProxy
    Private _uid As String = String.Empty
    Private _upw As String = String.Empty
    Private _url As String = String.Empty
    Private _queryError As String = String.Empty
    Private _mode As OperatingMode
    ''' <summary>
    ''' Empty until the first string reply has been parsed by ConvertXml. After that,
    ''' BuildQueryString adds it and _enqNumber to every query, and ConvertXml stops reading them
    ''' again.
    ''' </summary>
    Private _sessionNumber As String = String.Empty
    Private _enqNumber As String = String.Empty
    ''' <summary>
    ''' Used by HpiQuery when an item has no device, and by GetParams when the parameter record
    ''' leaves the device type blank.
    ''' </summary>
    Private _defaultDevice As String = "XML"
    Private _defaultXml As String = "YES"
    ''' <summary>
    ''' The value ends in "efxid=", and BuildQueryString appends _uid straight after the base URL,
    ''' so the account name becomes the value of that parameter.
    ''' </summary>
    Private ReadOnly _URLSECURE As String = My.Settings.HpiGateSecure & "?forward=YES&efxid="
    Private ReadOnly _URLLEGACY As String = My.Settings.HpiGateLegacy
    Private ReadOnly _URLTEST As String = My.Settings.HpiGateTest
    ''' <summary>
    ''' Part of every record key written for a reply ("HPI_" &amp; number &amp; "_" &amp; suffix),
    ''' so it must be set before ConvertXml or ConvertClass runs.
    ''' </summary>
    Private _currentHPINumber As String
    Private _params As New HpiParameters
    Private _dealerCode As String
    Private _password As String
    Private _initialised As Boolean

    Public ReadOnly Property Parameters() As HpiParameters
        Get
            Return _params
        End Get
    End Property
    Public ReadOnly Property Mode() As OperatingMode
        Get
            Return _mode
        End Get
    End Property

#Region "Public Types"
    ''' <summary>
    ''' GetParams picks the value: Test when the test flag is set, otherwise Secure for live URL
    ''' number 1 and Legacy for 2.
    ''' </summary>
    Public Enum OperatingMode
        Secure = 0
        Legacy = 1
        Test = 2
    End Enum
    ''' <summary>
    ''' Tells HpiQuery what to return: the reply text, the open response stream, or an object
    ''' deserialized from the XML.
    ''' </summary>
    Public Enum ReturnType
        [String] = 0
        [Stream] = 1
        [Class] = 2
    End Enum
    ''' <summary>
    ''' HpiCodeList turns each value into the product codes it needs.
    ''' </summary>
    Public Enum HpiType
        HPICheck = 1
        HPIAndCAPVal = 2
        HPICAPNMR = 3
        HPICAPNMRCert = 4
        DescriptiveOnly = 5
    End Enum

    Public Class HpiQueueItem
        Public RegNumber As String = String.Empty
        Public VIN As String = String.Empty
        Public HPINumber As String = String.Empty
        Public Mileage As String = String.Empty
        Public Condition As String = String.Empty
        Public Product As String = String.Empty
        Public Device As String = String.Empty
        Public Xml As Boolean = False
        Public Mode As OperatingMode
    End Class

    ''' <summary>
    ''' Filled field by field from the record returned by GetParams. If that call fails, it is
    ''' replaced by a fresh instance holding these defaults, with Active left False.
    ''' </summary>
    Public Class HpiParameters
        Public Active As Boolean = False
        Public LiveUrl As String = String.Empty
        Public LegacyUrl As String = String.Empty
        Public TestUrl As String = String.Empty
        Public LiveUrlNumber As Integer = 1
        Public TestAccount As String = String.Empty
        Public TestPassword As String = String.Empty
        Public LiveAccount As String = String.Empty
        Public LivePassword As String = String.Empty
        Public DeviceType As String = "XML"
        Public ByPassLocal As Boolean = False
        Public ProxyUrl As String = String.Empty
        Public ProxyUser As String = String.Empty
        Public ProxyPassword As String = String.Empty
        Public TestMode As Boolean = False
        Public AsXML As Boolean = True
    End Class
#End Region

    ''' <summary>
    ''' If the WebProxy or credential constructor throws, _proxy is reset to Nothing, so requests
    ''' then go out with the default proxy handling.
    ''' </summary>
    Public Sub HandleProxy(ByVal Addr As Uri, ByVal BypassLocal As Boolean,
            ByVal Username As String, ByVal Password As String)
        'Handle a proxy.
        Try
            _proxy = New System.Net.WebProxy(Addr, BypassLocal)
            _proxy.Credentials = New System.Net.NetworkCredential(Username, Password)
        Catch
            _proxy = Nothing
        End Try
    End Sub

    Public Sub Terminate()
        ' After this, any method that touches _dms, which includes queries and number lookups, has
        ' no object to work with.
        If Not IsNothing(_dms) Then _dms.Dispose()
        _dms = Nothing
    End Sub
    ''' <summary>
    ''' Maps a lookup type to a comma-separated list and splits it. For example, HPICAPNMR gives
    ''' {"HPI19","HPI14","HP001"}, and any value outside the enum falls back to {"HPI11"}.
    ''' </summary>
    Public Function HpiCodeList(ByVal LookUpType As HpiType) As String()
        Dim s As String = String.Empty
        Try
            Select Case LookUpType
                Case HpiType.DescriptiveOnly
                    s = "HPI11"
                Case HpiType.HPICheck
                    s = "HPI19"
                Case HpiType.HPIAndCAPVal
                    s = "HPI19,HPI14"
                Case HpiType.HPICAPNMR
                    s = "HPI19,HPI14,HP001"
                Case HpiType.HPICAPNMRCert
                    s = "HPI19,HPI14,HP001,HPICERT"
                Case Else
                    s = "HPI11"
            End Select
        Catch ex As Exception
            s = "HPI11"
        End Try
        Return s.Split(",")
    End Function
#Region "Properties"
    ''' <summary>
    ''' Depends only on whether GetParams got far enough to choose a URL. An exception before that
    ''' point leaves _url empty, so this returns False.
    ''' </summary>
    Public ReadOnly Property Initialised() As Boolean
        Get
            Return _url <> String.Empty
        End Get
    End Property
    Public ReadOnly Property QueryError() As String
        Get
            Return _queryError
        End Get
    End Property
#End Region
#Region "Constructors & Initialisers"
    ''' <summary>
    ''' Configuration happens at construction. A failure here is not raised; it shows up only as
    ''' Initialised being False and Parameters.Active being False.
    ''' </summary>
    Public Sub New()
        GetParams()
    End Sub
#End Region

#Region "Query Methods"
    ''' <summary>
    ''' Builds the HPI query string from the queue item
    ''' </summary>
    Public Function BuildQueryString(ByRef Query As HpiQueueItem) As String
        ' On any exception, such as a mileage that CInt cannot convert, the result is an empty
        ' string and the message goes to QueryError. HpiQuery treats an empty string as a reason
        ' to skip sending the request.
        Dim s As String = String.Empty
        Dim q As String
        Try
            With Query
                q = _url
                ' Account and password are appended as they are, without escaping. Only the item
                ' values below go through QueryValue.
                q += _uid & "&password=" & _upw & "&initials=nv"
                q += "&function=SEARCH"
                q += "&vrm=" & QueryValue(.RegNumber)
                q += "&XML=" & IIf(.Xml, "YES", "NO")
                q += "&product=" & QueryValue(.Product)
                q += "&vin=" & QueryValue(.VIN)
                q += "&deviceType=" & QueryValue(.Device)
                ' Condition and mileage are sent only when they are non-empty. The other item
                ' parameters are always present, even if blank.
                If .Condition <> "" Then q += "&condition=" & QueryValue(.Condition)
                If .Mileage <> "" Then
                    If .Product.ToUpper <> "HP001" Then
                        ' Outside HP001 the mileage is sent in thousands by integer division. For
                        ' example, "45678" gives 45678 \ 1000 = 45, and the "######" format writes
                        ' it as "45".
                        q += "&odoTotal=" & String.Format("{0:######}", CInt(.Mileage) \ 1000)
                        q &= "&odoReading=" & String.Format("{0:######}", CInt(.Mileage) \ 1000)
                    Else
                        ' For HP001 the mileage goes out unscaled, together with the confirmation
                        ' and unit flags added below.
                        q += "&odoTotal=" & String.Format(CInt(.Mileage), "#####")
                        q &= "&odoReading=" & String.Format(CInt(.Mileage), "#####")
                        q &= "&detailCorrect=Y&odoUnit=M"
                    End If
                End If
                ' Added only after ConvertXml has stored a session from an earlier string reply.
                If _sessionNumber <> "" Then
                    q += "&SessionNo=" & _sessionNumber & "&EnqNr=" & _enqNumber
                End If
            End With
            s = q
        Catch Ex As Exception
            s = String.Empty
            _queryError = Ex.Message
        End Try
        Return s
    End Function
    ''' <summary>
    ''' Percent-encodes a value for a query string. Null or empty input gives an empty string rather
    ''' than an exception.
    ''' </summary>
    Private Shared Function QueryValue(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then Return String.Empty
        Return Uri.EscapeDataString(value)
    End Function
    ''' <summary>
    ''' Returns Nothing when the query is Nothing, the URL could not be built, or the request or
    ''' parsing failed. Failures leave their message, plus any inner exception message, in
    ''' QueryError.
    ''' </summary>
    Public Function HpiQuery(ByVal Query As HpiQueueItem,
            ByVal [Return] As ReturnType) As Object
        Dim q As String
        Dim Reply As String
        Dim s As IO.Stream
        Dim r As IO.StreamReader
        Dim d As Object = Nothing
        Dim x As HPICheck_Query
        Try
            If Not IsNothing(Query) Then
                With Query
                    'Ensure contains information
                    If .Device = String.Empty Then .Device = _defaultDevice
                    ' A new number is drawn only when the caller did not supply one. If the lookup
                    ' fails, the number stays empty and the record keys become "HPI__...".
                    If .HPINumber = String.Empty Then .HPINumber = GetNextHpiNumber()
                    ' Set before the request so that ConvertXml and ConvertClass write under this
                    ' item's keys.
                    _currentHPINumber = .HPINumber
                    If .Product = String.Empty Then .Product = "HPI11"
                    q = BuildQueryString(Query)
                    If q = String.Empty Then Return d
                    'Do query
                    Dim wr As System.Net.WebRequest = System.Net.WebRequest.Create(q)
                    ' The value is in milliseconds. A timeout raises an exception that the outer
                    ' Catch turns into QueryError.
                    wr.Timeout = 30000 'Set time out to 30 seconds.
                    If Not IsNothing(_proxy) Then wr.Proxy = _proxy
                    Dim wresp As System.Net.WebResponse = wr.GetResponse
                    Try
                        s = wresp.GetResponseStream()

                        Select Case [Return]
                            Case ReturnType.Class
                                x = New HPICheck_Query
                                Dim xs As New System.Xml.Serialization.XmlSerializer(x.GetType())
                                x = CType(xs.Deserialize(s), HPICheck_Query)
                                d = x
                                ' This path does not run ConvertXml, so session and enquiry
                                ' numbers are not captured from class replies.
                                ConvertClass(x)
                            Case ReturnType.Stream
                                ' The stream is handed back still open, and the caller becomes
                                ' responsible for closing it.
                                d = s
                            Case ReturnType.String
                                r = New System.IO.StreamReader(s)
                                Reply = r.ReadToEnd()
                                d = Reply
                                ' Parsing the text stores the session data used by later queries
                                ' and writes the reply into records.
                                ConvertXml(Reply)
                        End Select
                    Finally
                        ' The response is closed in every case except a stream that was actually
                        ' handed back. A stream request that failed before assignment is also
                        ' closed here.
                        If [Return] <> ReturnType.Stream OrElse d Is Nothing Then wresp.Close()
                    End Try
                End With
            End If
        Catch ex As Exception
            If IsNothing(ex.InnerException) Then
                _queryError = ex.Message
            Else
                _queryError = ex.Message & " - " & ex.InnerException.Message
            End If
        End Try
        Return d
    End Function
    ''' <summary>
    ''' Loads the whole document from the reader, so the reader is used up afterwards, and returns
    ''' the inner text of the first node matching the XPath. No match or any error gives an empty
    ''' string.
    ''' </summary>
    Private Function getXMLData(ByVal reader As XmlTextReader, ByVal Query As String) As String
        Dim d As XmlDocument
        Dim n As XmlNodeList
        Try
            ' Clearing the resolver stops external DTDs or entities from being fetched while the
            ' reply is loaded.
            reader.XmlResolver = Nothing
            d = New XmlDocument
            d.Load(reader)
            n = d.SelectNodes(Query)
            If n.Count > 0 Then
                Return n(0).InnerText
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
#Region "Variables that are reused in lots of methods - needs to be done properly"
    'Variables needed for both the following methods
    Private _rawXML As String = ""
#End Region
    ''' <summary>
    ''' The property loops read names and values that are then overwritten without being stored. The
    ''' record write below is the only effect on _dms.
    ''' </summary>
    Private Sub ConvertClass(ByRef Query As HPICheck_Query)
        Try
            Dim p As PropertyInfo() = Query.GetType.GetProperties
            Dim j As Integer
            Dim count As Integer
            Dim name As String
            Dim s As String
            For j = 0 To p.Length - 1
                Dim pi As PropertyInfo = p(j)
                name = pi.Name
                s = Convert.ToString(pi.GetValue(Query, Nothing))
            Next
            For Each p1 As PropertyInfo In p
                name = p1.Name
            Next
            count = 1
            ' Creates the record under key "HPI_<current number>_1". For example, number 123 gives
            ' "HPI_123_1".
            CreateXmlDataRecord(count, "Xml")
            Dim s7 As HPICheck_QuerySection_07
            s7 = Query.Section_07
            Dim s1 As HPICheck_QueryBasic
            s1 = Query.Basic
        Catch Ex As Exception
            _queryError = Ex.Message
        End Try
    End Sub
    Private Sub CreateXmlDataRecord(ByVal Number As String, ByVal RecName As String)
        'Create a new HPI_hhhhh_n record in VEHICLES.SALESMEN each unique element
        _dms.createrecord("Xml", "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA", "HPI_" &
                    _currentHPINumber & "_" & Number, clsDmsData.ReadAction.ReadVariable)
    End Sub
    Dim lastElem As Integer = 0
    Private _testVrms As String = String.Empty
    ''' <summary>
    ''' Streams through the reply once, sending elements, attributes and text to Format, which fills
    ''' the per-element records. The attribute record and the last element record are then written
    ''' here.
    ''' </summary>
    Private Sub ConvertXml(ByRef DataString As String)
        Dim s As String = String.Empty

        _rawXML = DataString
        Dim r As XmlReader
        r = New XmlTextReader(New System.IO.StringReader(DataString))

        ' Each getXMLData call consumes its reader, so a new reader over the same text is needed
        ' for the next lookup. The final one is created for the walk below.
        If _sessionNumber = "" Then
            'Get the session ID
            _sessionNumber = getXMLData(r, "/HPICheck_Query/Summary/Session")

            'Get the enquiry number
            r = New XmlTextReader(New System.IO.StringReader(DataString))
            _enqNumber = getXMLData(r, "/HPICheck_Query/Section_07/enquiry_number")

            r = New XmlTextReader(New System.IO.StringReader(DataString))
        End If
        CType(r, XmlTextReader).XmlResolver = Nothing
        ' Collects every attribute name and value from the reply, together with the raw text that
        ' is stored further down.
        _dms.createrecord("XmlAttributes", "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA", "HPI_" &
                    _currentHPINumber & "_ATTRIBUTES", clsDmsData.ReadAction.ReadVariable)
        Dim DocType As Integer
        Dim PD As Integer
        Dim Com As Integer
        Dim Elem As Integer
        Dim Att As Integer
        Dim Txt As Integer
        Dim Ws As Integer
        While r.Read
            Select Case r.NodeType
                Case XmlNodeType.ProcessingInstruction
                    Format(r, "ProcessingInstruction")
                    PD += 1
                Case XmlNodeType.DocumentType
                    Format(r, "DocumentType")
                    DocType += 1
                Case XmlNodeType.Comment
                    Format(r, "Comment")
                    Com += 1
                Case XmlNodeType.Element
                    Format(r, "Element")
                    Elem += 1
                    ' Moving through the attributes lets Format record each name and value before
                    ' the walk carries on to the element's children.
                    While r.MoveToNextAttribute
                        Format(r, "Attribute")
                    End While
                    If r.HasAttributes Then
                        Att += r.AttributeCount
                    End If
                Case XmlNodeType.Text
                    Format(r, "Text")
                    Txt += 1
                Case XmlNodeType.Whitespace
                    ' Whitespace is counted but not passed to Format, so layout text never reaches
                    ' the records.
                    Ws += 1
                Case XmlNodeType.CDATA
                    Format(r, "Text")
                    Txt += 1
            End Select
        End While
        Dim v() As String = _dms.get_record("Xml").StringVal.Split(CChar(clsDmsData.AM))
        Dim vv() As String = _dms.get_record("XmlAttributes").StringVal.Split(CChar(clsDmsData.AM))
        ' Field 6 of the attribute record keeps the full reply text alongside the parsed attribute
        ' lists.
        _dms.set_data("XmlAttributes", 6, 0, 0, DataString)
        _dms.WriteRecord("XmlAttributes")
        ' Format writes an element's record only when the next top-level child starts, so the last
        ' one must be written here.
        _dms.WriteRecord("Xml" & lastElem)
    End Sub
    'Static locals keep their values between calls
    'and their initialisers are only executed on the first run through
    Private Sub Format(ByRef reader As XmlTextReader, ByVal nodeType As String)
        'record indicator 
        Static bm As String
        'all map to HPI_hhhhh_1..n
        Static ElementNumber As Integer = 0
        ' Holds the field-3 label for text values: the depth-1 element name, "_Default" under a
        ' depth-2 element, or the depth-3 element name.
        Static IsSub As String
        '1...n maps to 1..n
        Static Item As Integer
        'if more than one child then this
        'item is incremented
        Static Map As String
        '2 - item number, field name
        '       3 - item number, sub item number, fieldname.field name
        '               4 - item number, sub item number, fieldname.field name, contents
        Dim AttNumber As Integer
        ' The depth-4 element name, which is added to the field-3 label after a dot. It is cleared
        ' whenever a new depth-3 element begins.
        Static SubNumber As String
        ' The next free sub-position in field 3 for the current item, so repeated text under one
        ' item goes into successive slots.
        Static AttDepth As Integer
        'Prepare the Xml record
        Dim v() As String = _dms.get_record("Xml").StringVal.Split(CChar(clsDmsData.AM))
        'Prepare the XmlAttribute record
        Dim vv() As String = _dms.get_record("XmlAttributes").StringVal.Split(CChar(clsDmsData.AM))


        ' Static locals here belong to the instance and survive across queries. ElementNumber
        ' therefore keeps counting up, and record names continue from the previous reply.
        Select Case nodeType
            Case "Element"
                ' Depth 0 is the root element and is skipped. Each depth-1 element opens a new
                ' record named "Xml" plus its sequence number.
                Select Case reader.Depth
                    Case 0
                    Case 1
                        bm = reader.Name
                        IsSub = bm
                        If ElementNumber <> 0 Then
                            ' Writes out the previous top-level element's record before a new one
                            ' replaces it as the current target.
                            _dms.WriteRecord("Xml" & ElementNumber)
                        End If
                        ElementNumber += 1
                        lastElem = ElementNumber
                        'Create new record for this element
                        _dms.createrecord("Xml" & ElementNumber,
                            "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA",
                            "HPI_" & _currentHPINumber & "_" _
                                & ElementNumber, clsDmsData.ReadAction.ReadVariable)
                        Item = 0
                        Map = ""
                    ' Consecutive depth-2 siblings with the same name share one item number, and a
                    ' different name starts the next item. For example, A, A, B gives items 1, 1,
                    ' 2.
                    Case 2
                        If Map <> reader.Name Then
                            Item += 1
                            Map = reader.Name
                        End If
                        IsSub = "_Default"
                    Case 3
                        IsSub = reader.Name
                        SubNumber = ""
                    Case 4
                        SubNumber = reader.Name
                    Case Else
                End Select
            Case "Attribute"
                ' Appends at one past the current count of field 1, so attributes are stored in
                ' document order, with each value in field 2 at the same position.
                AttNumber = _dms.Dcount("XmlAttributes", 1) + 1
                _dms.set_data("XmlAttributes", 1, AttNumber, 0, reader.Name)
                _dms.set_data("XmlAttributes", 2, AttNumber, 0, reader.Value)
            Case "Text"
                'Get the attribute depth
                AttDepth = _dms.Dcount("Xml" & lastElem, 3, Item) + 1
                ' Text is written to the most recent element record: field 1 gets the top-level
                ' name, field 2 the item's element name, field 3 the label, and field 4 the value.
                ' For example, <Summary><Session>abc</Session></Summary> gives field 1 "Summary",
                ' item 1 "Session", label "_Default" and value "abc".
                If reader.Value <> "" Then
                    _dms.set_data("Xml" & lastElem, 1, 0, 0, bm)
                    _dms.set_data("Xml" & lastElem, 2, Item, 0, Map)
                    _dms.set_data("Xml" & lastElem, 3, Item, AttDepth, IsSub)
                    ' Gives labels such as "Owner.Name" when the text sits under a depth-4
                    ' element.
                    If SubNumber <> "" Then
                        _dms.set_data("Xml" & lastElem, 3, Item, AttDepth, _dms.get_data("Xml" & lastElem, 3, Item, AttDepth) & "." & SubNumber)
                    End If
                    _dms.set_data("Xml" & lastElem, 4, Item, AttDepth, reader.Value)
                End If
        End Select
    End Sub
#End Region
    ''' <summary>
    ''' Also sets the current number used for record keys. Any failure gives an empty string instead
    ''' of an exception.
    ''' </summary>
    Public Function GetNextHpiNumber() As String
        Dim r As String = String.Empty
        Try
            r = _dms.GetNextNumber("HPI.NEXT.NUMBER")
            _currentHPINumber = r
        Catch ex As Exception
            r = String.Empty
        End Try
        Return r
    End Function

    Public Function GetParams() As Boolean
        'Retrieve parameters from HPI data file
        Dim r As Boolean = False
        Try
            _dms.CreateRecordOnly("hpiargs")
            ' The server program is called with an argument record whose first field is "1". Its
            ' result is stored as "newparams", where fields 1 to 14 are read below.
            _dms.set_data("hpiargs", 1, 0, 0, "1")
            _dms.CreateRecordOnly("newparams")

            _dms.set_record("newparams", _dms.CallProg("WIN.HPI.V2.PARAMS", _dms.get_record("hpiargs")))
            With _params
                .LiveUrl = _dms.get_data("newparams", 1).Trim
                ' Blank URLs fall back to the gateway addresses held in the application settings.
                If .LiveUrl = "" Then .LiveUrl = _URLSECURE
                .LegacyUrl = _dms.get_data("newparams", 2).Trim
                If .LegacyUrl = "" Then .LegacyUrl = _URLLEGACY
                .TestUrl = _dms.get_data("newparams", 3).Trim
                If .TestUrl = "" Then .TestUrl = _URLTEST
                .LiveUrlNumber = Integer.Parse(_dms.get_datanumeric("newparams", 4))
                ' Only 1 (secure) and 2 (legacy) are accepted, and any other number becomes 1. A
                ' non-numeric value makes Integer.Parse throw, which ends up in the Catch.
                If .LiveUrlNumber < 1 Or .LiveUrlNumber > 2 Then .LiveUrlNumber = 1
                .TestAccount = _dms.get_data("newparams", 5, 1).Trim
                .TestPassword = _dms.get_data("newparams", 5, 2).Trim
                .LiveAccount = _dms.get_data("newparams", 6, 1).Trim
                .LivePassword = _dms.get_data("newparams", 6, 2).Trim
                .DeviceType = _dms.get_data("newparams", 7).Trim
                If .DeviceType = "" Then .DeviceType = _defaultDevice
                .AsXML = True
                .ByPassLocal = (_dms.get_data("newparams", 10).Trim = "1")
                .ProxyUrl = _dms.get_data("newparams", 11).Trim
                .ProxyUser = _dms.get_data("newparams", 12)
                .ProxyPassword = _dms.get_data("newparams", 13).Trim
                .TestMode = _dms.get_data("newparams", 14).Trim = "1"
            End With
            _testVrms = _dms.get_data("newparams", 9)
            _dealerCode = _params.LiveAccount
            _password = _params.LivePassword
            ' The return value reflects only whether live account and password are present, even
            ' when test mode will use the test credentials.
            r = _dealerCode.Trim <> String.Empty And _password <> String.Empty
            If _params.ProxyUrl <> "" Then
                ' An invalid proxy URL makes New Uri throw here, before _url is chosen. The Catch
                ' then leaves the instance uninitialised.
                HandleProxy(New Uri(_params.ProxyUrl), _params.ByPassLocal, _params.ProxyUser, _params.ProxyPassword)
            End If

            ' Test mode takes priority over the live URL number.
            If _params.TestMode Then
                _mode = OperatingMode.Test
                _url = _params.TestUrl
            Else
                If _params.LiveUrlNumber = 1 Then
                    _mode = OperatingMode.Secure
                    _url = _params.LiveUrl
                Else
                    _mode = OperatingMode.Legacy
                    _url = _params.LegacyUrl
                End If
            End If
            If _mode = OperatingMode.Test Then
                _uid = _params.TestAccount
                _upw = _params.TestPassword
            Else
                _uid = _dealerCode
                _upw = _password
            End If
            ' Set only when every step above succeeded. On any exception the parameters revert to
            ' defaults and Active stays False.
            _params.Active = True

        Catch ex As Exception
            _params = New HpiParameters
            r = False
        End Try

        Return r
    End Function

End Class
