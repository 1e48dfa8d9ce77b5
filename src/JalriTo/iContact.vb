' Wraps a mailing service's XML-over-HTTPS API. Each call first looks up the account id, then the
' client folder id under that account, and every later request appends both ids to its resource
' path. SendEmail and Main chain the steps in a fixed order, and each step's returned id feeds the
' next: a campaign, a welcome message under that campaign, a list that uses that welcome message,
' contacts, subscriptions linking the contacts to the list, and finally a send of a chosen message
' to the list. Every request sends the same API headers and installs ValidateRemoteCertificate as
' the process-wide certificate callback. Most methods catch exceptions, pass the text to
' WriteDiagnostics and return Nothing, so a caller sees Nothing rather than an exception.
Imports System.Windows.Forms
Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Data.SqlClient
Imports System.Array
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Xml

''' <summary>
''' Instance methods share the two cached id fields below, and the nested contact and message
''' classes carry request input and response output.
''' </summary>
Public Class iContact

    ''' <summary>
    ''' Used only to build the compose page address in CreateEmail; the API methods write the full
    ''' host into each request address themselves.
    ''' </summary>
    Const iContactWebSite As String = "app.sandbox.icontact.com"

    ''' <summary>
    ''' Account id cached by SendEmail and returnMessageList from GetAccountId; it must be set
    ''' before any other request because every resource path starts with it.
    ''' </summary>
    Dim _AccountId As String
    ''' <summary>
    ''' Client folder id looked up from the cached account id; together with it, it forms the prefix
    ''' of every later request path.
    ''' </summary>
    Dim _ClientFolderId As String

    ''' <summary>
    ''' Receives each catch block's text, built as the qualified method name, " - Error: " and the
    ''' exception message.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    ''' <summary>
    ''' Opens the compose-design page on the service host with Process.Start, using whatever handles
    ''' https addresses; no API call or cached id is involved.
    ''' </summary>
    Public Shared Sub CreateEmail()
        Process.Start("https://" & iContactWebSite & "/icp/core/compose/design")
    End Sub

    ''' <summary>
    ''' Certificate policy for the older ICertificatePolicy hook; whatever its name suggests,
    ''' CheckValidationResult accepts a certificate only when the reported problem is zero, so a
    ''' name mismatch is rejected like any other problem.
    ''' </summary>
    Public Class AcceptServerNameMismatch
        Implements ICertificatePolicy
        ''' <summary>
        ''' Named certificate trust error codes that a policy may receive as its problem argument;
        ''' CheckValidationResult compares only against zero and does not use these members.
        ''' </summary>
        Public Enum CertificateProblem As Long
            CertEXPIRED = &H800B0101L
            CertVALIDITYPERIODNESTING = &H800B0102L
            CertROLE = &H800B0103L
            CertPATHLENCONST = &H800B0104L
            CertCRITICAL = &H800B0105L
            CertPURPOSE = &H800B0106L
            CertISSUERCHAINING = &H800B0107L
            CertMALFORMED = &H800B0108L
            CertUNTRUSTEDROOT = &H800B0109L
            CertCHAINING = &H800B010AL
            CertREVOKED = &H800B010CL
            CertUNTRUSTEDTESTROOT = &H800B010DL
            CertREVOCATION_FAILURE = &H800B010EL
            CertCN_NO_MATCH = &H800B010FL
            CertWRONG_USAGE = &H800B0110L
            CertUNTRUSTEDCA = &H800B0112L
        End Enum
        Private Sub WriteDiagnostics(ByVal ex As String)

        End Sub

        ''' <summary>
        ''' A problem of 0 means the framework found no fault. Any other code fails the request, for
        ''' example problem = &amp;H800B010F (CertCN_NO_MATCH) returns False.
        ''' </summary>
        Public Function CheckValidationResult(ByVal sp As ServicePoint, ByVal cert As X509Certificate, ByVal request As WebRequest, ByVal problem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult
            Try
                Dim NameMismatchProblem As Integer = "999"
                ' trust only certificates without problems
                Return problem = 0
            Catch ex As Exception
                ' Reached only if something in the Try throws; returning False then rejects the
                ' certificate as well.
                WriteDiagnostics("JalriTo.iContact.CheckValidationResult - Error: " & ex.Message)
                Return False
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Holds one recipient. CreateContactList writes Email, Title, FirstName and Surname verbatim
    ''' into the email, prefix, firstName and lastName elements, so callers must pass text that is
    ''' already valid XML element content.
    ''' </summary>
    Public Class contact
        Private _Email As String
        Private _Title As String
        Private _FirstName As String
        Private _Surname As String

        Private Sub WriteDiagnostics(ByVal ex As String)

        End Sub

        Public Property Email() As String
            Get
                Return _Email
            End Get
            Set(ByVal value As String)
                _Email = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return _Title
            End Get
            Set(ByVal value As String)
                _Title = value
            End Set
        End Property

        Public Property FirstName() As String
            Get
                Return _FirstName
            End Get
            Set(ByVal value As String)
                _FirstName = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return _Surname
            End Get
            Set(ByVal value As String)
                _Surname = value
            End Set
        End Property

        ''' <summary>
        ''' Sets all four fields at once; SendEmail and Main build their fixed sample recipients
        ''' through this constructor.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String)

            _Email = Email
            _Title = Title
            _FirstName = FirstName
            _Surname = Surname

        End Sub
    End Class

    ''' <summary>
    ''' One entry of GetMessageList's result: MessageId comes from the messageId element and
    ''' Description from the subject element, not from a description field.
    ''' </summary>
    Public Class message
        Private _MessageId As String
        Private _Description As String

        Public Property MessageId() As String
            Get
                Return _MessageId
            End Get
            Set(ByVal value As String)
                _MessageId = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return _Description
            End Get
            Set(ByVal value As String)
                _Description = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Runs the whole send sequence behind a selection dialog. The account and folder ids are
    ''' cached before the dialog opens. Only after OK are the campaign, welcome message, list,
    ''' contacts and subscriptions created and the chosen message sent to the new list. Returns the
    ''' send id, or Nothing when the dialog is cancelled or any step throws.
    ''' </summary>
    Public Function SendEmail() As String
        Dim frmSelect As frmiContactSelect = Nothing
        Try
            _AccountId = GetAccountId()
            _ClientFolderId = getClientFolderId(_AccountId)

            ' The form receives this instance, whose account and folder fields are already set at
            ' this point.
            frmSelect = New frmiContactSelect(Me)
            If (frmSelect.ShowDialog = DialogResult.OK) Then
                ' The order is required: the welcome message needs the campaign id, the list needs
                ' the welcome message id, and the subscriptions need both the list id and the
                ' contact ids.
                Dim CampaignId As String = CreateCampaign(_AccountId, _ClientFolderId)
                Dim WelcometMessageId As String = CreateWelcomeMessage(_AccountId, _ClientFolderId, CampaignId)
                Dim ListId As String = CreateList(_AccountId, _ClientFolderId, WelcometMessageId, "Test")
                ' The recipients are the two fixed sample contacts, not data taken from the
                ' dialog; each item must be a contact because CreateContactList casts every item
                ' to that type.
                Dim Contacts As New Collection
                Contacts.Add(New iContact.contact("john.smith@example.com", "Mr", "John", "Smith"))
                Contacts.Add(New iContact.contact("jane.brown@example.com", "Miss", "Jane", "Brown"))
                Dim ContactList() As String = CreateContactList(_AccountId, _ClientFolderId, Contacts)
                ' The result is discarded because CreateSubscription returns Nothing on every
                ' path.
                CreateSubscription(_AccountId, _ClientFolderId, ListId, ContactList)
                ' The id sent is the one picked in the dialog, not the welcome message created
                ' above.
                Dim MessageId As String = frmSelect.MessageId
                ' Assigning to the function name sets the return value; the Finally block still
                ' disposes the form before the value is returned at the end.
                SendEmail = SendMessage(_AccountId, _ClientFolderId, MessageId, ListId)

            Else
                ' The cancel path disposes the form and clears the variable here, so the Finally
                ' block skips a second Dispose.
                frmSelect.Dispose()
                frmSelect = Nothing
                ' Nothing signals cancellation, the same value the Catch returns on failure.
                Return Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.SendEmail - Error: " & ex.Message)
            Return Nothing
        Finally
            ' Covers the OK path and any exception, since only the cancel path has already cleared
            ' frmSelect.
            If frmSelect IsNot Nothing Then
                frmSelect.Dispose()
            End If
        End Try

        ' Reached only on the OK path and returns the send id assigned above, which may be "" or
        ' Nothing if SendMessage got no id.
        Return SendEmail
    End Function

    ''' <summary>
    ''' Refreshes the cached ids and returns GetMessageList's array. Nothing can mean a failed
    ''' lookup here, an error inside GetMessageList, or a response with no messages at all.
    ''' </summary>
    Public Function returnMessageList() As message()
        Try
            _AccountId = GetAccountId()
            _ClientFolderId = getClientFolderId(_AccountId)
            returnMessageList = GetMessageList(_AccountId, _ClientFolderId)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.returnMessageList - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Console driver for the same chain as SendEmail that uses local ids instead of the cached
    ''' fields and prints each id. The message sent is the first one GetMessageList returns, not one
    ''' chosen in a dialog.
    ''' </summary>
    Public Sub Main()
        Try


            Dim AccountId As String
            Dim ClientFolderId As String

            AccountId = GetAccountId()
            ClientFolderId = getClientFolderId(AccountId)
            Console.WriteLine("Account Id=" & AccountId)
            Console.WriteLine("Client Folder Id=" & ClientFolderId)

            ' Same dependency order as SendEmail: the campaign first, then the welcome message
            ' that needs it, then the list that needs the welcome message.
            Dim CampaignId As String = CreateCampaign(AccountId, ClientFolderId)
            Console.WriteLine("Campaign Id" & CampaignId)
            Dim WelcometMessageId As String = CreateWelcomeMessage(AccountId, ClientFolderId, CampaignId)
            Console.WriteLine("Welcome Message Id=" & WelcometMessageId)
            Dim ListId As String = CreateList(AccountId, ClientFolderId, WelcometMessageId, "Test")
            Console.WriteLine("ListId=" & ListId)

            Dim Contacts As New Collection
            Contacts.Add(New iContact.contact("john.smith@example.com", "Mr", "John", "Smith"))
            Contacts.Add(New iContact.contact("jane.brown@example.com", "Miss", "Jane", "Brown"))
            ' If contact creation returns Nothing, this For Each throws and the Catch below ends
            ' the run before anything is sent.
            Dim ContactList() As String = CreateContactList(AccountId, ClientFolderId, Contacts)
            For Each s As String In ContactList
                Console.WriteLine("Contact : " & s)
            Next


            ' Uses the returned contact ids to tie the new contacts to the list just created.
            CreateSubscription(AccountId, ClientFolderId, ListId, ContactList)


            ' Nothing when there are no messages or the call fails, in which case MessageId stays
            ' Nothing.
            Dim msgs() As message = GetMessageList(AccountId, ClientFolderId)

            Dim MessageId As String = Nothing

            If Not IsNothing(msgs) Then
                For Each msg As message In msgs
                    ' In VB, comparing Nothing with "" gives True, so the first message's id is
                    ' kept and later ones are only printed.
                    If MessageId = "" Then
                        MessageId = msg.MessageId
                    End If
                    Console.WriteLine("Message Id=" & msg.MessageId & " - " & msg.Description)

                Next

            End If

            Console.WriteLine("Sending Message... " & MessageId & " to list " & ListId)

            ' With no message found, MessageId is Nothing, and concatenation turns it into an
            ' empty messageId element in the send body.
            Console.WriteLine("Send Id = " & SendMessage(AccountId, ClientFolderId, MessageId, ListId))

            Console.WriteLine("Finished....")
            ' Keeps the console open until Enter is pressed.
            Console.ReadLine()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.Main - Error: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' GETs the accounts resource and returns the first accountId. It returns "" when the response
    ''' length is not above zero and Nothing on any exception, including a response without an
    ''' accountId node, where Item(0) is Nothing and InnerXml throws.
    ''' </summary>
    Public Function GetAccountId() As String

        Try

            Dim xmlHttpRequest As HttpWebRequest
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument


            ' Installs ValidateRemoteCertificate for the whole process; every request method
            ' repeats this assignment, so the callback is in place whichever method runs first.
            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate

            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/"), HttpWebRequest)

            xmlHttpRequest.Method = "GET"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            ' Each request method sends this same set of API version, app id, username and
            ' password headers.
            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            ' Using closes the response when the block is left, including through the Return
            ' inside it.
            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            ' ContentLength is -1 when the server sends no length header, which also takes the ""
            ' branch.
            If xmlResponse.ContentLength > 0 Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument
                xmlResult.LoadXml(xmlstream.ReadToEnd)
                ' The XPath is relative to the document, so the root element must be response;
                ' when there are several accounts only the first is used.
                Return xmlResult.SelectNodes("response/accounts/account/accountId").Item(0).InnerXml
            Else
                ' "" rather than Nothing marks a response without a positive length; callers then
                ' build paths with an empty account segment.
                Return ""
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.GetAccountId - Error: " & ex.Message)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Same pattern as GetAccountId, run on the client folders under AccountId, and returns the
    ''' first clientFolderId. This method has no Try, so network and parse errors reach the caller,
    ''' where SendEmail, returnMessageList and Main catch them.
    ''' </summary>
    Public Function getClientFolderId(ByVal AccountId As String) As String

        Dim xmlHttpRequest As HttpWebRequest
        Dim xmlstream As StreamReader
        Dim xmlResult As XmlDocument

        ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
        ' AccountId is concatenated into the path as it is; an empty or Nothing id gives a path
        ' with an empty segment.
        xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/"), HttpWebRequest)

        xmlHttpRequest.Method = "GET"
        xmlHttpRequest.Accept = "text/xml"
        xmlHttpRequest.ContentType = "text/xml"
        xmlHttpRequest.Headers.Add("API-Version", "2.0")
        xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
        xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
        xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

        Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
        If xmlResponse.ContentLength > 0 Then

            xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
            xmlResult = New XmlDocument
            xmlResult.LoadXml(xmlstream.ReadToEnd)
            Return xmlResult.SelectNodes("response/clientfolders/clientfolder/clientFolderId").Item(0).InnerXml
        Else
            Return ""
        End If
        End Using
    End Function

    ''' <summary>
    ''' POSTs one list that uses ListName as both name and description, has the owner notice and
    ''' welcome sends turned off, and uses MessageId as its welcome message. Returns the new listId,
    ''' "" when the response has no positive length, or Nothing on error.
    ''' </summary>
    Public Function CreateList(ByVal AccountId As String, ByVal ClientFolderId As String, ByVal MessageId As String, ByVal ListName As String) As String

        Try


            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate


            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/lists/"), HttpWebRequest)

            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String = "<lists><list>"
            val = val & "<name>" & ListName & "</name>"
            val = val & "<description>" & ListName & "</description>"
            val = val & "<emailOwnerOnChange>0</emailOwnerOnChange>"
            val = val & "<welcomeOnManualAdd>0</welcomeOnManualAdd>"
            val = val & "<welcomeOnSignupAdd>0</welcomeOnSignupAdd>"
            val = val & "<welcomeMessageId>" & MessageId & "</welcomeMessageId>"
            val = val & "</list></lists>"
            ' The declared length is the UTF-8 byte count, so it matches the bytes written below
            ' even for non-ASCII names. For example, a five-character name with one two-byte
            ' character adds six bytes.
            xmlHttpRequest.ContentLength = Encoding.UTF8.GetByteCount(val)
            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            ' ContentLength has to be set before the request stream is opened, and the bytes
            ' written must match it for the request to complete.
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            ' Each request gets a new cookie container, so no cookies carry over from one call to
            ' another.
            xmlHttpRequest.CookieContainer = New CookieContainer

            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            If xmlResponse.ContentLength > 0 Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument
                xmlResult.LoadXml(xmlstream.ReadToEnd)
                ' The request creates a single list, so the first listId in the response is the
                ' one returned.
                Return xmlResult.SelectNodes("response/lists/list/listId").Item(0).InnerXml
            Else
                Return ""
            End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.CreateList - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' POSTs a campaign with fixed name, sender, postal and tracking settings and returns its
    ''' campaignId; the arguments affect only the resource path, not the body.
    ''' </summary>
    Function CreateCampaign(ByVal AccountId As String, ByVal ClientFolderId As String) As String
        Try

            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate


            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/campaigns/"), HttpWebRequest)


            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String
            val = "<campaigns><campaign>"
            val = val & "<name>Test Test</name>"
            val = val & " <description>Campaign to increase effectiveness of affiliates</description>"
            val = val & " <fromEmail>john.smith@example.com</fromEmail>"
            val = val & " <fromName>John Smith</fromName>"
            val = val & " <forwardToFriend>3</forwardToFriend>"
            val = val & " <clickTrackMode>1</clickTrackMode>"
            val = val & " <subscriptionManagement>1</subscriptionManagement>"
            val = val & " <useAccountAddress>1</useAccountAddress>"
            val = val & " <street>1 Sample Road</street>"
            val = val & " <city>Sampleton</city>"
            val = val & " <zip>AB1 2CD</zip>"
            val = val & " <country>UK</country>"
            val = val & " <archiveByDefault>0</archiveByDefault>"
            val = val & " </campaign></campaigns>"
            ' A character count equals the UTF-8 byte count only while the body is pure ASCII, as
            ' this fixed text is.
            xmlHttpRequest.ContentLength = val.Length

            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            xmlHttpRequest.CookieContainer = New CookieContainer

            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            If xmlResponse.ContentLength > 0 Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument
                xmlResult.LoadXml(xmlstream.ReadToEnd)
                Return xmlResult.SelectNodes("response/campaigns/campaign/campaignId").Item(0).InnerXml
            Else
                Return ""
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.CreateCampaign - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a message of type welcome under CampaignId with a fixed subject and bodies, and
    ''' returns the messageId that CreateList stores as the list's welcome message.
    ''' </summary>
    Private Function CreateWelcomeMessage(ByVal AccountId As String, ByVal ClientFolderId As String, ByVal CampaignId As String) As String

        Try
            'For the welcome message, should be <messageType>welcome</messageType>
            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/messages/"), HttpWebRequest)

            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String
            val = "<messages><message>"
            val = val & " <campaignId>" & CampaignId & "</campaignId>"
            val = val & " <subject>We are inviting speakers!</subject>"
            val = val & " <messageType>welcome</messageType>"
            ' CDATA keeps the HTML tags as text inside the XML request rather than as request
            ' elements.
            val = val & "<htmlBody><![CDATA[<p>Created Automatically from Navigator</p>]]></htmlBody>"
            val = val & "<textBody>Created Automatically frmo Navigator</textBody>"
            val = val & "</message></messages>"
            ' The character count matches the byte count only while CampaignId, like the fixed
            ' text, is ASCII.
            xmlHttpRequest.ContentLength = val.Length

            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            xmlHttpRequest.CookieContainer = New CookieContainer

            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            If xmlResponse.ContentLength > 0 Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument
                xmlResult.LoadXml(xmlstream.ReadToEnd)
                Return xmlResult.SelectNodes("response/messages/message/messageId").Item(0).InnerXml
            Else
                Return ""
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.CreateWelcomeMessage - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' POSTs every item of ContactList in one request and returns the contactIds from the response
    ''' in document order. If the response has fewer ids than contacts, the trailing entries stay
    ''' Nothing; if it has more, indexing throws and the method returns Nothing.
    ''' </summary>
    Public Function CreateContactList(ByVal AccountId As String, ByVal ClientFolderId As String, ByVal ContactList As Collection) As String()
        Try

            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument

            ' An upper bound of Count - 1 gives one slot per contact, and an empty collection
            ' gives a zero-length array.
            Dim NewContactList(ContactList.Count - 1) As String
            ' ii starts at 0, the default for Int32, and always indexes the next free slot.
            Dim ii As Int32

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/contacts/"), HttpWebRequest)

            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String

            val = "<contacts>"
            ' Each item must be an iContact.contact; any other item type throws
            ' InvalidCastException and the method returns Nothing.
            For Each c As iContact.contact In ContactList
                val = val & "<contact>"
                val = val & "<email>" & c.Email & "</email>"
                val = val & "<prefix>" & c.Title & "</prefix>"
                val = val & "<firstName>" & c.FirstName & "</firstName>"
                val = val & "<lastName>" & c.Surname & "</lastName>"
                val = val & "<status>normal</status>"
                val = val & "</contact>"
            Next

            val = val & "</contacts>"
            ' As in CreateList, the UTF-8 byte count keeps the declared length right for names
            ' with non-ASCII characters.
            xmlHttpRequest.ContentLength = Encoding.UTF8.GetByteCount(val)

            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            xmlHttpRequest.CookieContainer = New CookieContainer

            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            If xmlResponse.ContentLength > 0 Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument

                Dim tmpStr As String = xmlstream.ReadToEnd
                xmlResult.LoadXml(tmpStr)
                ' Selects every contactId under the response root, one per contact the server
                ' reports as created.
                Dim xl As Xml.XmlNodeList = xmlResult.SelectNodes("response/contacts/contact/contactId")
                For Each n As Xml.XmlNode In xl
                    NewContactList(ii) = n.InnerText
                    ii = ii + 1
                Next
                xmlstream.Close()
                Return NewContactList
            Else
                ' Here a response without a positive length gives Nothing rather than an empty
                ' array, and a later For Each over Nothing in CreateSubscription throws there and
                ' is caught.
                Return Nothing
            End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.CreateContactList - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' POSTs one subscription per contact id, each pointing at ListId with status normal. The
    ''' response body is not parsed and every path returns Nothing, so success shows only as the
    ''' absence of a diagnostic.
    ''' </summary>
    Private Function CreateSubscription(ByVal AccountId As String, ByVal ClientFolderId As String, ByVal ListId As String, ByVal ContactList() As String) As String()
        Try

            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/subscriptions/"), HttpWebRequest)

            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String

            val = "<subscriptions>"
            ' A Nothing ContactList makes this loop throw, and the Catch returns Nothing without
            ' sending anything.
            For Each c As String In ContactList
                val = val & "<subscription>"
                val = val & "<contactId>" & c & "</contactId>"
                val = val & "<listId>" & ListId & "</listId>"
                val = val & "<status>normal</status>"
                val = val & "</subscription>"
            Next

            val = val & "</subscriptions>"
            ' The character count matches the byte count only while the ids are ASCII.
            xmlHttpRequest.ContentLength = val.Length

            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            xmlHttpRequest.CookieContainer = New CookieContainer

            Using xmlResponse As WebResponse = xmlHttpRequest.GetResponse()
            If xmlResponse.ContentLength > 0 Then

                ' The reader is opened and closed only to release the response stream; nothing is
                ' read from it.
                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlstream.Close()
                Return Nothing
            Else
                Return Nothing
            End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.CreateSubscription - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' GETs the messages of type normal under the folder and turns each message node into a message
    ''' object built from its messageId and subject text.
    ''' </summary>
    Private Function GetMessageList(ByVal AccountId As String, ByVal ClientFolderId As String) As message()

        Try

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate

            Dim u As String
            u = "https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/messages/?messagetype=normal"
            ' The request address is written to the console on every call, including calls made
            ' through returnMessageList.
            Console.WriteLine(u)
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create(u), HttpWebRequest)

            request.Method = "GET"
            request.Accept = "text/xml"
            request.ContentType = "text/xml"

            request.Headers.Add("API-Version", "2.0")
            request.Headers.Add("API-Appid", "YOUR_APP_ID")
            request.Headers.Add("API-Username", "YOUR_API_USERNAME")
            request.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim response As HttpWebResponse = Nothing
            ' retval stays Nothing when the response has no message nodes, so callers get the same
            ' Nothing for no messages as for an error.
            Dim retval As message() = Nothing
            Dim istr As Integer

            response = CType(request.GetResponse(), HttpWebResponse)
            Using response

            If request.HaveResponse AndAlso response IsNot Nothing Then
                Dim sr As StreamReader = New StreamReader(response.GetResponseStream())

                Dim xmlResult As XmlDocument
                Dim messages As XmlNodeList

                xmlResult = New XmlDocument
                xmlResult.LoadXml(sr.ReadToEnd)
                messages = xmlResult.SelectNodes("response/messages/message")
                For Each node As XmlNode In messages
                    ' ReDim Preserve grows the array by one per node and keeps the earlier
                    ' entries; after three nodes retval holds indexes 0 to 2.
                    ReDim Preserve retval(istr)
                    retval(istr) = New iContact.message
                    ' A node without messageId or subject makes (0) return Nothing, so InnerText
                    ' throws and the whole result becomes Nothing.
                    retval(istr).MessageId = node.SelectNodes("messageId")(0).InnerText
                    retval(istr).Description = node.SelectNodes("subject")(0).InnerText
                    istr = istr + 1
                Next
                sr.Close()
                Return retval
            Else
                Return Nothing
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.GetMessageList - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' POSTs a send of MessageId to the list ListId and returns the first sendId in the response,
    ''' or Nothing on any error, including a response without a sendId node.
    ''' </summary>
    Private Function SendMessage(ByVal AccountId As String, ByVal ClientFolderId As String, ByVal MessageId As String, ByVal ListId As String) As String

        Try

            Dim xmlHttpRequest As HttpWebRequest
            Dim toPostData() As Byte
            Dim xmlstream As StreamReader
            Dim xmlResult As XmlDocument

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
            xmlHttpRequest = CType(HttpWebRequest.Create("https://app.sandbox.icontact.com/icp/a/" & AccountId & "/c/" & ClientFolderId & "/sends/"), HttpWebRequest)

            xmlHttpRequest.Method = "POST"
            xmlHttpRequest.Accept = "text/xml"
            xmlHttpRequest.ContentType = "text/xml"

            xmlHttpRequest.Headers.Add("API-Version", "2.0")
            xmlHttpRequest.Headers.Add("API-Appid", "YOUR_APP_ID")
            xmlHttpRequest.Headers.Add("API-Username", "YOUR_API_USERNAME")
            xmlHttpRequest.Headers.Add("API-Password", "YOUR_API_PASSWORD")

            Dim val As String
            val = "<sends><send>"
            val = val & " <messageId>" & MessageId & "</messageId>"
            ' Only the one list id passed in is placed in includeListIds.
            val = val & " <includeListIds>" & ListId & "</includeListIds>"
            val = val & "</send></sends>"

            ' The character count matches the byte count only while both ids are ASCII.
            xmlHttpRequest.ContentLength = val.Length

            toPostData = Encoding.UTF8.GetBytes(val)
            Dim Stream As Stream
            Stream = xmlHttpRequest.GetRequestStream()
            Stream.Write(toPostData, 0, toPostData.Length)
            Stream.Flush()
            Stream.Close()

            xmlHttpRequest.CookieContainer = New CookieContainer
            Dim response As HttpWebResponse

            response = CType(xmlHttpRequest.GetResponse(), HttpWebResponse)
            Using response

            If xmlHttpRequest.HaveResponse AndAlso response IsNot Nothing Then

                xmlstream = New StreamReader(xmlHttpRequest.GetResponse.GetResponseStream)
                xmlResult = New XmlDocument
                xmlResult.LoadXml(xmlstream.ReadToEnd)
                ' Relative XPath again, so the response root must be response, and only the first
                ' send is returned.
                Return xmlResult.SelectNodes("response/sends/send/sendId").Item(0).InnerXml
            Else
                Return ""
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.iContact.SendMessage - Error: " & ex.Message)
            Return Nothing

        End Try
    End Function



    ''' <summary>
    ''' The callback every request method installs through ServicePointManager. It accepts the
    ''' server certificate only when SslPolicyErrors is None, so a name mismatch, a chain error or a
    ''' missing certificate each reject the connection. The request then throws, and the calling
    ''' method's Catch turns that into Nothing or passes it on.
    ''' </summary>
    Public Function ValidateRemoteCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal policyErrors As SslPolicyErrors) As Boolean
        Try
            ' Return true if cert is OK
            Return policyErrors = SslPolicyErrors.None
        Catch ex As Exception
            ' Returning False on an unexpected error rejects the certificate, so the connection
            ' does not proceed.
            WriteDiagnostics("JalriTo.iContact.ValidateRemoteCertificate - Error: " & ex.Message)
            Return False
        End Try

    End Function

End Class
