' Sends one enquiry as a lead to the remote SubmitLeadService web service, and keeps both the
' request it sent and the parsed reply as objects. SendData drives the flow. Credentials and
' enquiry fields come from DMS programs called through one shared clsDmsData instance, and
' BuildXmlData turns the enquiry fields into a Lead fragment. SecurityInfo adds an Identity block
' with a date-based MD5 checksum. The full request is parsed into Data before it is sent, and the
' reply into LeadSubmissionResponse after. Credentials need a branch number first, and Dispose
' drops the DMS object, after which SendData sends nothing.
Imports DorleVo
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.Web

Public Class Reef
    Implements IDisposable

    Private _vendorid As String = String.Empty
    Private _dealerid As String = String.Empty
    ''' <summary>
    ''' Joined with the current local date in GetMD5Hash, so the checksum sent changes from day to
    ''' day.
    ''' </summary>
    Private _checksumkey As String = String.Empty
    ''' <summary>
    ''' The parameterless constructor leaves this Nothing. VB compares Nothing as equal to
    ''' String.Empty, so SendData skips sending until BranchNumber is set.
    ''' </summary>
    Private _branch As String
    ''' <summary>
    ''' Holds the Lead fragment from BuildXmlData; it also carries the closing &lt;/Data&gt; tag
    ''' that pairs with the opening tag from XmlHeader.
    ''' </summary>
    Private _xml As String = String.Empty
    Private _respMsg As String = String.Empty
    ''' <summary>
    ''' Shared by GetCredentials and GetData, which both create named records on it; Dispose sets it
    ''' to Nothing.
    ''' </summary>
    Private _dms As New clsDmsData
    Private _dataClass As Data
    Private _msgClass As LeadSubmissionResponse

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fetches credentials at once for this branch; any error from GetCredentials propagates out of
    ''' the constructor.
    ''' </summary>
    Public Sub New(ByVal BranchNum As String)
        Me.New()
        _branch = BranchNum
        GetCredentials()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Terminate()
    End Sub

    ''' <summary>
    ''' The order of concatenation matters: XmlHeader opens &lt;Data&gt;, SecurityInfo adds
    ''' Identity, and _xml closes Lead and Data. Without a licence or a branch nothing is sent, and
    ''' Request and Response keep their earlier values. Every failure, web service errors included,
    ''' is rethrown as a plain Exception that keeps only the message.
    ''' </summary>
    Public Sub SendData(ByVal EnquiryNum As String)
        Dim service As New reefservices.SubmitLeadService
        Dim requestXml As String = XmlHeader()

        Try
            If Not IsNothing(_dms) AndAlso CBool(_dms.hasLicence("Reef")) AndAlso _branch <> String.Empty Then
                ' Covers the parameterless constructor, where credentials were never fetched.
                If _vendorid = String.Empty Then
                    GetCredentials()
                End If
                GetData(EnquiryNum)
                If _xml.Length > 0 Then
                    requestXml &= SecurityInfo() & _xml
                    ' Parsing before the call means malformed request XML throws here and the
                    ' service is never called.
                    DeserialiseRequestXml(requestXml)
                    DeserializeResponseXml(service.submitLead(requestXml))
                Else
                    Throw New Exception("Unable to read Enquiry data from server")
                End If
            End If
        Catch ex As Exception
            Throw New Exception("Error in SendData: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property Response() As LeadSubmissionResponse
        Get
            Return _msgClass
        End Get
    End Property

    Public ReadOnly Property Request() As Data
        Get
            Return _dataClass
        End Get
    End Property

    Public ReadOnly Property IsLicenced() As Boolean
        Get
            Dim licenced As Boolean
            If Not IsNothing(_dms) Then
                licenced = CBool(_dms.hasLicence("Reef"))
            Else
                licenced = False
            End If
            Return licenced
        End Get
    End Property

    Public Property BranchNumber() As String
        Get
            Return _branch
        End Get
        Set(ByVal value As String)
            _branch = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the Request property, so callers can inspect exactly what was sent.
    ''' </summary>
    Private Sub DeserialiseRequestXml(ByVal Request As String)
        Dim reader As New StringReader(Request)
        Dim serializer As New XmlSerializer(GetType(Data))
        _dataClass = CType(serializer.Deserialize(reader), Data)
    End Sub

    ''' <summary>
    ''' Parse failures are ignored. Response is then Nothing.
    ''' </summary>
    Private Sub DeserializeResponseXml(ByVal Response As String)
        Try
            Dim reader As New StringReader(Response)
            Dim serializer As New XmlSerializer(GetType(LeadSubmissionResponse))
            _msgClass = CType(serializer.Deserialize(reader), LeadSubmissionResponse)
        Catch ex As Exception
            _msgClass = Nothing
        End Try
    End Sub

    Private Function XmlHeader() As String
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><Data>"
    End Function

    Private Function SecurityInfo() As String
        Return "<Identity><VendorID>" & XmlText(_vendorid) & "</VendorID>" & "<DealerID>" & XmlText(_dealerid) & "</DealerID>" & "<Checksum>" & GetMD5Hash(_checksumkey) & "</Checksum></Identity>"
    End Function

    ''' <summary>
    ''' Escapes &lt;, &gt;, &amp;, quotes and apostrophes, for example "A&amp;B" becomes
    ''' "A&amp;amp;B"; Nothing becomes an empty element.
    ''' </summary>
    Private Shared Function XmlText(ByVal value As String) As String
        If value Is Nothing Then
            Return String.Empty
        End If
        Return System.Security.SecurityElement.Escape(value)
    End Function

    Private Sub GetData(ByVal EnqNo As String)
        _xml = String.Empty
        Try
            With _dms
                ' Named records on the shared DMS object; field 1 of enqno carries the enquiry
                ' number into the program call, and the result replaces the fields record.
                .CreateRecordOnly("enqno")
                .CreateRecordOnly("fields")
                .data("enqno", 1, 0, 0) = EnqNo
                .record("fields") = .CallProg("WIN.REEF.DATA", .record("enqno"))
                BuildXmlData()
            End With
        Catch ex As Exception
            Throw New Exception("Error in GetData: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' XML is built only when field 1 equals "1". Otherwise _xml stays empty and SendData reports
    ''' that the enquiry could not be read. Value 4 of field 2 gives DealerCode, and values 1 and 2
    ''' of field 4 give LeadSource and LeadId.
    ''' </summary>
    Private Sub BuildXmlData()
        Dim notes As String = String.Empty
        Dim count As Integer = 0

        Try
            ' Counts the values in field 33, which sets how many PartEx blocks are written; on
            ' failure the count stays 0 and no PartEx is written.
            count = _dms.Dcount("fields", 33, 0)
        Catch ex As Exception
        End Try

        Try
            If _dms.data("fields", 1, 0, 0) = "1" Then
                ' Notes go through HtmlEncode rather than XmlText, and are encoded before the Lead
                ' element is started.
                notes = HttpUtility.HtmlEncode(_dms.data("fields", 36, 0, 0))
                _xml = "<Lead>"
                _xml &= "<DealerCode>" & XmlText(_dms.data("fields", 2, 4, 0)) & "</DealerCode>"
                _xml &= "<LeadType>" & XmlText(_dms.data("fields", 3, 0, 0)) & "</LeadType>"
                _xml &= "<LeadSource>" & XmlText(_dms.data("fields", 4, 1, 0)) & "</LeadSource>"
                _xml &= "<LeadId>" & XmlText(_dms.data("fields", 4, 2, 0)) & "</LeadId>"
                _xml &= "<Customer>"
                _xml &= "<customertype>" & XmlText(_dms.data("fields", 5, 0, 0)) & "</customertype>"
                _xml &= "<title>" & XmlText(_dms.data("fields", 6, 0, 0)) & "</title>"
                _xml &= "<forename>" & XmlText(_dms.data("fields", 7, 0, 0)) & "</forename>"
                _xml &= "<lastname>" & XmlText(_dms.data("fields", 8, 0, 0)) & "</lastname>"
                _xml &= "<companyname>" & XmlText(_dms.data("fields", 9, 0, 0)) & "</companyname>"
                _xml &= "<homephone>" & XmlText(_dms.data("fields", 10, 0, 0)) & "</homephone>"
                _xml &= "<workphone>" & XmlText(_dms.data("fields", 11, 0, 0)) & "</workphone>"
                _xml &= "<mobilephone>" & XmlText(_dms.data("fields", 12, 0, 0)) & "</mobilephone>"
                _xml &= "<email>" & XmlText(_dms.data("fields", 13, 0, 0)) & "</email>"
                _xml &= "<address>"
                _xml &= "<address1>" & XmlText(_dms.data("fields", 14, 0, 0)) & "</address1>"
                _xml &= "<address2>" & XmlText(_dms.data("fields", 15, 0, 0)) & "</address2>"
                _xml &= "<city>" & XmlText(_dms.data("fields", 16, 0, 0)) & "</city>"
                _xml &= "<county>" & XmlText(_dms.data("fields", 17, 0, 0)) & "</county>"
                _xml &= "<postcode>" & XmlText(_dms.data("fields", 18, 0, 0)) & "</postcode>"
                _xml &= "</address>"
                _xml &= "<dpa>"
                _xml &= "<dpapostal>" & XmlText(_dms.data("fields", 19, 0, 0)) & "</dpapostal>"
                _xml &= "<dpasms>" & XmlText(_dms.data("fields", 20, 0, 0)) & "</dpasms>"
                _xml &= "<dpatel>" & XmlText(_dms.data("fields", 21, 0, 0)) & "</dpatel>"
                _xml &= "<dpaemail>" & XmlText(_dms.data("fields", 22, 0, 0)) & "</dpaemail>"
                _xml &= "</dpa>"
                _xml &= "<marketing>"
                _xml &= "<methodofcontact>" & XmlText(_dms.data("fields", 23, 0, 0)) & "</methodofcontact>"
                _xml &= "<sourceofenquiry>" & XmlText(_dms.data("fields", 24, 0, 0)) & "</sourceofenquiry>"
                _xml &= "</marketing>"
                _xml &= "<message>" & XmlText(_dms.data("fields", 25, 0, 0)) & "</message>"
                _xml &= "</Customer>"
                _xml &= "<vehicle>"
                _xml &= "<regno>" & XmlText(_dms.data("fields", 26, 0, 0)) & "</regno>"
                _xml &= "<newused>" & XmlText(_dms.data("fields", 27, 0, 0)) & "</newused>"
                _xml &= "<make>" & XmlText(_dms.data("fields", 28, 0, 0)) & "</make>"
                _xml &= "<model>" & XmlText(_dms.data("fields", 29, 0, 0)) & "</model>"
                _xml &= "<derivative>" & XmlText(_dms.data("fields", 30, 0, 0)) & "</derivative>"
                _xml &= "<fuel>" & XmlText(_dms.data("fields", 31, 0, 0)) & "</fuel>"
                _xml &= "<colour>" & XmlText(_dms.data("fields", 32, 0, 0)) & "</colour>"
                _xml &= "</vehicle>"
                ' Fields 33 and 34 are parallel multi-values, so value i of each forms one
                ' part-exchange; a count of 2 writes two PartEx elements.
                For i As Integer = 1 To count
                    _xml &= "<PartEx>"
                    _xml &= "<pxregno>" & XmlText(_dms.data("fields", 33, i, 0)) & "</pxregno>"
                    _xml &= "<pxmileage>" & XmlText(_dms.data("fields", 34, i, 0)) & "</pxmileage>"
                    _xml &= "</PartEx>"
                Next
                _xml &= "<Appointment>"
                _xml &= "<AppointmentDate>" & XmlText(_dms.data("fields", 35, 0, 0)) & "</AppointmentDate>"
                _xml &= "<AppointmentNotes>" & notes & "</AppointmentNotes>"
                _xml &= "</Appointment>"
                _xml &= "</Lead></Data>"
            Else
                _xml = String.Empty
            End If
        Catch ex As Exception
            Throw New Exception("Error building XML data: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the branch to a DMS program and reads vendor id, dealer id and checksum key from
    ''' attributes 1 to 3 of the reply. With no DMS object the three fields keep their previous
    ''' values.
    ''' </summary>
    Private Sub GetCredentials()
        Try
            If Not IsNothing(_dms) Then
                With _dms
                    .CreateRecordOnly("args")
                    .CreateRecordOnly("res")
                    .data("args", 1, 0, 0) = _branch
                    .record("res") = .CallProg("WIN.REEF.CREDENTIALS", .record("args"))
                    _vendorid = .data("res", 1, 0, 0)
                    _dealerid = .data("res", 2, 0, 0)
                    _checksumkey = .data("res", 3, 0, 0)
                End With
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Terminate()
        If Not IsNothing(_dms) Then
            _dms = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Hashes the key followed by today's date as ddMMyyyy from the local clock, and writes the
    ''' result as 32 lowercase hex digits. For example, day 5 of month 3 adds "0503" ahead of the
    ''' four-digit year.
    ''' </summary>
    Public Shared Function GetMD5Hash(ByVal CheckSumKey As String) As String
        Dim dateText As String
        Dim inputBytes As Byte()
        Dim hashBytes As Byte()
        Dim sb As StringBuilder

        dateText = DateTime.Now.Day.ToString("00") & DateTime.Now.Month.ToString("00") & DateTime.Now.Year.ToString("0000")
        inputBytes = Encoding.UTF8.GetBytes(CheckSumKey & dateText)
        hashBytes = MD5.Create().ComputeHash(inputBytes)
        sb = New StringBuilder(hashBytes.Length * 2)
        For i As Integer = 0 To hashBytes.Length - 1
            sb.Append(hashBytes(i).ToString("x2"))
        Next
        inputBytes = Nothing
        hashBytes = Nothing
        Return sb.ToString()
    End Function

End Class
