' A test form that seeds fixed customer, vehicle and procedure records in the dms data store, then
' runs one of four contact methods chosen by the procedure code: SMS, email, letter or telephone.
' Each method first calls BaseParams, which fetches the base parameters from the server and
' rebuilds the shared _actionList. The SMS, email and letter methods then turn the seeded records
' into a VM-delimited string with RawDataItem and wrap it in a MimetoDataItem, and every step is
' reported to txtInfo through AppendInfo. Letters go either through the DocMail mailing API or to
' local printing through WordMerge, depending on the licence and CheckBox1. Each handler catches
' its own exceptions and writes them to diagnostics. Failed checks show a message box and stop
' that method.
Imports System.Text
Imports System.IO
Imports Navigator.Core.Common.Helpers
Imports EvlaTo
Imports DorleVo

''' <summary>
''' The parent procedures layer for the settings manager
''' </summary>
''' <remarks></remarks>
Public Class frmMimetoMain

#Region "Declarations"
    ''' <summary>
    ''' Labels indexed by procedure code minus one, so their order must match the Select in
    ''' DmsButton1_Click. For example, code "1" gives index 0, SMS, and code "4" gives index 3,
    ''' Telephone.
    ''' </summary>
    Private _methodlist As String() = New String() {"SMS", "Email", "Letter", "Telephone"}
    'C2M Override
    Private _actionList As ActionList
    ''' <summary>
    ''' Used only as the &lt;&lt;StaffName&gt;&gt; substitution in CreateSmsMessage when the
    ''' logged-on staff number is 1. It starts as an empty string, so in that case the bookmark is
    ''' replaced with nothing.
    ''' </summary>
    Private _companyName As String = String.Empty
    ''' <summary>
    ''' Set by SendSms from its comma-separated bookmark list. CreateSmsMessage uses only its length
    ''' as the loop bound, so SendSms must fill it before calling CreateSmsMessage, or the loop
    ''' throws and the message text ends up empty.
    ''' </summary>
    Private _smsFields As String()

#End Region

    ''' <summary>
    ''' InitializeComponent must run before the Load handler touches txtInfo or CheckBox1.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Form Control"


    ''' <summary>
    ''' Executes on load, making sure that particular controls are hidden
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmMimetoMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears the output box and seeds the test records. CheckBox1 is enabled only when the
        ' DocMail licence is present, and otherwise it is left as it was.
        Try
            txtInfo.Text = String.Empty
            txtInfo.BorderStyle = BorderStyle.FixedSingle
            ' Every send method reads the customer, vehicle and procedure records seeded here, so
            ' this must run before any test button is used.
            GenerateTestData()

            If dms.hasLicence("DocMail") Then
                CheckBox1.Enabled = True
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.frmMimetoMain_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        Try
            ' The label lookup runs before the Select. A procedure value that does not convert to
            ' 1 through 4 therefore throws here and is logged, without reaching the Case Else
            ' message below.
            txtInfo.Text = "Begin " & _methodlist(CInt(dms.Data("procedure", 1, 0, 0)) - 1)

            ' Compares the procedure code as text, so "1" to "4" dispatch to SMS, email, letter
            ' and telephone in the same order as _methodlist.
            Select Case dms.Data("procedure", 1, 0, 0)
                Case "1"
                    SendSms()

                Case "2"
                    SendEmail()

                Case "3"
                    ProcessLetter()

                Case "4"
                    TelephoneCall()

                Case Else
                    dms.DmsMsgbox("Please select a method from the drop-down box", MsgBoxStyle.Information, "Select Method")

            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.DmsButton1_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Generates test data for user recognition
    ''' at this level only.  Customer and vehicle details
    ''' effectively provide the context for the user identification
    ''' of this function
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GenerateTestData()
        Try

            ' Attribute positions matter because RawDataItem, SendSms and ProcessLetter read these
            ' exact slots. Customer 5 is the mobile number that SendSms requires, customer 2 and 3
            ' are the names ProcessLetter checks, and customer 7 holds the address with one line
            ' per sub-position from 1 to 4.
            With dms
                ' Customer data
                .Data("customer", 1, 0, 0) = "Mr"
                .Data("customer", 2, 0, 0) = "Alex"
                .Data("customer", 3, 0, 0) = "Carter"
                .Data("customer", 4, 0, 0) = "01632960000"
                .Data("customer", 5, 0, 0) = "07700900000"
                .Data("customer", 6, 0, 0) = "alex.carter@autosuite.example"
                .Data("customer", 7, 1, 0) = "Example Motor Group Ltd"
                .Data("customer", 7, 2, 0) = "1 Sample Road"
                .Data("customer", 7, 3, 0) = "Anytown"
                .Data("customer", 7, 4, 0) = "AB12CD"

                ' vehicle data
                .Data("vehicle", 1, 0, 0) = "YS62AZZ"
                .Data("vehicle", 2, 0, 0) = "Renault"
                .Data("vehicle", 3, 0, 0) = "Megane Coupe TomTom VVT110"
                ' Vehicle 4 is the follow-up code. RawDataItem, SendEmail and SendSms map 2 to 5
                ' to specific types and anything else, including this "1", to Service, while the
                ' letter paths accept 1 for Service, 2 for MOT and 3 for VHC.
                .Data("vehicle", 4, 0, 0) = "1"
                .Data("vehicle", 5, 0, 0) = "Black"

                ' Procedure
                .Data("procedure", 1, 0, 0) = "1"
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.GenerateTestData - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the base global parameters for the MIMETO system which
    ''' are stored at consolidated level.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BaseParams()
        Try
            With dms

                ' Creates the argument and result records for the server call. acmargs carries the
                ' branch number in attribute 1 and the company number in attribute 2.
                .CreateRecordOnly("acmpars")
                .CreateRecordOnly("acmargs")
                .Data("acmargs", 1, 0, 0) = CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo)
                .Data("acmargs", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.CompanyNo
                ' The server program's reply is stored as the whole acmpars record. RawDataItem
                ' later copies attributes 1 and 2 of it into the test record.
                .record("acmpars") = .CallProg("WIN.MIMETO.GET.BASE.PARAMS", .record("acmargs"))

                ' C2M Override
                _actionList = New ActionList(.record("acmpars").StringVal)
                ' ActionList is rebuilt from the reply's string form on every call, so a test run
                ' after a server-side settings change sees the new values. The logged-on user is
                ' attached only when the parsed list has none. If any step throws, the error is
                ' logged and _actionList keeps its previous value, which is Nothing on the first
                ' run.
                If IsNothing(_actionList.DmsUser) Then
                    _actionList.DmsUser = TalvoTia.frmDmsBase.dmsuser
                End If

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.BaseParams - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the basic information regarding the test set up
    ''' which is common to all tests.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BaseInfo()
    End Sub

    ''' <summary>
    ''' Raw data item to be inserted into text file
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>This is constructed from the values of the
    ''' customer and vehicle at this left.  Fixed for test
    ''' purposes at customer level.</remarks>
    Private Function RawDataItem() As String
        ' Builds one flat record whose fields are separated by VM. Positions are fixed, so
        ' inserting or removing a field shifts every field after it.
        Try

            Dim result As String = String.Empty

            Dim VM As String = clsDmsData.VM
            Dim SVM As String = clsDmsData.SVM
            ' The follow-up label comes from the vehicle code: 2 gives MOT, 3 VHC, 4 PMI and 5
            ' VOSA. Any other value, including the seeded "1", gives Service.
            Dim followUp As String = String.Empty

            ' establish follow up type
            Select Case dms.Data("vehicle", 4, 0, 0)
                Case "2"
                    followUp = "MOT"
                Case "3"
                    followUp = "VHC"
                Case "4"
                    followUp = "PMI"
                Case "5"
                    followUp = "VOSA"
                Case Else
                    followUp = "Service"
            End Select


            ' Starts with a fixed leading identifier, then the follow-up label, then today's date
            ' formatted by ToShortDateString in the current culture.
            result = "12345" & VM & followUp & VM
            result = result & Date.Now.ToShortDateString & VM
            ' Base parameter values may themselves contain VM separators. Replacing them with SVM
            ' keeps each value inside one field so later positions do not move. For example, A VM
            ' B becomes A SVM B.
            result = result & dms.Data("acmpars", 1, 0, 0).Replace(VM, SVM) & VM
            result = result & dms.Data("acmpars", 2, 0, 0).Replace(VM, SVM) & VM

            ' Procedure data
            result = result & dms.Data("procedure", 1, 0, 0) & VM

            ' last invoice date
            result = result & Date.Now.AddDays(-1).ToShortDateString & VM

            ' last invoice number
            result = result & VM

            ' order number
            result = result & VM

            ' Customer number
            result = result & VM

            ' Customer data
            ' The following is the customer data in layout as per CustomerDetails.aspx
            result = result & "12345" & VM                       ' This one isn't on the Customer Details...
            ' Customer block: title, forename, surname, email, address sub-positions 1 to 5, then
            ' the telephone numbers. Sub-position 5 is not seeded, so that field is empty in the
            ' test record.
            result = result & dms.Data("customer", 1, 0, 0) & VM
            result = result & dms.Data("customer", 2, 0, 0) & VM        ' Forname
            result = result & dms.Data("customer", 3, 0, 0) & VM        ' Surname
            result = result & dms.Data("customer", 6, 0, 0) & VM        ' email
            result = result & dms.Data("customer", 7, 1, 0) & VM        ' Address1
            result = result & dms.Data("customer", 7, 2, 0) & VM        ' Address2 (City)
            result = result & dms.Data("customer", 7, 3, 0) & VM        ' Address3 (County)
            result = result & dms.Data("customer", 7, 4, 0) & VM        ' Postcode
            result = result & dms.Data("customer", 7, 5, 0) & VM        ' Country not set
            result = result & dms.Data("customer", 4, 0, 0) & VM        ' Home Telephone

            ' Customer attribute 4 is written again for the work telephone, so the home and work
            ' fields carry the same value.
            result = result & dms.Data("customer", 4, 0, 0) & VM        ' Work Telephone
            result = result & dms.Data("customer", 5, 0, 0) & VM        ' Mobile Telepohne
            result = result & dms.Data("vehicle", 1, 0, 0) & VM        ' Registration Mark
            ' These literal dates are fixed in day/month/year order whatever the culture, unlike
            ' the computed dates, which follow ToShortDateString.
            result = result & "21/12/2014" & VM        ' Registration Date (uk format)
            result = result & dms.Data("vehicle", 2, 0, 0) & VM        ' Make
            result = result & dms.Data("vehicle", 3, 0, 0) & VM        ' Model
            result = result & "XZ1234567890987654321" & VM        ' Derivative (not set)
            result = result & "01/09/2014" & VM        ' First Regulation Date (UK frmt)
            result = result & "18500" & VM        ' Latest Mileage
            result = result & "1.1.5.12.1.12" & VM        ' Vehicle ID
            ' This field holds the raw follow-up code, not the label chosen by the Select above.
            result = result & dms.Data("vehicle", 4, 0, 0) & VM     ' Follow up type - MOT/Service/VHC

            ' Dates are offsets from today, so the record differs each day: last service is
            ' yesterday, next service is in 12 days and next MOT is in 6 days.
            result = result & Date.Now.AddDays(-1).ToShortDateString & VM        ' Service Date (last)
            result = result & Date.Now.AddDays(12).ToShortDateString & VM        ' Next Service Date
            result = result & Date.Now.AddDays(6).ToShortDateString & VM        ' Next MOT date

            result = result & "XZ1234567890987654321" & VM        ' Dealer Vehicle Stock Number
            result = result & "996633" & VM        ' Fleet Number
            result = result & dms.Data("vehicle", 5, 0, 0) & VM        ' colour
            result = result & "Sports" & VM        ' Classification
            result = result & "1598" & VM        ' Engine Capacity
            result = result & "Petrol" & VM        ' Fuel Type
            result = result & "Manual" & VM        ' Transmission Type
            result = result & "5 Door" & VM        ' Body Style
            result = result & "2012" & VM        ' Model Year
            ' Further history dates are 60, 30 and 10 days back for last service, MOT and vehicle
            ' check.
            result = result & Date.Now.AddDays(-60).ToShortDateString & VM        ' Last Service
            result = result & Date.Now.AddDays(-30).ToShortDateString & VM        ' Last MOT
            ' The last field has no trailing VM, so the record holds one fewer separator than it
            ' has fields.
            result = result & Date.Now.AddDays(-10).ToShortDateString        ' Last VHC Check

            Return result
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RawDataItem - Error: " & ex.Message)
            ' On failure the callers receive Nothing and pass it directly to the MimetoDataItem
            ' constructor.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the email test as a chain of checks, each of which reports a problem and exits: the E
    ''' action must be active, the sender needs an address, the service login must authenticate, the
    ''' follow-up slot must have a group ID, the branch settings must be valid and the recipient
    ''' address must be present. Only then is one transactional email sent.
    ''' </summary>
    Private Sub SendEmail()
        Try
            Dim rawData As String = String.Empty
            Dim mimetoData As MimetoDataItem
            Dim followuptype As String = String.Empty
            Dim jangoMailPosition As Integer = 0

            ' jangoMailPosition picks the slot in the branch's group list: 1 Service, 2 MOT, 3
            ' VHC, 4 PMI and 5 VOSA. The seeded code "1" falls to Case Else and uses slot 1.
            Dim JangoFollowUp As String = dms.Data("vehicle", 4, 0, 0)
            Select Case JangoFollowUp
                Case "2"
                    followuptype = "MOT"
                    jangoMailPosition = 2
                Case "3"
                    followuptype = "VHC"
                    jangoMailPosition = 3
                Case "4"
                    followuptype = "PMI"
                    jangoMailPosition = 4
                Case 5
                    followuptype = "VOSA"
                    jangoMailPosition = 5
                Case Else
                    followuptype = "Service"
                    jangoMailPosition = 1
            End Select

            ' BaseParams must run before the Action lookup below, because it is what builds
            ' _actionList.
            AppendInfo()
            BaseParams()
            BaseInfo()
            AppendInfo()
            If _actionList.Action("E").Active Then
                AppendInfo("Contact Method EMAIL IS Active")
            Else
                AppendInfo("Contact Method EMAIL is NOT Active")
                Exit Sub
            End If

            ' The logged-on user's address becomes the sender later on, so an empty one stops the
            ' test before any remote call is made.
            If dmsuser.Email = "" Then
                dms.DmsMsgbox("You are logged on as " & dmsuser.StaffName & " but this login does not have an associated email address. " & "Please use the staff record maintenance screen to assign a valid email address.", MsgBoxStyle.Critical, "User Setup")
                Exit Sub
            End If

            AppendInfo()
            AppendInfo("Checking Jangomail User Credentials:")
            AppendInfo("Username : " & _actionList.JangomailUserName)
            ' Shows only whether a password is set; a non-empty password is printed as asterisks.
            AppendInfo("Password : " & If(String.IsNullOrEmpty(_actionList.JangomailPassword), String.Empty, "********"))
            AppendInfo("UserID   : " & _actionList.JangomailUserNumber)

            Dim jmresult As JangoMailAuthenticatedUser
            ' Connection failures are caught here on their own so the user sees a message box, not
            ' just a diagnostics entry. jmresult is read only after this block completes.
            Try

                Dim objJangoMail As New JangoMailBaseClass(_actionList.JangomailUserName, _actionList.JangomailPassword)
                jmresult = objJangoMail.AuthenticateUser()

            Catch

                dms.DmsMsgbox("There was a problem connecting with the remote email server, please check Jangomail via the Web Portal.", MsgBoxStyle.Exclamation, "Remote Email Server Error")
                Exit Sub

            End Try

            If Not jmresult.Success Then
                dms.DmsMsgbox("There was a problem connecting with the remote email server, please check Jangomail via the Web Portal", MsgBoxStyle.Exclamation, "Remote Email Server Error")
                Exit Sub
            End If

            ' Reads the group ID at jangoMailPosition for the branch. An empty slot means no
            ' transaction group is configured for this follow-up type.
            If New JangoMailConfig(dmsuser.BranchNo).groupID(jangoMailPosition) = String.Empty Then
                dms.DmsMsgbox("There is no transaction id assigned for " & followuptype, MsgBoxStyle.Exclamation, "Missing Trans Id")
                Exit Sub
            End If

            Dim jm As New JangoMail(dmsuser.BranchNo)

            ' jm.valid tells whether the branch's email settings could be loaded, and lastError
            ' carries the reason into the message.
            If Not jm.valid Then
                AppendInfo("Invalid JangoMail Settings in FL80 EMAIL.CATEGORIES." & dmsuser.BranchNo)
                dms.DmsMsgbox("Error obtaining EMAIL.CATEGORIES." & dmsuser.BranchNo & " from FL80 " & Environment.NewLine & Environment.NewLine & "Error = " & jm.lastError, MsgBoxStyle.Critical, "Invalid Jangomial Settings")
                Exit Sub
            End If

            AppendInfo()
            AppendInfo("Getting Jangmail Options...")
            ' Copies the sending options from _actionList, casting the stored priority and
            ' encoding values to the option types' own enumerations.
            Dim jangoMailOptions As JangomailTransactionalEmailOptions = New JangomailTransactionalEmailOptions()
            With jangoMailOptions
                .priority = CType(_actionList.JangomailEmailPriority, JangomailTransactionalEmailOptions.Priorities)
                .encoding = CType(_actionList.JangomailEmailEncoding, JangomailTransactionalEmailOptions.EmailEncodings)
                .bcc = _actionList.JangomailBCCEmailAddress
                .cc = _actionList.JangomailCCEmailAddress
                .replyToAddress = _actionList.JangomailReplyToEmailAddress
                .clickTrack = _actionList.JangomailTrackUrlClicks
                .openTrack = _actionList.JangomailTrackEmailOpened
                .readReceipt = _actionList.JangomailSendReadReceipt

            End With
            AppendInfo()
            ' The logging of options is wrapped in its own Try so a failure formatting any value
            ' does not stop the send.
            Try

                AppendInfo("Jangomail BCC = " & jangoMailOptions.bcc)
                AppendInfo("Jangomail CC  = " & jangoMailOptions.cc)
                AppendInfo("Jangomail ReplyTo = " & jangoMailOptions.replyToAddress)
                AppendInfo("Jangomail ClickTracks = " & jangoMailOptions.clickTrack.ToString)
                AppendInfo("Jangomail OpenTracks = " & jangoMailOptions.openTrack.ToString)
                AppendInfo("Jangomail ReadRecipt = " & jangoMailOptions.readReceipt.ToString)

            Catch

            End Try

            ' Preparation of transactional email object is via MimetoDataItem which will take care
            ' of substitutions in HTML or PlainText

            ' Create a recipient data item
            rawData = RawDataItem()

            ' Create new instance containing raw data item
            ' and efectively replacing VM with MIMETO.VM7
            mimetoData = New MimetoDataItem(rawData, dmsuser.BranchNo)

            ' ensure there is an email address
            If mimetoData.CustomerEmailAddress.Trim = String.Empty Then
                ' MimetoDataItem reads the address back out of the raw record, so this checks the
                ' parsed value rather than the seeded one.
                dms.DmsMsgbox("Please ensure that email address field is populated", MsgBoxStyle.Information, "Missing Email Address")
                Exit Sub
            End If

            ' An address that ends with neither of two expected domain suffixes, compared in upper
            ' case, asks for confirmation. Answering No stops the send.
            If Not mimetoData.CustomerEmailAddress.ToUpper.EndsWith("MOTORSOFT.EXAMPLE") And Not mimetoData.CustomerEmailAddress.ToUpper.EndsWith("AUTOSUITE.EXAMPLE") Then
                If dms.DmsMsgbox("Are you sure about the email address, it doesn't seem to belong to Navigator", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirm Email") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            ' The transaction group is chosen by the data item's job code and is linked back to
            ' _actionList through ParentActionList.
            Dim contactGroup As JangoMailTransactionGroup = _actionList.JangoMailTransGroup(mimetoData.JobCode)
            contactGroup.ParentActionList = _actionList

            AppendInfo()
            AppendInfo("Creating email recipient...")
            Dim jangomail_recipient As DmsJangoMailRecipient = New DmsJangoMailRecipient(mimetoData.CustomerFirstName & " " & mimetoData.CustomerSurname, mimetoData.CustomerEmailAddress)

            AppendInfo("Creating sender...")
            Dim jangomail_sender As DmsJangoMailSender = New DmsJangoMailSender(dmsuser.StaffName, dmsuser.Email)


            ' Uses the group's own ID when the group is online, and otherwise the group's default
            ' transactional ID.
            If Not IsNothing(jangoMailOptions) Then
                If contactGroup.IsOnline Then
                    jangoMailOptions.groupId = contactGroup.ID
                Else
                    jangoMailOptions.groupId = contactGroup.DefaultTransactionalGroupId

                End If

            End If

            ' add the email options
            jangomail_recipient.EmailOptions = jangoMailOptions

            Dim fromname_email() As String = New String() {dmsuser.StaffName, dmsuser.Email}

            If IsNothing(_actionList.DmsUser) Then
                _actionList.DmsUser = dmsuser
            End If

            ' The HTML template number comes from the group. Its merged output is printed before
            ' sending so the substituted fields can be checked by eye.
            Dim template As JangoMailHTMLTemplate = _actionList.GetJangoMailHtmlTemplate(CInt(contactGroup.HtmlTemplateNumber))
            AppendInfo()
            AppendInfo("HTML Template:")
            AppendInfo(template.InsertFieldsHtml(mimetoData))
            AppendInfo()
            AppendInfo("Sending email for reminder type: " & mimetoData.FollowUpType & " ...")
            Try
                ' The job code is passed as text along with an empty string argument. The result's
                ' success flag decides whether the transaction ID and plain-text merge or the
                ' error message is reported.
                Dim resultBack As TransactionalEmailResult = jm.SendTransactionalEmail(jangomail_recipient, CStr(mimetoData.JobCode), CType(jangomail_sender, DmsJangoMailSender), "", template, mimetoData)
                AppendInfo()
                If resultBack.success Then
                    AppendInfo("Email API has returned Success")
                    AppendInfo("Transaction ID = " & resultBack.transcationID)
                    AppendInfo()
                    AppendInfo("Contact would be recorded as:")
                    AppendInfo(template.InsertFieldsPlainText(mimetoData))
                Else
                    AppendInfo("Email API has returned NOT Success")
                    AppendInfo("Error Message = " & resultBack.errorMessage)
                End If
            Catch ex As Exception
                ' Exceptions from the send call are shown to the user. Anything thrown earlier
                ' reaches the outer handler and goes only to diagnostics.
                clsDmsData.DmsMsgbox("An error has occurred within the API call to JangoMail: " & ex.Message)
            End Try

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.SendEmail - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Runs the SMS test. It checks the seeded mobile number, loads base parameters, reports branch
    ''' details and reads the branch template for the reminder type. It then builds the message by
    ''' bookmark substitution and, after confirmation, sends it through a message object loaded by
    ''' name. Unlike the email test, an inactive S action is only reported and does not stop the
    ''' run.
    ''' </summary>
    Private Sub SendSms()

        Try

            Dim smsTemplate As String = String.Empty
            Dim messageTextFields As Object
            Dim TextBoxOptions As SmsTextFields = Nothing
            ' Sixteen bookmarks in a fixed order. CreateSmsMessage assigns values by position 0 to
            ' 15 and replaces the bookmark text from the SmsBookmarks enumeration at the same
            ' index, so the orders must agree.
            Dim smsBrandNames As String = "<<CustomerName>>,<<VehicleReg>>,<<VehicleMakeModel>>,<<ReminderType>>,<<StaffName>>,<<StaffEmail>>,<<bookurl>>,<<brname>>,<<brtel>>,<<CustomerTitle>>,<<CustomerForename>>,<<CustomerSurname>>,<<LastInvoiceDate>>,<<VehicleMake>>,<<VehicleModel>>,<<VehicleDerivative>>"
            Dim rawData As String = String.Empty
            Dim mimetoData As MimetoDataItem
            Dim reminderType As String = String.Empty
            ' Same mapping as the email test, so the seeded code "1" reads the Service template.
            Dim JangoFollowUp As String = dms.Data("vehicle", 4, 0, 0)
            Select Case JangoFollowUp
                Case "2"
                    reminderType = "MOT"
                Case "3"
                    reminderType = "VHC"
                Case "4"
                    reminderType = "PMI"
                Case 5
                    reminderType = "VOSA"
                Case Else
                    reminderType = "Service"
            End Select

            ' Reads the seeded record directly, before any data item is built, so a test without a
            ' mobile number stops before any server call.
            If dms.Data("customer", 5, 0, 0) = String.Empty Then
                dms.DmsMsgbox("Please enter a customer mobile number to perform this test!", MsgBoxStyle.Exclamation, "Send SMS")
                Exit Sub
            End If

            ' Parse the SMS fields into a list
            _smsFields = smsBrandNames.Split(New Char() {","c})

            ' Checks for invalid SMS parameters so that a message
            AppendInfo("Checking Base Parameters via WIN.MIMETO.BASE.PARAMS ....")
            BaseParams()

            If IsNothing(_actionList.DmsUser) Then
                _actionList.DmsUser = dmsuser
            End If

            BaseInfo()
            AppendInfo()

            If _actionList.Action("S").Active Then
                AppendInfo("Contact Method SMS IS Active")
            Else
                AppendInfo("Contact Method SMS is NOT Active")
            End If

            AppendInfo()
            AppendInfo("<1> BranchName        = " & _actionList.BranchName)
            AppendInfo("<2> Branch Tel Number = " & _actionList.SmsBranchDepartmentTelephoneNumber)
            AppendInfo()
            ' The template is looked up by the label computed above. CreateSmsMessage reads it
            ' again using the data item's own follow-up type.
            smsTemplate = _actionList.SmsTemplate(reminderType)

            ' Create a recipient data item
            rawData = RawDataItem()

            ' Create new instance containing raw data item
            ' and efectively replacing VM with MIMETO.VM7
            mimetoData = New MimetoDataItem(rawData, dmsuser.BranchNo)

            ' A number that does not start with 07 asks for confirmation. Any answer other than
            ' Yes stops the send.
            If Not mimetoData.CustomerMobileNumber.StartsWith("07") Then
                If dms.DmsMsgbox("Are you sure that " & mimetoData.CustomerMobileNumber & " is a cellphone number", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Mobile Number") <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If

            ' An empty template for this reminder type ends the test with a message instead of
            ' sending.
            If smsTemplate.Length > 0 Then
                ' Loads the message class from DMSDiary.dll by name into an Object. The later
                ' sendsms call is therefore bound at run time, and its name and arguments are not
                ' checked at compile time.
                messageTextFields = New DmsObjects.Functions().LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)

                AppendInfo("Supported Bookmarks:")
                ' Lists each bookmark's text by enumeration index, using _smsFields only for the
                ' count.
                For t = 0 To _smsFields.Length - 1
                    AppendInfo(TextBoxOptions.SmsBookmark(CType(t, SmsTextFields.SmsBookmarks)))
                Next t

                ' The next step will need to be performed by the panel object
                ' and compatible template handling ?.
                '
                AppendInfo()
                AppendInfo("Performing field substitution...")

                ' substitutes the fields in the template
                CreateSmsMessage(mimetoData, TextBoxOptions)

                ' CreateSmsMessage has written the substituted text into SmsMsgText through its
                ' ByRef parameter. VM separators are shown as line breaks here but are sent
                ' unchanged.
                AppendInfo("Result of substitution: ")
                AppendInfo(mimetoData.SmsMsgText.Replace(clsDmsData.VM, Environment.NewLine))

                If dms.DmsMsgbox("Are you ready to send this message", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirm Send") = MsgBoxResult.Yes Then
                    AppendInfo("Sending message...")
                    ' Passes the trimmed mobile number, the customer number, the message text and
                    ' True as the final argument.
                    messageTextFields.sendsms(Trim(mimetoData.CustomerMobileNumber), mimetoData.CustomerNumber, mimetoData.SmsMsgText, True)
                End If


            Else
                dms.DmsMsgbox("You need to add a message template to this branch", MsgBoxStyle.Information, "SMS Template")
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.SendSms - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ProcessLetter()
        Try

            ' A record is rejected only when all three address lines are empty, because the tests
            ' are joined with And; one non-empty line is enough.
            If dms.Data("customer", 7, 1, 0) = String.Empty And dms.Data("customer", 7, 2, 0) = String.Empty And dms.Data("customer", 7, 3, 0) = String.Empty Then
                dms.DmsMsgbox("Please ensure that a valid customer address is present", MsgBoxStyle.Information, "Customer Details")
                Exit Sub
            End If

            ' Joined with Or, so an empty forename or an empty surname is enough to reject the
            ' test data.
            If dms.Data("customer", 2, 0, 0) = String.Empty Or dms.Data("customer", 3, 0, 0) = String.Empty Then
                dms.DmsMsgbox("Please check the customer details ensuring that you provide some test data", MsgBoxStyle.Information, "Customer Details")
                Exit Sub
            End If

            ' With the DocMail licence, CheckBox1 decides the route: checked prints locally and
            ' unchecked uses the mailing API. Without the licence, letters always go to local
            ' printing.
            If dms.hasLicence("DocMail") Then
                AppendInfo()
                If CheckBox1.Checked Then

                    AppendInfo("FL80 LICENCED.PRODUCTS allows for 'DocMail', but you have selected NOT to use Click2Mail")

                    PrintLetter()
                Else

                    AppendInfo("Click2Mail is licenced, ref FL80 LICENCED.PRODUCTS")
                    PerformClick2Mail()

                End If
            Else
                AppendInfo()
                AppendInfo("FL80 LICENCED.PRODUCTS does not contain 'DocMail'")
                AppendInfo("Routing letters through WordMerge - Local Printer")
                PrintLetter()

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.ProcessLetter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one test letter through the mailing API in a fixed order. It loads parameters, locates
    ''' the templates for each follow-up type, checks the account and collects options from a
    ''' dialog. It then writes a one-row CSV, creates the mailing, adds the template and list, gets
    ''' a price, submits and fetches a proof. Later API calls take the mailing's GUID, so each step
    ''' must succeed before the next.
    ''' </summary>
    Private Sub PerformClick2Mail()
        Try

            AppendInfo("Begin Click-2-Mail Process")
            Dim rawData As String = String.Empty
            Dim mimetoData As MimetoDataItem
            Dim serviceExists As Boolean = False
            Dim mOTExists As Boolean = False
            Dim vHCExists As Boolean = False
            Dim testClick2Mail As ClickToMailV2
            Dim maxSpend As Double = 0.0
            Dim accountBalance As Double = 0.0
            Dim customerFullName As String = String.Empty
            Dim csvMailingList As ArrayList = New ArrayList()
            Dim addressLines As ArrayList = New ArrayList()
            Dim salutation As ArrayList = New ArrayList()
            Dim felicitation As ArrayList = New ArrayList()
            Dim vehicleReg As ArrayList = New ArrayList()
            Dim vehicleMake As ArrayList = New ArrayList()
            Dim vehicleModel As ArrayList = New ArrayList()
            Dim templateFullPath As String = String.Empty
            Dim templateFileName As String = String.Empty
            Dim MOTfullPath As String = String.Empty
            Dim VHCfullPath As String = String.Empty
            Dim Servicefullpath As String = String.Empty
            Dim MOTtemplateFileName As String = String.Empty
            Dim VHCtemplateFileName As String = String.Empty
            Dim Servicetemplatefilename As String = String.Empty

            AppendInfo("Checking Base Parameters via WIN.MIMETO.BASE.PARAMS ....")
            ' BaseParams fills _actionList, which supplies the template folders and maximum spend
            ' read below.
            BaseParams()
            BaseInfo()

            ' Create a recipient data item
            rawData = RawDataItem()

            ' Create new instance containing raw data item
            ' and efectively replacing VM with MIMETO.VM7
            mimetoData = New MimetoDataItem(rawData, dmsuser.BranchNo)

            ' Doent want to be performing transactions via teh API unless 
            ' you need to, either to save a premature fault; ensure that if 
            ' it is required it has been called through some consideration.

            AppendInfo()
            ' An inactive L action is only reported; the Click2Mail run continues either way.
            If _actionList.Action("L").Active Then
                AppendInfo("Contact Method LETTERS IS Active")
            Else
                AppendInfo("Contact Method LETTERS is NOT Active")
            End If

            ' get the letter template names from FL80
            With dms
                ' In the letterparams reply, each value of attribute 1 is matched against
                ' follow-up keywords and is used as the template name. The value of attribute 2 at
                ' the same position is joined to a folder to form the file path.
                .CreateRecordOnly("targs")
                .CreateRecordOnly("letterparams")
                .Data("targs", 1, 0, 0) = CStr(dmsuser.BranchNo)
                .record("letterparams") = .CallProg("WIN.DOCMAIL.GET.LETTERNAME", .record("targs"))

                ' alternative, get docmail params which have a configurable initial
                ' directory for the location of click-2-mail templates
                .CreateRecordOnly("docmailparams")
                ' The docmailparams call takes a placeholder argument record. Attributes 3 and 4
                ' of its reply are read later as the upline email and name.
                .CreateRecordOnly("dummy")
                .Data("dummy", 1, 0, 0) = "dum"
                .record("docmailparams") = .CallProg("WIN.DOCMAIL.PARAMS", .record("dummy"))
            End With


            ' Obtain the maximum spend allowable for testing
            ' or 0 to indicate unlimited spend
            AppendInfo()
            AppendInfo("Parsing Max Spend into numeric Pounds and Pence value...")

            ' C2M Override
            maxSpend = Double.Parse(_actionList.CtmMaxSpend)
            ' maxSpend was parsed with Double.Parse, so non-numeric text throws and ends the
            ' method through the outer handler. Zero or less is reported as unlimited and is still
            ' passed unchanged to SubmitMailing.
            If maxSpend > 0 Then
                AppendInfo("Maximum DocMail spend: £" & maxSpend.ToString("0.00"))
            Else
                AppendInfo("Maximum DocMail spend not set, cfhDocil assumes unlimited subject to sufficient credit")
            End If

            ' Find out whether all of the three templates exist 
            ' by reading directly off the drive
            Dim ctmPath As String = _actionList.CtmServerTemplateFolder
            Dim lpdPath As String = _actionList.LocalPrintingServerTemplateFolder
            ' Both folders get a trailing backslash so a file name can be appended directly; for
            ' example, templates becomes templates\.
            If Not ctmPath.EndsWith("\") Then ctmPath = ctmPath & "\"
            If Not lpdPath.EndsWith("\") Then lpdPath = lpdPath & "\"

            AppendInfo()
            AppendInfo("Click2Mail Directory: " & ctmPath)
            AppendInfo("Standard Letters Directory: " & lpdPath)

            AppendInfo()
            AppendInfo("Checking that Click2Mail documents exist on the server...")

            ' An empty first value in attribute 1 means no letter parameters were returned.
            ' Otherwise the loop visits each value of attribute 1 from position 1.
            If dms.Data("letterparams", 1, 0, 0) <> "" Then
                For i = 1 To dms.Dcount("letterparams", 1, 0)

                    Dim ctmFullPath As String = ctmPath & dms.Data("letterparams", 2, i, 0)
                    Dim lpdFullPath As String = lpdPath & dms.Data("letterparams", 2, i, 0)

                    ' Later tests override earlier ones, so VHC takes precedence over SERVICE,
                    ' which takes precedence over MOT, and a name with none of the keywords stays
                    ' 1, MOT. For example, SERVICE MOT matches MOT and then SERVICE, and ends as
                    ' 2.
                    Dim identity As Int32 = 1
                    If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("MOT") >= 0 Then identity = 1
                    If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("SERVICE") >= 0 Then identity = 2
                    If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("VHC") >= 0 Then identity = 3

                    Select Case identity
                        Case 2
                            serviceExists = RemoteFileExists(ctmFullPath)
                            Dim otherExists As Boolean = RemoteFileExists(lpdFullPath)
                            ' When several entries map to the same type, the last one processed
                            ' sets the path, name and existence flag.
                            Servicefullpath = ctmFullPath
                            Servicetemplatefilename = dms.Data("letterparams", 1, i, 0)

                        Case 1
                            mOTExists = RemoteFileExists(ctmFullPath)
                            Dim otherExists As Boolean = RemoteFileExists(lpdFullPath)
                            MOTfullPath = ctmFullPath
                            MOTtemplateFileName = dms.Data("letterparams", 1, i, 0)

                        Case 3
                            vHCExists = RemoteFileExists(ctmFullPath)
                            Dim otherExists As Boolean = RemoteFileExists(lpdFullPath)
                            VHCfullPath = ctmFullPath
                            VHCtemplateFileName = dms.Data("letterparams", 1, i, 0)

                    End Select
                Next i
            Else
                dms.DmsMsgbox("Please check the DOCMAIL.PARAMS item in FL80", MsgBoxStyle.Exclamation, "No Click2Mail Params")
                Exit Sub

            End If

            AppendInfo()
            ' All three missing templates are reported, but only the one needed for the current
            ' follow-up code stops the run below.
            If Not serviceExists Then AppendInfo("Unable to find Service Reminder template for Click2Mail")
            If Not mOTExists Then AppendInfo("Unable to find MOT Reminder template for Click2Mail")
            If Not vHCExists Then AppendInfo("Unable to find VHC Reminder template for Click2Mail")

            ' Bale out if no template for this follow up type exists
            Select Case dms.Data("vehicle", 4, 0, 0)
                ' Only codes 1 to 3 are checked here, and the test stops when that code's template
                ' was not found in the Click2Mail folder.
                Case "1"
                    If Not serviceExists Then
                        dms.DmsMsgbox("Unable to continue with Click2Mail, Service template is missing from server", MsgBoxStyle.Exclamation, "Process End")
                        Exit Sub
                    End If

                Case "2"
                    If Not mOTExists Then
                        dms.DmsMsgbox("Unable to continue with Click2Mail, MOT template is missing from server", MsgBoxStyle.Exclamation, "Process End")
                        Exit Sub
                    End If

                Case "3"
                    If Not vHCExists Then
                        dms.DmsMsgbox("Unable to continue with Click2Mail, VHC template is missing from server", MsgBoxStyle.Exclamation, "Process End")
                        Exit Sub
                    End If

            End Select

            ' Create an instance of the API for use within this process
            AppendInfo()
            AppendInfo("Performing DocMail handshake and obtaining balance...")
            Try
                ' The client is built per branch, and its TestMode setting is only reported. Any
                ' failure creating it or reading the balance ends the method; a CTMException also
                ' supplies its own NavigatorMessage.
                testClick2Mail = New ClickToMailV2(dmsuser.BranchNo)

                If testClick2Mail.TestMode Then
                    AppendInfo("Running Click-To-Mail in TEST mode!")
                Else
                    AppendInfo("Running Click-To-Mail in LIVE mode!")
                End If

                accountBalance = testClick2Mail.GetAccountBalance

                AppendInfo("Click2Mail Account Balance: " & "£" & accountBalance.ToString("0.00"))

            Catch cErr As CTMException
                AppendInfo("Unable to query DocMail web interface: " & cErr.NavigatorMessage & " - " & cErr.Message)
                Exit Sub

            Catch ex As Exception
                AppendInfo("General Click2Mail Error: " & ex.Message)
                Exit Sub

            End Try

            ' Create a recipient item within a ctm ready List 
            ' labelled as ID, salutation, address 1....(strictly 5 lines) 
            ' each line X characters wide
            ' drug out first name, title, surname, reg number, make, model, bit clever
            ' block format
            AppendInfo()
            AppendInfo("Building Mail List CSV file...")

            ' Eighteen columns, and the record built below must list its values in this same
            ' order. The fifth address column carries the postcode.
            Dim csvHeader As String = "fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName"


            Dim uplineEmail As String = dms.Data("docmailparams", 3, 0, 0)
            Dim uplineName As String = dms.Data("docmailparams", 4, 0, 0)

            ' Both upline values fall back to the same fixed support address when the docmail
            ' parameters leave them empty.
            If uplineName = "" Then uplineName = "support@autosuite.example"
            If uplineEmail = "" Then uplineEmail = "support@autosuite.example"

            ' The defaults are the MOT names. The Select overrides them for codes 1 and 3, while
            ' code 2 sets only the window title and the template path and name.
            Dim csvFileName As String = "mot.csv"
            Dim ctmDescription As String = "MOT Reminder"
            Dim dmsDescription As String = "MOT Reminder Letter"

            Dim dMF As New frmDocMailProperties
            Select Case dms.Data("vehicle", 4, 0, 0)
                Case "1"
                    ' Service reminder
                    dMF.WindowText = "Click-To-Mail Document Options for Service Reminders"
                    csvFileName = "service.csv"
                    ctmDescription = "Service Reminder"
                    dmsDescription = "Service Reminder Letter"
                    templateFullPath = Servicefullpath
                    templateFileName = Servicetemplatefilename

                Case "2"

                    ' MOT
                    dMF.WindowText = "Click-To-Mail Document Options for MOT Reminders"
                    templateFullPath = MOTfullPath
                    templateFileName = MOTtemplateFileName

                Case "3"
                    dMF.WindowText = "Click-To-Mail Document Options for VHC Reminders"
                    csvFileName = "vhc.csv"
                    ctmDescription = "VHC Reminder"
                    dmsDescription = "VHC Reminder Letter"
                    templateFullPath = VHCfullPath
                    templateFileName = VHCtemplateFileName

            End Select

            ' Declining exits before the options dialog is shown and before any file is written or
            ' any mailing is created.
            If dms.DmsMsgbox("All Click2Mail settings appear to be in order, do you wish to proceed " &
                "with docmail and submit for processing", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Please Confirm Submission") = MsgBoxResult.No Then
                AppendInfo()
                AppendInfo("Cancelling DocMail submission...")
                Exit Sub
            End If

            ' new implementation to allow specifying of document type
            ' and other options
            dMF.ShowDialog()

            Dim ctmValues As String = dMF.Values


            ' Options are copied out of the dialog before it is disposed. The value "default"
            ' becomes A4Letter for the document type and an empty string for the name format, and
            ' an empty font becomes Arial 10.
            Dim documentType As String = dMF.DocumentType
            If documentType = "default" Then documentType = "A4Letter"
            Dim isMonoChrome As Boolean = dMF.IsMonoChrome
            Dim isDuplex As Boolean = dMF.IsDuplex
            Dim deliveryType As String = dMF.DeliveryType
            Dim courierToSelf As Boolean = dMF.CourierToSelf
            Dim despatchDate As Date = dMF.DespatchDate
            Dim despatchASAP As Boolean = dMF.DespatchASAP
            Dim addressNameFormat As String = dMF.AddressNameFormat
            If addressNameFormat = "default" Then addressNameFormat = ""
            Dim addressNamePrefix As String = dMF.AddressNamePrefix
            Dim discountCode As String = dMF.DiscountCode
            Dim addressSectionFont As String = dMF.AddressSectionFont
            If addressSectionFont = "" Then addressSectionFont = "Arial 10"
            Dim addOurAddressToMailing As Boolean = dMF.AddOurAddressToMailing
            dMF.Dispose()
            dMF = Nothing

            ' Use a string builder to create a csv
            ' formatted block of text to upload to store
            ' as a dataset row
            Dim sb As New StringBuilder
            sb.Append(csvHeader)
            ' Values are joined with commas and no quoting, so they must not contain commas or
            ' later columns shift. The felicitation is fixed, the salutation is Dear plus title
            ' and surname, and the service and MOT dates are both today.
            Dim csvRecord As String = Environment.NewLine & mimetoData.CustomerFullName & "," & mimetoData.CustomerTitle & "," & mimetoData.CustomerFirstName & "," & mimetoData.CustomerSurname & "," &
                mimetoData.CustomerAddressLine(1) & "," & mimetoData.CustomerAddressLine(2) & "," & mimetoData.CustomerAddressLine(3) & "," & mimetoData.CustomerAddressLine(4) & "," & mimetoData.CustomerPostCode & "," &
                mimetoData.VehicleRegistrationMark & "," & mimetoData.VehicleMake & "," & mimetoData.VehicleModel & "," & "Regards" & "," & "Dear " & mimetoData.CustomerTitle & " " & mimetoData.CustomerSurname & "," & mimetoData.VehicleRegistrationDate & "," & Date.Now.ToShortDateString & "," & Date.Now.ToShortDateString & "," & dmsuser.StaffName
            sb.Append(csvRecord)

            ' now set up the csv file location
            ' Write temp csv file locally
            AppendInfo()
            ' The CSV goes to the temp documents folder under the per-type name. StreamWriter
            ' overwrites any earlier file with that name.
            Dim csvFilePath As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, csvFileName)
            AppendInfo("Writing CSV file to local drive: " & csvFilePath)
            Try
                Dim sw As New StreamWriter(csvFilePath)
                sw.Write(sb.ToString)
                sw.Close()
            Catch ex As Exception
                dms.DmsMsgbox("An error occurred writing CSV mailing list: " & ex.Message, MsgBoxStyle.Exclamation, "IO Error")
                Exit Sub
            End Try

            ' Master object that is submitted to  DocMail Click-To-Mail system
            ' requires various bits of data to be created, resulting from the 
            ' processing of the head mailing, template, mailing list and options 
            AppendInfo()
            AppendInfo("Creating Mailing object via DocMail API...")

            ' CreateMailing returns the GUID that every later API call in this method takes. A
            ' GUID whose text starts with 000 is treated as a failed call below, and the same test
            ' guards the template and list GUIDs.
            Dim mailingGuid As Guid = testClick2Mail.CreateMailing(documentType,
                ctmDescription,
                "Aftersales Contact Management - " & dmsDescription,
                isMonoChrome,
                isDuplex,
                deliveryType,
                courierToSelf,
                despatchASAP,
                despatchDate,
                addressNamePrefix,
                addressNameFormat,
                discountCode,
                "")

            ' Establish failing point
            If Not IsNothing(mailingGuid) And Not mailingGuid.ToString.StartsWith("000") Then
                AppendInfo()
                AppendInfo("Mail GUID = " & mailingGuid.ToString)

                ' Now add the template
                AppendInfo()
                AppendInfo("Uploading template from server to DocMail...")

                ' Uploads the template from templateFullPath under templateFileName with the
                ' chosen document type and address font. The remaining flags and counts are fixed
                ' values.
                Dim templateGuid As Guid = testClick2Mail.AddTemplate(mailingGuid,
                    ctmDescription,
                    templateFileName,
                    templateFullPath,
                    documentType,
                    True,
                    addressSectionFont,
                    "Document",
                    "",
                    False,
                    False,
                    "",
                    "",
                    False,
                    1,
                    1,
                    "",
                    False)

                If Not IsNothing(templateGuid) And Not templateGuid.ToString.StartsWith("000") Then
                    AppendInfo()
                    AppendInfo("Template GUID = " & templateGuid.ToString)

                    ' Now add the mailing list
                    AppendInfo()
                    AppendInfo("Uploading CSV mailing list to DocMail...")
                    ' The list is uploaded from the local CSV path written above and declared as
                    ' CSV.
                    Dim mailingListGuid As Guid = testClick2Mail.AddMailingList(mailingGuid, csvFileName,
                            csvFilePath, "CSV", True, "", "", "", "")

                    If Not IsNothing(mailingListGuid) And Not mailingListGuid.ToString.StartsWith("000") Then

                        ' if the customer elected to send themselves one as well
                        ' one instance of the API will handle this
                        If addOurAddressToMailing Then
                            ' Adds the sender's own copy to the mailing when the dialog option was
                            ' ticked.
                            testClick2Mail.AddSelfToMailing(mailingGuid)
                        End If

                        ' Do a quotation
                        AppendInfo()
                        AppendInfo("Requesting Price Estimate...")

                        Dim estimatedCost As Double =
                            testClick2Mail.GetPriceEstimate(documentType, isMonoChrome, isDuplex, deliveryType, "C5", "", 1, 1, 1, 0, 0, 0, discountCode)

                        ' A negative estimate signals an error and is reported, but it does not
                        ' stop the submission.
                        If estimatedCost < 0 Then
                            AppendInfo("Error getting estimate: " & testClick2Mail.LastErrorMessage)

                        Else
                            AppendInfo("Price Estimate = " & CStr(estimatedCost))

                        End If

                        ' now submit
                        ' 
                        AppendInfo()
                        ' Submission passes maxSpend, the upline email and name, and a top-up
                        ' setting. The returned status text is checked for ERROR below.
                        AppendInfo("Finally, submitting mailing for processing...")

                        ' submit the mailing 
                        ' Handles preview and actual submission which are identical except for the 
                        ' isPreview parameter returning a success indicator in either case and querying the
                        ' proof file.  (see sample code)
                        Dim result As String = testClick2Mail.SubmitMailing(mailingGuid, True, False, maxSpend,
                                                                            "",
                                                                           "Topup", True, uplineEmail, uplineName, "", "")

                        ' The check is case-insensitive because the text is upper-cased first. On
                        ' an error status, the proof is not requested.
                        If result.ToUpper.IndexOf("ERROR") >= 0 Then
                            dms.DmsMsgbox("Error with DocMail API on submission: " & result)
                        Else
                            AppendInfo()
                            AppendInfo("Status = " & result)

                            AppendInfo()
                            AppendInfo("Requesting Proof File...")
                            ' The proof bytes are saved as ctmproof.pdf in the temp folder and
                            ' opened with the shell's default program only if saving succeeds. The
                            ' form's Closing handler deletes this file.
                            Dim buffer() As Byte = testClick2Mail.GetProofFile(mailingGuid)

                            Dim proofFilePath As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmproof.pdf")
                            If testClick2Mail.SaveFileFromByteArray(buffer, proofFilePath) Then
                                System.Diagnostics.Process.Start(proofFilePath)
                            End If

                            AppendInfo("Click2Mail Completed")
                            ' The CSV is removed after a completed run, and also in each branch
                            ' where a mailing, template or list step fails.
                            RemoveFile(csvFilePath)
                        End If

                    Else
                        ' Reached when the mailing list upload returns no usable GUID. The
                        ' service's last error text is shown.
                        dms.DmsMsgbox("Error with DocMail API: " & testClick2Mail.LastErrorMessage, MsgBoxStyle.Critical, "DocMail API Error")
                        RemoveFile(csvFilePath)
                        Exit Sub

                    End If

                Else
                    dms.DmsMsgbox("Error with DocMail API: " & testClick2Mail.LastErrorMessage, MsgBoxStyle.Critical, "DocMail API Error")
                    RemoveFile(csvFilePath)
                    Exit Sub

                End If

            Else

                dms.DmsMsgbox("Error with DocMail API: " & testClick2Mail.LastErrorMessage, MsgBoxStyle.Critical, "DocMail API Error")
                RemoveFile(csvFilePath)
                Exit Sub

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.PerformClick2Mail - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Logs the path, then deletes the file if it exists. Failures are logged rather than raised,
    ''' so the caller carries on.
    ''' </summary>
    Private Sub RemoveFile(ByVal FilePath As String)
        Try
            AppendInfo()
            AppendInfo("Removing File: " & FilePath)
            If File.Exists(FilePath) Then
                File.Delete(FilePath)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RemoveFile - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the remote path to see whether a file exists
    ''' An exception can only occur if something bad happens with 
    ''' a reasonable section of code.
    ''' </summary>
    ''' <param name="Path"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RemoteFileExists(ByVal Path As String) As Boolean
        Try
            ' A file counts as present only when it reads back with non-zero length. An empty
            ' file, like a read that throws, gives False.
            Return (dms.ReadFile(Path).Length > 0)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RemoteFileExists - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prints one test letter locally. It loads parameters, finds templates in the server letters
    ''' folder by follow-up keyword, picks the one for the seeded code, fills a manualprint record
    ''' by position and passes it to WordMerge.
    ''' </summary>
    Private Sub PrintLetter()

        Try
            AppendInfo()
            AppendInfo("Begin printing of test letter via 'WordMerge'")

            Dim rawData As String = String.Empty
            Dim mimetoData As MimetoDataItem

            AppendInfo("Checking Base Parameters via WIN.MIMETO.BASE.PARAMS ....")
            BaseParams()

            BaseInfo()

            'Create a recipient data item
            rawData = RawDataItem()

            ' Create new instance containing raw data item
            ' and efectively replacing VM with MIMETO.VM7
            mimetoData = New MimetoDataItem(rawData, dmsuser.BranchNo)

            AppendInfo()
            If _actionList.Action("L").Active Then
                AppendInfo("Contact Method LETTERS IS Active")
            Else
                AppendInfo("Contact Method LETTERS is NOT Active")
            End If


            ' obtain the templates from FL80
            AppendInfo()
            AppendInfo("Obtaining template names from FL56 LETTER.CATEGORIES." & dmsuser.BranchNo)
            ' Alternative measure, suitable if the desktop pc is printing 

            With dms
                .CreateRecordOnly("targs")
                .CreateRecordOnly("letterparams")
                .Data("targs", 1, 0, 0) = CStr(dmsuser.BranchNo)
                .record("letterparams") = .CallProg("WIN.DOCMAIL.GET.LETTERNAME", .record("targs"))

                ' alternative, get docmail params which have a configurable initial
                ' directory for the location of click-2-mail templates
                .CreateRecordOnly("docmailparams")
                .CreateRecordOnly("dummy")
                .Data("dummy", 1, 0, 0) = "dum"
                .record("docmailparams") = .CallProg("WIN.DOCMAIL.PARAMS", .record("dummy"))
            End With
            AppendInfo("Assuming that templates are stored in D:\dms\letters\")

            Dim letterPath As String = FolderHelper.ServerLettersDirectory
            Dim mOTtemplateFilename As String = String.Empty
            Dim serviceTemplateFilename As String = String.Empty
            Dim vHCTemplateFilename As String = String.Empty
            Dim templateUsed As String = String.Empty
            Dim service As Boolean = False
            Dim mot As Boolean = False
            Dim vhc As Boolean = False
            Dim followuptype As String

            ' C2M Override
            If IsNothing(_actionList.DmsUser) Then
                _actionList.DmsUser = dmsuser
            End If


            ' Get the templates element which has to be actioned from FL80
            With dms
                ' Here an empty parameter list is detected by the value count, not by the first
                ' value as in PerformClick2Mail.
                If .Dcount("letterparams", 1, 0) > 0 Then

                    AppendInfo()
                    AppendInfo("Checking templates exist:")
                    For i = 1 To .Dcount("letterparams", 1, 0)

                        ' IO.Path.Combine inserts the separator itself, so this folder needs no
                        ' trailing backslash.
                        Dim templateFilePath As String = IO.Path.Combine(letterPath, .Data("letterparams", 2, i, 0))

                        ' Same precedence as in PerformClick2Mail: VHC over SERVICE over MOT, with
                        ' MOT as the default when no keyword matches.
                        Dim identity As Int32 = 1
                        If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("MOT") >= 0 Then identity = 1
                        If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("SERVICE") >= 0 Then identity = 2
                        If dms.Data("letterparams", 1, i, 0).ToUpper.IndexOf("VHC") >= 0 Then identity = 3

                        Select Case identity

                            Case 2
                                service = RemoteFileExists(templateFilePath)
                                serviceTemplateFilename = .Data("letterparams", 2, i, 0)
                                ' The file name comes from attribute 2 here, whereas
                                ' PerformClick2Mail takes its template name from attribute 1.
                                AppendInfo(serviceTemplateFilename & " : " & IIf(service, "OK", "MISSING"))

                            Case 1
                                mot = RemoteFileExists(templateFilePath)
                                mOTtemplateFilename = .Data("letterparams", 2, i, 0)
                                AppendInfo(mOTtemplateFilename & " : " & IIf(mot, "OK", "MISSING"))

                            Case 3
                                vhc = RemoteFileExists(templateFilePath)
                                vHCTemplateFilename = .Data("letterparams", 2, i, 0)
                                AppendInfo(vHCTemplateFilename & " : " & IIf(vhc, "OK", "MISSING"))

                        End Select

                    Next i

                Else

                    AppendInfo()
                    AppendInfo("Was expecting:")
                    AppendInfo("<1> MV list of template names eg 'servicerem.doc]motrem.doc'")
                    AppendInfo("<2> MV list of corresponding follow up type eg 'Service]MOT'")

                    dms.DmsMsgbox("Missing or incomplete FL56 item, LETTER.CATEGORIES." & dmsuser.BranchNo, MsgBoxStyle.Exclamation, "Missing Template Names")
                    Exit Sub

                End If
            End With

            ' Only codes 1 to 3 select a template. Any other code leaves templateUsed empty, and
            ' printing continues with that empty value.
            followuptype = dms.Data("vehicle", 4, 0, 0)

            Select Case followuptype
                Case "1"

                    If service Then
                        templateUsed = serviceTemplateFilename

                    Else

                        dms.DmsMsgbox("Unable to continue with WordMerge, Service template is missing from server", MsgBoxStyle.Exclamation, "Missing File")
                        Exit Sub

                    End If

                Case "2"

                    If mot Then
                        templateUsed = mOTtemplateFilename

                    Else
                        dms.DmsMsgbox("Unable to continue with WordMerge, MOT template is missing from server", MsgBoxStyle.Exclamation, "Missing File")
                        Exit Sub

                    End If

                Case "3"

                    If vhc Then
                        templateUsed = vHCTemplateFilename
                    Else
                        dms.DmsMsgbox("Unable to continue with WordMerge, VHC template is missing from server", MsgBoxStyle.Exclamation, "Missing File")
                        Exit Sub
                    End If

            End Select

            ' This is where we set up the manualprint record using raw data for the DMS
            ' record set.
            With dms

                ' Builds the record passed to PrintLetters. Value 1 is the name, 2 to 5 the
                ' address lines, 6 the postcode, 8 to 10 the vehicle, 11 and 12 the greeting and
                ' closing, 14 the follow-up type, 15 the template and 16 the staff name. Positions
                ' not assigned, such as 13, are left unset.
                .CreateRecordOnly("manualprint")
                .Data("manualprint", 1, 1, 0) = mimetoData.CustomerFullName
                .Data("manualprint", 1, 2, 0) = mimetoData.CustomerAddressLine(1)
                .Data("manualprint", 1, 3, 0) = mimetoData.CustomerAddressLine(2)
                .Data("manualprint", 1, 4, 0) = mimetoData.CustomerAddressLine(3)
                .Data("manualprint", 1, 5, 0) = mimetoData.CustomerAddressLine(4)
                .Data("manualprint", 1, 6, 0) = mimetoData.CustomerPostCode
                .Data("manualprint", 1, 7, 0) = ""
                .Data("manualprint", 1, 8, 0) = mimetoData.VehicleMake
                .Data("manualprint", 1, 9, 0) = mimetoData.VehicleModel
                .Data("manualprint", 1, 10, 0) = mimetoData.VehicleRegistrationMark
                .Data("manualprint", 1, 11, 0) = "Dear " & mimetoData.CustomerFullName
                .Data("manualprint", 1, 12, 0) = "Yours Sincerely"
                .Data("manualprint", 1, 14, 0) = mimetoData.FollowUpType

                .Data("manualprint", 1, 15, 0) = templateUsed
                .Data("manualprint", 1, 16, 0) = dmsuser.StaffName
                .Data("manualprint", 1, 19, 0) = mimetoData.CustomerFullName
                .Data("manualprint", 1, 31, 0) = Date.Now.ToShortDateString
                .Data("manualprint", 1, 32, 0) = mimetoData.CustomerMobileNumber
                .Data("manualprint", 1, 33, 0) = mimetoData.CustomerEmailAddress
                .Data("manualprint", 1, 34, 0) = mimetoData.CustomerHomeTelephoneNumber
                .Data("manualprint", 1, 40, 0) = mimetoData.VehicleID
            End With

            AppendInfo()
            AppendInfo("Initiating WordMerge functions, with one test data item...")

            Dim testMerge As New WordMerge

            ' The diagnostics window is attached only when one is open, and its text is copied
            ' into the output below if printing fails.
            If DmsObjects.User.Diag IsNot Nothing Then
                testMerge.DiagnosticWindow = DmsObjects.User.Diag
            End If

            testMerge.ByMIMETO = True

            testMerge.PrintLetters(dms.record("manualprint"))

            ' Success is judged only by MIMETOIds having at least one entry.
            If testMerge.MIMETOIds.Count > 0 Then

                AppendInfo()
                AppendInfo("Test item successfully printed, please check your printer")
            Else

                AppendInfo()
                AppendInfo("An internal error within EvlaTo.WordMerge has occurred")

                If Not IsNothing(DmsObjects.User.Diag) Then
                    AppendInfo(DmsObjects.User.Diag.txtDiag.Text)
                Else
                    AppendInfo("For a more detailed description of the errors please ensure that you have the diagnostics window running")
                End If

            End If

            ' The merge object is disposed whatever the outcome. An exception before this point
            ' skips disposal and goes to the outer handler.
            testMerge.Dispose()
            testMerge = Nothing
            AppendInfo()
            AppendInfo("Printing of Letters end")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.PrintLetter - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TelephoneCall()
        Try
            AppendInfo()
            ' Loads base parameters only when none exist yet, so after an earlier test it reuses
            ' that _actionList without refreshing it from the server.
            If IsNothing(_actionList) Then
                BaseParams()
            End If
            ' C2M Override
            If IsNothing(_actionList.DmsUser) Then
                _actionList.DmsUser = dmsuser
            End If
            If _actionList.Action("T").Active Then
                AppendInfo("Contact Method TELEPHONE IS Active")
            Else
                AppendInfo("Contact Method TELEPHONE is NOT Active")
            End If

            AppendInfo()
            AppendInfo("There are no specific parameters for this method")

            AppendInfo()
            AppendInfo("Checking user privelege to enable booking of appointments:")

            ' Only reports whether the user holds the booking privilege; no booking is attempted.
            If dmsuser.HasPrivilege("980") Then
                AppendInfo("Booking of Appointments is Allowed")
            Else
                AppendInfo("Booking of appointments Not Allowed")
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.TelephoneCall - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a new line to the txtInfo control for display of 
    ''' diagnostic information.  One is just to avoid duplication in 
    ''' below
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AppendInfo()
        ' Adds an empty line by calling the string overload with an empty string.
        Try
            AppendInfo("")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.AppendInfo - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Appends a line of text to the 
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Private Sub AppendInfo(ByVal text As String)
        Try
            ' The newline is written before the text, so each call starts a new line and an empty
            ' text leaves a blank line.
            Me.txtInfo.AppendText(Environment.NewLine & text)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.AppendInfo - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the branch SMS template for the item's follow-up type by replacing each bookmark with
    ''' its value, then stores the result in MimetoItem.SmsMsgText. If the outer block fails, the
    ''' stored text is empty.
    ''' </summary>
    Private Sub CreateSmsMessage(ByRef MimetoItem As MimetoDataItem, ByVal TextOpts As SmsTextFields)

        Dim bookmarkValue As String = String.Empty
        Dim smsTemplate As String = String.Empty

        Try

            ' Read in the correct SMS template based on the follow up type
            smsTemplate = _actionList.SmsTemplate(MimetoItem.FollowUpType)

            ' Index i is both the Select case and the SmsBookmarks value whose text is replaced.
            ' _smsFields supplies only the count, which is 16 when set by SendSms.
            For i As Integer = 0 To _smsFields.Length - 1
                ' Obtain the substitution value based on the selected value
                Try
                    ' Each value lookup has its own Try, so a failing property blanks only its own
                    ' bookmark and the others are still substituted.
                    Select Case i
                        Case 0
                            ' CustomerName
                            bookmarkValue = MimetoItem.CustomerFullName

                        Case 1
                            ' VehicleReg
                            bookmarkValue = MimetoItem.VehicleRegistrationMark

                        Case 2
                            ' VehicleMakeModel
                            bookmarkValue = MimetoItem.VehicleMake & " " & MimetoItem.VehicleModel


                        Case 3
                            ' Reminder Type (Type of Test)
                            bookmarkValue = MimetoItem.FollowUpType

                        ' Staff number 1 gets _companyName in place of a personal name; every
                        ' other staff number gets the staff name.
                        Case 4
                            '<<StaffName>>
                            If dmsuser.StaffNo = 1 Then
                                bookmarkValue = _companyName
                            Else
                                bookmarkValue = dmsuser.StaffName
                            End If

                        ' Both branches produce the logged-on user's email, so staff number 1
                        ' makes no difference here.
                        Case 5
                            '<<StaffEmail>>
                            If dmsuser.StaffNo = 1 Then
                                bookmarkValue = dmsuser.Email
                            Else
                                bookmarkValue = dmsuser.Email
                            End If

                        ' Builds the booking key from VehicleID. When a dot appears after the
                        ' first character, the part before the first dot is encrypted and the part
                        ' after it is appended as it is. For example, 12.34.5 gives the encrypted
                        ' key of 12 followed by .34. An ID with no dot, or one that starts with a
                        ' dot, is encrypted whole.
                        Case 6
                            '<<bookurl>>
                            Dim customerEncrypted As String = String.Empty
                            If MimetoItem.VehicleID.IndexOf(".") > 0 Then
                                Dim customerValue As String = MimetoItem.VehicleID.Split(New Char() {"."c})(0)
                                Dim vehicleValue As String = MimetoItem.VehicleID.Split(New Char() {"."c})(1)
                                customerEncrypted = (New Encrypt(customerValue)).EncryptedKey & "." & vehicleValue
                            Else
                                customerEncrypted = (New Encrypt(MimetoItem.VehicleID)).EncryptedKey
                            End If
                            ' The link is the branch's online booking URL with custNo and jobNo
                            ' query values, and jobNo carries the follow-up type label.
                            bookmarkValue = _actionList.BranchOnlineBookingURL & "?custNo=" & customerEncrypted
                            bookmarkValue = bookmarkValue & "&jobNo=" & MimetoItem.FollowUpType

                        Case 7
                            '<<brname>>
                            bookmarkValue = _actionList.SmsBranchDepartmentName

                        Case 8
                            '<<brtel>>
                            bookmarkValue = _actionList.SmsBranchDepartmentTelephoneNumber

                            ' New BrandNames for make and model
                        Case 9
                            bookmarkValue = MimetoItem.CustomerTitle

                        Case 10
                            bookmarkValue = MimetoItem.CustomerFirstName

                        Case 11
                            bookmarkValue = MimetoItem.CustomerSurname

                        Case 12
                            ' CStr formats the date using the current culture.
                            bookmarkValue = CStr(MimetoItem.LastInvoiceDate)

                        Case 13
                            bookmarkValue = MimetoItem.VehicleMake

                        Case 14
                            bookmarkValue = MimetoItem.VehicleModel

                        Case 15
                            bookmarkValue = MimetoItem.VehicleDerivative


                        Case Else
                            ' Just in case someone has been typing part brands into
                            ' into the branch template item.  These will be set to nothing until they
                            ' are properly phased out
                            ' For now replace them with nothing
                            bookmarkValue = String.Empty
                    End Select
                Catch
                    bookmarkValue = String.Empty
                End Try

                ' replace the bookmark in the bookmark list with the actual value
                smsTemplate = smsTemplate.Replace(TextOpts.SmsBookmark(CType(i, SmsTextFields.SmsBookmarks)), bookmarkValue)
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.CreateSmsMessage - Error: " & ex.Message)
            smsTemplate = String.Empty
        End Try

        ' Assigned outside the Try so the caller's item is updated even after a failure, in which
        ' case the text is empty.
        MimetoItem.SmsMsgText = smsTemplate

    End Sub

    ''' <summary>
    ''' Remove the file as a failsafe
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmMimetoMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Deletes the proof PDF written by PerformClick2Mail so it does not remain in the temp
        ' folder after the form closes.
        Try
            RemoveFile(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmproof.pdf"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.frmMimetoMain_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' Closing the form raises the Closing handler, which removes the proof file.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            ' Shown modally and disposed as soon as the dialog returns.
            Dim frm As New frmMimetoJangomail()
            frm.ShowDialog()
            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.DmsButton3_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Provides the vehicle search facility, to test vehicle import funcitonality.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnInvestigate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvestigate.Click
        Try
            ' Passes the current _actionList, which is Nothing until a test has run BaseParams.
            Dim frm As New frmMimetoInvestigate(_actionList)
            frm.ShowDialog()
            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.btnInvestigate_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region


End Class
