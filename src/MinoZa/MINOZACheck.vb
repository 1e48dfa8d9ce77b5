' Sends an HPI vehicle-check request for one queued vehicle and stores the XML reply as DMS
' records through DorleVo.clsDmsData. The constructor reads the dealer code, password and optional
' proxy from the HPI.SETUP record of PARAMETERS and queues the vehicle details. XMLHpiLookUp then
' builds the query URL on the HpiGateLegacy setting, or HpiGateTest in test mode, and hands the
' reply to one of two parsers chosen by NewParseMethod. ConvertResult deserialises into
' HPICheck_Query and fills a "Data" record. ConvertXml walks the raw XML node by node, with Format
' flattening each top-level section into numbered "Xml" records and collecting attributes into one
' "XmlAttributes" record. Session and enquiry numbers taken from a reply are sent back on later
' lookups by the same instance.
Imports System.Net
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Public Class MINOZACheck

    ''' <summary>
    ''' Both stay empty until the caller sets them or a parse fills them; XMLHpiLookUp adds them to
    ''' the URL only once the session number is non-empty.
    ''' </summary>
    Private _sessionNo As String = String.Empty
    Private _enqNo As String = String.Empty

    ''' <summary>
    ''' True routes the reply through ConvertResult and returns the "Data" record; False, the
    ''' default, routes it through ConvertXml and returns the "XmlAttributes" record.
    ''' </summary>
    Public Property NewParseMethod() As Boolean
        Get
            NewParseMethod = _newMethod
        End Get
        Set(ByVal value As Boolean)
            _newMethod = value
        End Set
    End Property

    Public Property SessionNumber() As String
        Get
            SessionNumber = _sessionNo
        End Get
        Set(ByVal value As String)
            _sessionNo = value
        End Set
    End Property

    Public Property EnquiryNumber() As String
        Get
            EnquiryNumber = _enqNo
        End Get
        Set(ByVal value As String)
            _enqNo = value
        End Set
    End Property

    Public Property UseSecureService() As Boolean
        Get
            UseSecureService = _secureService
        End Get
        Set(ByVal value As Boolean)
            _secureService = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this reloads the test list. Setting it False leaves the previous list in place,
    ''' because LoadTestVrms does nothing outside test mode.
    ''' </summary>
    Public Property HpiTestMode() As Boolean
        Get
            HpiTestMode = _testMode
        End Get
        Set(ByVal value As Boolean)
            _testMode = value
            LoadTestVrms()
        End Set
    End Property

    ''' <summary>
    ''' If building the proxy fails, _proxy is left Nothing and XMLHpiLookUp sends its requests
    ''' without a proxy.
    ''' </summary>
    Private Sub HandleProxy(ByVal Addr As System.Uri, ByVal BypassLocal As Boolean, ByVal Username As String, ByVal Password As String)
        Try
            _proxy = New WebProxy(Addr, BypassLocal)
            _proxy.Credentials = New System.Net.NetworkCredential(Username, Password)
        Catch
            _proxy = Nothing
        End Try
    End Sub

    Private _dms As New DorleVo.clsDmsData
    Private _portNo As String = String.Empty

    Private _initialised As Boolean = False
    Private _dealerCode As String = String.Empty

    Private _password As String = String.Empty

    Private Class HpiQueueItem

        Public RegNumber As String = String.Empty
        Public VIN As String = String.Empty
        Public HPINumber As String = String.Empty
        Public Mileage As String = String.Empty
        Public Condition As String = String.Empty
        Public Product As String = String.Empty

    End Class

    Private _queueItem As HpiQueueItem

    Private _err As String = String.Empty

    Private _proxy As WebProxy = Nothing

    ''' <summary>
    ''' XMLHpiLookUp appends the user name straight after the base, so each base must already end
    ''' where the user name value begins.
    ''' </summary>
    Private ReadOnly _URLBASE As String = My.Settings.HpiGateLegacy
    Private ReadOnly _URLTEST As String = My.Settings.HpiGateTest
    Private ReadOnly _URLSECURE As String = My.Settings.HpiGateSecure
    Private _testMode As Boolean = False
    Private _secureService As Boolean = False

    Private _testVrms As List(Of String) = Nothing

    Private Const _TESTUSER As String = "YOUR_TEST_USER"
    Private Const _TESTPASS As String = "YOUR_TEST_PASSWORD"

    ''' <summary>
    ''' Reads the same file as LoadTestVrms but needs no instance. Splitting on CR and then
    ''' stripping a leading LF handles both CRLF and CR line ends, so "a" CRLF "b" CRLF gives "a",
    ''' "b" and a final empty entry. An LF-only file stays one entry. A missing or unreadable file
    ''' gives an empty list.
    ''' </summary>
    Public Shared Function TestVrmList() As List(Of String)
        Dim Result As New List(Of String)
        Try

            If File.Exists("hpitestdata.txt") Then
                For Each entry In File.ReadAllText("hpitestdata.txt").Split(ControlChars.Cr)
                    Result.Add(entry.TrimStart(ControlChars.Lf))
                Next
            End If


        Catch
        End Try

        Return Result
    End Function

    Private _newMethod As Boolean = False
    ''' <summary>
    ''' The relative file name resolves against the current working directory. A missing file leaves
    ''' an empty list. A read error leaves Nothing, which TestVrmCount reports as 0 and TestVrm as
    ''' an empty string.
    ''' </summary>
    Private Sub LoadTestVrms()
        If _testMode Then
            _testVrms = New List(Of String)

            Try

                If File.Exists("hpitestdata.txt") Then
                    For Each entry In File.ReadAllText("hpitestdata.txt").Split(ControlChars.Cr)
                        _testVrms.Add(entry.TrimStart(ControlChars.Lf))
                    Next
                End If


            Catch ex As Exception
                _testVrms = Nothing
            End Try
        End If
    End Sub

    Public ReadOnly Property TestVrms() As List(Of String)
        Get
            TestVrms = _testVrms
        End Get
    End Property
    Public ReadOnly Property TestVrmCount() As Integer
        Get
            TestVrmCount = 0
            Try
                If Not IsNothing(_testVrms) Then
                    TestVrmCount = _testVrms.Count
                End If
            Catch ex As Exception
                TestVrmCount = 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty string when there is no list or the index is out of range; with three
    ''' entries, Index 3 gives "".
    ''' </summary>
    Public Function TestVrm(ByVal Index As Integer) As String
        TestVrm = String.Empty
        Try
            If (Not IsNothing(_testVrms)) AndAlso (Index >= 0 And Index < _testVrms.Count) Then
                TestVrm = _testVrms(Index)
            End If
        Catch ex As Exception

        End Try
    End Function

    Public Sub New(ByVal Reg As String, ByVal VIN As String, ByVal HPINo As String, ByVal Mileage As String, ByVal Condition As String, ByVal Product As String)

        Try
            ' Runs before HpiTestMode can have been set, so with _testMode at its default it loads
            ' nothing; the list appears only once HpiTestMode is set True.
            LoadTestVrms()

            ' HPI.SETUP fields are used by position: 1 dealer code, 2 password, 3 proxy address, 4
            ' the flag passed to HandleProxy, and 5 and 6 the proxy user and password.
            _dms.createrecord("HpiParam", "PARAMETERS", "HPI.SETUP", DorleVo.clsDmsData.ReadAction.SharedLock)
            _dealerCode = _dms.get_data("HpiParam", 1, 0, 0).Trim
            _password = _dms.get_data("HpiParam", 2, 0, 0).Trim

            _initialised = (_dealerCode.Trim <> String.Empty) And (_password <> String.Empty)

            _queueItem = New HpiQueueItem

            With _queueItem


                .RegNumber = Reg
                .VIN = VIN
                .HPINumber = HPINo
                .Mileage = Mileage
                .Condition = Condition
                .Product = Product

            End With

            If _initialised Then

                'may we have a proxy server?
                If _dms.get_data("HpiParam", 3, 0, 0).Trim <> "" Then
                    Dim UseAuth As Boolean = (_dms.get_data("HpiParam", 4, 0, 0) = "1")

                    ' The Uri is built here, before HandleProxy, so a malformed address throws
                    ' into the constructor's Catch and leaves the instance uninitialised.
                    HandleProxy(New Uri(_dms.get_data("HpiParam", 3, 0, 0)), UseAuth, _dms.get_data("HpiParam", 5, 0, 0), _dms.get_data("HpiParam", 6, 0, 0))

                End If

                ' A successful setup leaves the instance in live mode; test mode has to be
                ' switched on after construction.
                _testMode = False

            Else
                    _err = "Unable to locate HPI dealer code in PARAMETERS file!"
                End If


        Catch ex As Exception
            ' The constructor never throws; callers learn of a failure only through Initialised
            ' and ErrorMessage.
            _err = ex.Message
            _initialised = False
        End Try
    End Sub

    Public ReadOnly Property ErrorMessage() As String
        Get
            ErrorMessage = _err
        End Get
    End Property

    Public ReadOnly Property DealerCode() As String
        Get
            DealerCode = _dealerCode

        End Get
    End Property


    ''' <summary>
    ''' Test mode reports True even without a PARAMETERS dealer code, because lookups then use the
    ''' fixed test user and password.
    ''' </summary>
    Public ReadOnly Property Initialised() As Boolean
        Get
            If _testMode Then
                Initialised = True
            Else
                Initialised = _initialised

            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty string when nothing is queued, the instance is not initialised, or anything
    ''' fails; the reason for a failure is left in ErrorMessage.
    ''' </summary>
    Public Function XMLHpiLookUp() As String

        XMLHpiLookUp = String.Empty


        Dim pUrl As String = _URLBASE
        Dim pUser As String = _dealerCode
        Dim pPass As String = _password

        If _testMode Then
            pUrl = _URLTEST
            pUser = _TESTUSER
            pPass = _TESTPASS
        End If
        Try


            If Not IsNothing(_queueItem) AndAlso Initialised Then

                pUrl &= pUser & "&password=" & pPass & "&initials=nv"
                pUrl &= "&function=SEARCH"
                pUrl &= "&vrm=" & _queueItem.RegNumber

                pUrl &= "&XML=YES"

                pUrl &= "&product=" & _queueItem.Product

                pUrl &= "&vin=" & _queueItem.VIN

                pUrl &= "&deviceType=XML"

                If _queueItem.Condition <> "" Then
                    pUrl &= "&condition=" & _queueItem.Condition
                End If

                '----------------------------------------------------------------------
                If _queueItem.Mileage <> "" Then
                    If _queueItem.Product.ToUpper <> "HP001" Then
                        ' For products other than HP001 the mileage is sent in thousands and
                        ' rounded. For example, "45600" becomes 45.6 and is sent as "46", while
                        ' "400" becomes 0.4 and is sent as an empty value. Non-numeric mileage
                        ' makes CInt throw, and the lookup returns "".
                        pUrl &= "&odoTotal=" & String.Format("{0:######}", CInt(_queueItem.Mileage) / 1000)
                        pUrl &= "&odoReading=" & String.Format("{0:######}", CInt(_queueItem.Mileage) / 1000)
                    Else
                        ' HP001 sends the mileage unscaled, plus fixed detailCorrect and odoUnit
                        ' parameters.
                        pUrl &= "&odoTotal=" & String.Format(CInt(_queueItem.Mileage), "#####")
                        pUrl &= "&odoReading=" & String.Format(CInt(_queueItem.Mileage), "#####")
                        pUrl &= "&detailCorrect=Y&odoUnit=M"
                    End If
                End If
                '----------------------------------------------------------------------

                If _sessionNo <> "" Then
                    pUrl &= "&SessionNo=" & _sessionNo & "&EnqNr=" & _enqNo
                End If

                Dim Req As WebRequest = WebRequest.Create(pUrl)

                ' Timeout is in milliseconds, so a reply slower than 30 seconds throws, is caught
                ' below, and gives "".
                Req.Timeout = 30000

                If Not IsNothing(_proxy) Then
                    Req.Proxy = _proxy
                End If

                Using HpiResponse As WebResponse = Req.GetResponse
                Dim HpiStream As Stream = HpiResponse.GetResponseStream()


                If _newMethod Then

                    Dim A As New HPICheck_Query
                    Dim S As New XmlSerializer(A.GetType)
                    A = CType(S.Deserialize(HpiStream), HPICheck_Query)
                    ConvertResult(A)

                    XMLHpiLookUp = _dms.get_record("Data").StringVal

                Else
                    Dim RepSR As New StreamReader(HpiStream)
                    Dim HpiRes As String = RepSR.ReadToEnd

                    ConvertXml(HpiRes)


                    ' This record holds the collected attributes, with the whole raw reply in
                    ' field 6.
                    XMLHpiLookUp = _dms.get_record("XmlAttributes").StringVal

                End If
                HpiResponse.Close()
                End Using


            End If

        Catch ex As Exception
            _err = ex.Message
            XMLHpiLookUp = String.Empty
        End Try

    End Function

    Public ReadOnly Property DescriptiveRecord() As String

        Get
            Return _dms.get_record("Data").StringVal
        End Get

    End Property

    ''' <summary>
    ''' Session and enquiry numbers are taken only when still empty. Fields 1 to 12 are mapped from
    ''' fixed reply sections, with field 9 always blank. A reply missing one of these sections
    ''' throws here, and XMLHpiLookUp's Catch turns that into an empty result. No WriteRecord is
    ''' called, so DescriptiveRecord reads the record back from _dms.
    ''' </summary>
    Private Sub ConvertResult(ByRef Res As HPICheck_Query)
        Try
            If _sessionNo = "" Then
                _sessionNo = Res.Summary.Session
            End If

            If _enqNo = "" Then
                _enqNo = Res.Section_07.enquiry_number
            End If

            _dms.CreateRecordOnly("Data")

            _dms.set_data("Data", 1, 0, 0, Res.Basic.Vrm)
            _dms.set_data("Data", 2, 0, 0, Res.Basic.Make)
            _dms.set_data("Data", 3, 0, 0, Res.Basic.Model)
            _dms.set_data("Data", 4, 0, 0, Res.Basic.Engine_Size)
            _dms.set_data("Data", 5, 0, 0, Res.Basic.Fuel)
            _dms.set_data("Data", 6, 0, 0, Res.Basic.Transmission)
            _dms.set_data("Data", 7, 0, 0, Res.Basic.Door_Plan)
            _dms.set_data("Data", 8, 0, 0, Res.Additional.Mfr_Year)
            _dms.set_data("Data", 9, 0, 0, "")

            _dms.set_data("Data", 10, 0, 0, Res.Basic.Engine_No)

            _dms.set_data("Data", 11, 0, 0, Res.FirstReg.Date)

            _dms.set_data("Data", 12, 0, 0, Res.Basic.Colour)


        Catch
            Throw

        End Try

    End Sub
    ''' <summary>
    ''' When no session number is held yet, the session and enquiry numbers are read first. Each
    ''' getXMLData call consumes its forward-only reader, so a fresh reader over the same string is
    ''' made each time. Unlike ConvertResult, this path overwrites _enqNo as well.
    ''' </summary>
    Private Sub ConvertXml(ByRef DataString As String) 'this is the important function that gets the data

        Dim reader As XmlReader = New XmlTextReader(New StringReader(DataString))

        If _sessionNo = "" Then
            _sessionNo = getXMLData(CType(reader, XmlTextReader), "/HPICheck_Query/Summary/Session")

            reader = New XmlTextReader(New StringReader(DataString))

            _enqNo = getXMLData(CType(reader, XmlTextReader), "/HPICheck_Query/Section_07/enquiry_number")

            reader = New XmlTextReader(New StringReader(DataString))

        End If

        ' Stops the reader from fetching external DTDs or entities during the main pass.
        CType(reader, XmlTextReader).XmlResolver = Nothing

        _dms.createrecord("XmlAttributes", "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA", "HPI_" & _queueItem.HPINumber & "_ATTRIBUTES", DorleVo.clsDmsData.ReadAction.OpenFileForWriting)

        Dim ProcessCount, DocTypeCount, CommentCount, ElementCount, AttrCount, TextCount, HasAttrCount, WhiteSpaceCount As Integer

        Do While reader.Read()

            Select Case reader.NodeType

                Case XmlNodeType.ProcessingInstruction
                    Format(CType(reader, XmlTextReader), "ProcessingInstruction")
                    ProcessCount += 1


                Case XmlNodeType.DocumentType
                    Format(CType(reader, XmlTextReader), "DocumentType")
                    DocTypeCount += 1

                Case XmlNodeType.Comment
                    Format(CType(reader, XmlTextReader), "Comment")
                    CommentCount += 1

                Case XmlNodeType.Element

                    Format(CType(reader, XmlTextReader), "Element")
                    ElementCount += 1

                    ' Each attribute is passed to Format with the reader on it. The following Read
                    ' still moves on to the element's content.
                    Do While reader.MoveToNextAttribute

                        Format(CType(reader, XmlTextReader), "Attribute")

                    Loop


                    If reader.HasAttributes Then

                        HasAttrCount += reader.AttributeCount
                    End If

                Case XmlNodeType.Text
                    Format(CType(reader, XmlTextReader), "Text")
                    TextCount += 1

                Case XmlNodeType.Whitespace
                    WhiteSpaceCount += 1

                ' CDATA goes through the same Text handling, so its content lands in the "Xml"
                ' record just like plain text.
                Case XmlNodeType.CDATA
                    Format(CType(reader, XmlTextReader), "Text")
                    TextCount += 1
            End Select

        Loop

        _dms.set_data("XmlAttributes", 6, 0, 0, DataString)

        ' Format writes an "Xml" section only when the next section starts, so this final write
        ' saves the last one.
        _dms.WriteRecord("XmlAttributes")

        _dms.WriteRecord("Xml")

    End Sub


    ''' <summary>
    ''' Static locals keep their values between calls on the same instance and across lookups. The
    ''' root element at depth 0 resets NodeCount, so each reply's sections are numbered from 1
    ''' again.
    ''' </summary>
    Private Sub Format(ByRef reader As XmlTextReader, ByVal nodeType As String)

        Static NdLv1, NdLv2, NdLv3 As String

        Static PrevNdLv2 As String = ""
        Static PrevNdLv3 As String = ""
        Static PrevNdLvLevel As Integer

        Static ValueCount As Integer = 0
        Static NodeCount As Integer = 0

        Static CurrFldValDuplVal As Integer

        Static NdLv3A As String


        Dim pos As Integer


        Dim Xml() As String = _dms.get_record("Xml").StringVal.Split(CChar(DorleVo.clsDmsData.AM))

        Dim XmlAttr() As String = _dms.get_record("XmlAttributes").StringVal.Split(CChar(DorleVo.clsDmsData.AM))

        Select Case nodeType

            Case "Element"

                Select Case reader.Depth

                    Case 0

                        ' In this instance just want to check the node type and the name.
                        ' E.g. 
                        ' ProcessingInstruction -> xml
                        ' Element -> HPICheck_Query
                        ' As 2 levels that we are not interested in and therefore we use the 'case 0' to 
                        ' deal with everything.
                        '
                        NodeCount = 0

                    Case 1

                        NdLv1 = reader.Name
                        NdLv3A = NdLv1

                        If NodeCount <> 0 Then
                            ' Writes the previous section before the next one replaces the shared
                            ' "Xml" record; the very first section has nothing to write yet.
                            _dms.WriteRecord("Xml")
                        End If

                        NodeCount += 1

                        _dms.createrecord("Xml", "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA", "HPI_" & _queueItem.HPINumber & "_" & NodeCount, DorleVo.clsDmsData.ReadAction.OpenFileForWriting)

                        PrevNdLvLevel = 0
                        NdLv2 = ""

                    ' Each change of depth-2 element name moves PrevNdLvLevel to a new value
                    ' position. Consecutive siblings with the same name share one position, and
                    ' their texts stack up as further subvalues.
                    Case 2
                        If NdLv2 <> reader.Name Then
                            PrevNdLvLevel += 1
                            NdLv2 = reader.Name
                        End If

                        ' Text sitting directly inside a depth-2 element is labelled "_Default". A
                        ' depth-3 element supplies its own name as the label, and a depth-4 name
                        ' is appended to it after a dot.
                        NdLv3A = "_Default"


                    Case 3

                        NdLv3A = reader.Name
                        NdLv3 = ""


                    Case 4

                        NdLv3 = reader.Name

                End Select

            Case "Attribute"

                ' Attributes are appended as new value positions in fields 1 and 2 of the
                ' attributes record, so the third attribute seen lands in position 3 of each.
                pos = _dms.get_Dcount("XmlAttributes", 1, 0) + 1

                _dms.set_data("XmlAttributes", 1, pos, 0, reader.Name)
                _dms.set_data("XmlAttributes", 2, pos, 0, reader.Value)

            Case "Text"

                ' Gives the next subvalue slot in field 3 under the current value position, so
                ' labels in field 3 and texts in field 4 stay parallel. For example, if
                ' Summary/Session holds text "X", field 1 is "Summary", field 2 value 1 is
                ' "Session", field 3 value 1 subvalue 1 is "_Default", and field 4 value 1
                ' subvalue 1 is "X".
                CurrFldValDuplVal = _dms.get_Dcount("Xml", 3, PrevNdLvLevel) + 1

                If reader.Value <> "" Then

                    _dms.set_data("Xml", 1, 0, 0, NdLv1)
                    _dms.set_data("Xml", 2, PrevNdLvLevel, 0, NdLv2)

                    _dms.set_data("Xml", 3, PrevNdLvLevel, CurrFldValDuplVal, NdLv3A)
                    If NdLv3 <> "" Then
                        _dms.set_data("Xml", 3, PrevNdLvLevel, CurrFldValDuplVal, _dms.get_data("Xml", 3, PrevNdLvLevel, CurrFldValDuplVal) & "." & NdLv3)
                    End If
                    _dms.set_data("Xml", 4, PrevNdLvLevel, CurrFldValDuplVal, reader.Value)

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Loads the whole document from the reader, consuming it, and returns the inner text of the
    ''' first node the XPath matches. No match or a parse error returns an empty string.
    ''' </summary>
    Private Function getXMLData(ByVal reader As XmlTextReader, ByVal Query As String) As String

        Try
            Dim doc As XmlDocument = New XmlDocument
            Dim Res As XmlNodeList

            reader.XmlResolver = Nothing
            doc.Load(reader)

            Res = doc.SelectNodes(Query)


            If Res.Count > 0 Then
                getXMLData = Res.Item(0).InnerText
            Else
                getXMLData = String.Empty
            End If

        Catch ex As Exception
            getXMLData = String.Empty
        End Try


    End Function


End Class
