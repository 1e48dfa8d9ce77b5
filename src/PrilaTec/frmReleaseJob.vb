' Releases a workshop job and records how the customer pays, then sends any customer-satisfaction
' (CSI) messages. Everything is exchanged through named records in the dms store: "Jobcard" is the
' job passed to the constructor, "Release" is built up by the constructor, Load and
' ProcessTransaction, and "Result" is the release information read in Load. Clicking Release runs
' ProcessTransaction, which runs these steps in order: CsiCheck, a check on the service and MOT
' dates, ValidateLoanCar, an optional card payment, the WIN.WORKS.RELEASE.JOB call, and then the
' GDPR, separator-print and CSI steps. CsiLoad must run before the CSI senders because it fills
' _Make and _Model. CsiCheck must run before CsiSendEmail because it creates _jmail.
Imports DorleVo

Public Class frmReleaseJob

    ''' <summary>
    ''' Created once in the constructor and used only by btnUpdateMot_Click to look up an MOT expiry
    ''' date from the registration number.
    ''' </summary>
    Private ReadOnly _motCheckService As MinoZa.MotCheck
    ''' <summary>
    ''' Holds the part of Jobcard attribute 1 before the first "." and is passed to frmGdpr after a
    ''' successful release.
    ''' </summary>
    Dim cusID As String
    ''' <summary>
    ''' Assigned only in Load, and only when Jobcard attribute 14 value 1 is not empty. Otherwise it
    ''' stays Nothing, so ValidateLoanCar tests that same attribute before touching it.
    ''' </summary>
    Private _loanCar As LoanCarRelease
    ''' <summary>
    ''' Stops a second Release click from starting another run while ProcessTransaction is awaiting
    ''' the card payment. It is cleared in that method's Finally block on every exit path.
    ''' </summary>
    Private _releaseInProgress As Boolean

    Public Sub New(jobcard As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = jobcard
        ' Chr(46) is ".", so a value such as "1234.5" gives the customer ID "1234". A value with
        ' no dot is used whole.
        Dim z() As String = dms.get_data("Jobcard", 1).Split(Chr(46))
        cusID = z(0)

        dms.CreateRecordOnly("Release")
        ' Seeds the release request: attribute 1 is the job number from Jobcard attribute 47, 3 is
        ' the branch, 4 is "0" and 14 is the staff number. Load and ProcessTransaction fill
        ' further attributes before the record is sent to WIN.WORKS.RELEASE.JOB.
        dms.set_data("Release", 1, , , dms.get_data("Jobcard", 47))
        dms.set_data("Release", 3, , , dmsuser.BranchNo)
        dms.set_data("Release", 4, , , "0")
        dms.set_data("Release", 14, , , dmsuser.StaffNo)

        _motCheckService = New MinoZa.MotCheck()

    End Sub

#Region " CSI Methods "

    ''' <summary>
    ''' Replaced on every CsiCheck call with a client for the current branch. CsiSendEmail sends
    ''' through whichever instance that check created.
    ''' </summary>
    Private WithEvents _jmail As JalriTo.JangoMail
    ''' <summary>
    ''' _Make and _Model are filled by CsiLoad from WIN.CSI.VEHICLE.DESC. Both the SMS placeholder
    ''' substitution and the email data item read them.
    ''' </summary>
    Private _Make As String
    Private _Model As String
    Private _Url As String

    ''' <summary>
    ''' Sends the CSI text when the SMS box is ticked. The body is the branch CSI template from
    ''' WIN.MIMETO.SMSBODY with its placeholders filled in as plain text.
    ''' </summary>
    Private Sub CsiSendSms()

        If Me.chkSMS.CheckState = CheckState.Checked Then

            ' The request record puts the branch in attribute 1 and the values "GET" and "CSI" in
            ' attribute 2. The template text comes back in attribute 3 of the reply.
            dms.CreateRecordOnly("smsin")
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 2, 1, 0, "GET")
            dms.set_data("tmp", 2, 2, 0, "CSI")
            dms.record("smsin") = dms.CallProg("WIN.MIMETO.SMSBODY", dms.record("tmp"))
            Dim text As String = dms.get_data("smsin", 3, 0, 0)

            Dim sms As String = CsiSubstituteVaues(text)

            If sms.IndexOf("^").Equals("0") Then
                'nothing todo
            Else
                ' Each "^" in the template becomes a line break, so "Thanks^See you soon" is sent
                ' as two lines.
                sms = sms.Replace("^", Trim(System.Environment.NewLine))
            End If

            Try

                ' Passes Jobcard attribute 1 value 1 as the second argument; CsiSendEmail takes
                ' the customer code from this same value.
                Dim tel As String = dms.get_data("Jobcard", 1, 1, 0)

                ' The message component is loaded from DMSDiary.dll by name and called late-bound.
                ' A missing DLL or method therefore fails at run time and lands in the Catch below
                ' as a message box.
                Dim Api = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)

                Dim mob As String

                ' The mobile number is Jobcard attribute 29 value 1. Value 2 of the same attribute
                ' is the email recipient used by CsiSendEmail and CsiSetFlag.
                mob = Trim(dms.get_data("Jobcard", 29, 1, 0))

                Api.sendsms(mob, tel, sms, False)

            Catch ex As Exception
                DorleVo.clsDmsData.DmsMsgbox("There was a problem sending the CSI text message: " & ex.Message,
                                                  MsgBoxStyle.Exclamation, "SMS Error")
            End Try

        End If

    End Sub
    Private Sub CsiSendEmail()

        Dim jangomail As New _jangomailapi.JangoMail()

        Dim custDetail() As String = dms.record("CustomerDetails").StringVal.Split(DorleVo.clsDmsData.AM)
        Dim jobDetail() As String = dms.record("Jobcard").StringVal.Split(DorleVo.clsDmsData.AM)

        dms.CreateRecordOnly("emaildata")
        dms.CreateRecordOnly("csipars")

        ' The lookup key is the customer value (Jobcard attribute 1) and the registration (Jobcard
        ' attribute 2).
        dms.set_data("csipars", 1, 0, 0, dms.get_data("Jobcard", 1, 0, 0))
        dms.set_data("csipars", 2, 0, 0, dms.get_data("Jobcard", 2, 0, 0))

        dms.record("emaildata") = dms.CallProg("WIN.CSI.CUSTOMER.EMAIL.DATA", dms.record("csipars"))

        Dim data As String = dms.record("emaildata").StringVal
        ' Splitting on the attribute mark makes email(k) hold attribute k+1. So email(2) is the
        ' title, email(1) the forename, email(3) the surname and email(11) the registration date,
        ' matching the attribute numbers copied into rawdata.
        Dim email() As String = data.Split(DorleVo.clsDmsData.AM)

        dms.CreateRecordOnly("rawdata")

        ' The value positions in attribute 1 are the layout that MimetoDataItem is built from further
        ' down. Positions 29, 32 and 33 are left empty.
        dms.set_data("rawdata", 1, 1, 0, dms.get_data("emaildata", 3, 0, 0)) 'customers title
        dms.set_data("rawdata", 1, 11, 0, dms.get_data("emaildata", 2, 0, 0)) 'customers forename
        dms.set_data("rawdata", 1, 12, 0, dms.get_data("emaildata", 4, 0, 0)) 'customers surname
        dms.set_data("rawdata", 1, 13, 0, dms.get_data("emaildata", 5, 0, 0)) 'Job Title
        dms.set_data("rawdata", 1, 14, 0, dms.get_data("emaildata", 6, 0, 0)) 'Company Name
        dms.set_data("rawdata", 1, 15, 0, dms.get_data("emaildata", 7, 0, 0)) 'Vehicle Colour
        ' Emaildata attribute 8 is multi-valued, and its values 1 to 5 are spread across rawdata
        ' positions 16 to 20.
        dms.set_data("rawdata", 1, 16, 0, dms.get_data("emaildata", 8, 1, 0)) 'Email Address
        dms.set_data("rawdata", 1, 17, 0, dms.get_data("emaildata", 8, 2, 0)) 'Work Address
        dms.set_data("rawdata", 1, 18, 0, dms.get_data("emaildata", 8, 3, 0)) 'Invoice Address
        dms.set_data("rawdata", 1, 19, 0, dms.get_data("emaildata", 8, 4, 0)) 'Excerpt from invoice
        dms.set_data("rawdata", 1, 20, 0, dms.get_data("emaildata", 8, 5, 0)) 'First number of branch for location of branch
        dms.set_data("rawdata", 1, 21, 0, dms.get_data("emaildata", 9, 0, 0)) 'Branch name
        dms.set_data("rawdata", 1, 22, 0, dms.get_data("emaildata", 10, 0, 0)) 'Branch Logo
        dms.set_data("rawdata", 1, 23, 0, dms.get_data("emaildata", 11, 0, 0)) 'Reg No
        dms.set_data("rawdata", 1, 24, 0, dms.get_data("emaildata", 12, 0, 0)) 'Reg Date
        dms.set_data("rawdata", 1, 25, 0, dms.get_data("emaildata", 13, 0, 0)) 'Make
        dms.set_data("rawdata", 1, 26, 0, dms.get_data("emaildata", 14, 0, 0)) 'Model
        dms.set_data("rawdata", 1, 27, 0, dms.get_data("emaildata", 15, 0, 0)) 'Chassis No
        dms.set_data("rawdata", 1, 28, 0, dms.get_data("emaildata", 16, 0, 0)) 'VRM/MileStoneNum
        dms.set_data("rawdata", 1, 30, 0, dms.get_data("emaildata", 17, 0, 0)) 'Invoice Total
        dms.set_data("rawdata", 1, 31, 0, dms.get_data("emaildata", 18, 0, 0)) 'Amount Paid to Date
        dms.set_data("rawdata", 1, 34, 0, dms.get_data("emaildata", 19, 0, 0)) 'cfrTestNumber
        dms.set_data("rawdata", 1, 35, 0, dms.get_data("emaildata", 20, 0, 0)) 'Current Mileage
        dms.set_data("rawdata", 1, 36, 0, dms.get_data("emaildata", 21, 0, 0)) 'vhc veh id
        dms.set_data("rawdata", 1, 37, 0, dms.get_data("emaildata", 22, 0, 0)) 'mothest
        dms.set_data("rawdata", 1, 38, 0, dms.get_data("emaildata", 23, 0, 0)) 'mot expiry date
        dms.set_data("rawdata", 1, 39, 0, dms.get_data("emaildata", 24, 0, 0)) 'vhc toe
        dms.set_data("rawdata", 1, 40, 0, dms.get_data("emaildata", 25, 0, 0)) 'vhc trackrod
        dms.set_data("rawdata", 1, 41, 0, dms.get_data("emaildata", 26, 0, 0)) 'vhc brake fluid
        dms.set_data("rawdata", 1, 42, 0, dms.get_data("emaildata", 27, 0, 0)) 'vhc applewash
        dms.set_data("rawdata", 1, 43, 0, dms.get_data("emaildata", 28, 0, 0)) 'vhc reg date
        dms.set_data("rawdata", 1, 44, 0, dms.get_data("emaildata", 29, 0, 0)) 'branch sort key
        dms.set_data("rawdata", 1, 45, 0, dms.get_data("emaildata", 30, 0, 0)) 'branch key


        ' The lookups above run whether or not email is ticked; only the sending below depends on
        ' the checkbox.
        If Me.chkEmail.CheckState = CheckState.Checked Then

            Dim config As JalriTo.JangoMailConfig = New JalriTo.JangoMailConfig(dmsuser.BranchNo)

            Dim jangomailresponse As JalriTo.JangoMailAuthenticatedUser
            Dim jangoMailEmailOptions As JalriTo.JangomailTransactionalEmailOptions

            Dim acms As JalriTo.ActionList
            Dim args As DorleVo.clsDmsData = dms

            args.CreateRecordOnly("args")
            args.set_data("args", 1, 0, 0, dmsuser.BranchNo)
            args.set_data("args", 2, 0, 0, dmsuser.CompanyNo)
            args.set_data("args", 3, 0, 0, "CSI")
            args.CreateRecordOnly("pars")
            ' The CSI base parameters for the branch and company are parsed into an ActionList.
            ' That list supplies the email credentials, send options, transaction group and HTML
            ' template used below.
            args.record("pars") = args.CallProg("WIN.MIMETO.GET.BASE.PARAMS", args.record("args"))

            acms = New JalriTo.ActionList(args.record("pars").StringVal)

            If IsNothing(acms.DmsUser) Then acms.DmsUser = dmsuser
            args = Nothing

            Try
                ' A thrown exception and an unsuccessful response are handled alike: a message is
                ' shown and the email is dropped. The job has already been released by this point,
                ' and nothing undoes that.
                jangomailresponse = (New JalriTo.JangoMailBaseClass(acms.JangomailUserName, acms.JangomailPassword)).AuthenticateUser

            Catch
                DorleVo.clsDmsData.DmsMsgbox("There was a problem connecting with the remote email server, please contact the Navigator Helpdesk for assistance.",
                                                  MsgBoxStyle.Exclamation,
                                                  "Remote Email Server Error")
                Exit Sub
            End Try

            If Not jangomailresponse.Success Then
                DorleVo.clsDmsData.DmsMsgbox("There was a problem connecting with the remote email server, please contact the Navigator Helpdesk for assistance",
                                                  MsgBoxStyle.Exclamation,
                                                  "Remote Email Server Error")
                Exit Sub
            End If

            ' The sender address is the logged-on user's own email, so a user without one cannot
            ' send the CSI email.
            If dmsuser.Email = "" Then
                DorleVo.clsDmsData.DmsMsgbox("You are logged on as " & dmsuser.StaffName & " but this login does not have an associated email address. " &
                                                 "Please use the staff record maintenance screen to assign a valid email address.",
                                                  MsgBoxStyle.Critical,
                                                  "User Setup")
                Exit Sub
            End If

            If Not acms.JangomailUserValid Then
                DorleVo.clsDmsData.DmsMsgbox("Missing email user details, please contact Navigator Helpdesk for assistance!",
                                                  MsgBoxStyle.Critical,
                                                  "Email Configuration Error")
                Exit Sub
            End If

            ' _jmail comes from CsiCheck, which ProcessTransaction always calls before this
            ' method. This test covers a client that could not be created.
            If IsNothing(_jmail) Then
                WriteDiagnostics(" CSI: Unable to create JangoMail interface")
                DorleVo.clsDmsData.DmsMsgbox("Navigator was unable to verify the remote email server, please contact Navigator Helpdesk for assistance",
                                                  MsgBoxStyle.Exclamation,
                                                  "Email Error")
                Exit Sub
            End If

            If Not _jmail.valid Then
                WriteDiagnostics(" CSI: Invalid parameters for JangoMail interface: " & _jmail.lastError)
                DorleVo.clsDmsData.DmsMsgbox("The Email settings for the remote email server are invalid, please contact Navigator Helpdesk for assistance",
                                                  MsgBoxStyle.Exclamation,
                                                  "Email Error")
                Exit Sub
            End If

            jangoMailEmailOptions = New JalriTo.JangomailTransactionalEmailOptions

            If Not IsNothing(jangoMailEmailOptions) Then
                ' Priority, encoding, copies, reply-to and tracking all come from the branch's
                ' base parameters, not from this form.
                jangoMailEmailOptions.priority = acms.JangomailEmailPriority
                jangoMailEmailOptions.encoding = acms.JangomailEmailEncoding
                jangoMailEmailOptions.bcc = acms.JangomailBCCEmailAddress
                jangoMailEmailOptions.cc = acms.JangomailCCEmailAddress
                jangoMailEmailOptions.replyToAddress = acms.JangomailReplyToEmailAddress
                jangoMailEmailOptions.clickTrack = acms.JangomailTrackUrlClicks
                jangoMailEmailOptions.openTrack = acms.JangomailTrackEmailOpened
                jangoMailEmailOptions.readReceipt = acms.JangomailSendReadReceipt
            Else
                DorleVo.clsDmsData.DmsMsgbox("Navigator was unable to retrieve the default email options from the branch settings, please contact Navigator Helpdesk for assistance",
                                                  MsgBoxStyle.Exclamation,
                                                  "Email Error")
                WriteDiagnostics(" CSI: Unable to read email options & configuration")
                Exit Sub
            End If

            Try

                Dim jangoMailDataItem As New DorleVo.DmsJangomail.NavigatorDataItem


                jangoMailDataItem.CustomersTitle = email(2)
                jangoMailDataItem.CustomersFirstName = email(1)
                jangoMailDataItem.CustomersLastName = email(3)

                Dim custCode As String = dms.get_data("Jobcard", 1, 1, 0)
                ' Only the part before the first "." is kept, so "1234.2" becomes "1234". A value
                ' starting with "." has IndexOf 0 and is kept whole.
                If custCode.IndexOf(".") > 0 Then
                    custCode = custCode.Split(".")(0)
                End If
                jangoMailDataItem.EncryptThis(custCode)

                jangoMailDataItem.VehicleRegNumber = dms.get_data("Jobcard", 2, 0, 0)
                jangoMailDataItem.VehicleMake = _Make
                jangoMailDataItem.VehicleModel = _Model
                jangoMailDataItem.VehicleRegDate = email(11)


                ' Transaction group "0" is used. When it is not online, its default transactional
                ' group ID is put on the options instead.
                Dim jangoMailTransGroup As JalriTo.JangoMailTransactionGroup = acms.JangoMailTransGroup("0")
                Dim jangoMailSender As New JalriTo.DmsJangoMailSender(dmsuser.StaffName, dmsuser.Email)
                Dim jangoMailRecipient As New JalriTo.DmsJangoMailRecipient(String.Concat(jangoMailDataItem.CustomersFirstName, " ", jangoMailDataItem.CustomersLastName), dms.get_data("Jobcard", 29, 2, 0))


                If Not IsNothing(jangoMailEmailOptions) Then

                    If jangoMailTransGroup.IsOnline Then
                        jangoMailEmailOptions.groupId = jangoMailTransGroup.ID
                    Else
                        jangoMailEmailOptions.groupId = jangoMailTransGroup.DefaultTransactionalGroupId
                    End If

                    jangoMailRecipient.EmailOptions = jangoMailEmailOptions
                End If


                ' The HTML template is chosen by the group's template number. The merge data comes
                ' from rawdata, in the position layout built above.
                Dim jangoMailHTMLTemplate As JalriTo.JangoMailHTMLTemplate = acms.GetJangoMailHtmlTemplate(jangoMailTransGroup.HtmlTemplateNumber)

                Dim mimetoDataItem As JalriTo.MimetoDataItem = New JalriTo.MimetoDataItem(dms.record("rawdata").StringVal, dmsuser.BranchNo)
                ' The job number before any "." is encrypted and passed as ?jobno=. This is the
                ' same link parameter CsiSubstituteVaues builds for the SMS URL placeholder.
                Dim jobNumber As String = dms.get_data("Jobcard", 47, 0, 0).Split("."c)(0)
                Dim encJobNo As String = New DorleVo.Encrypt(jobNumber).EncryptedKey
                mimetoDataItem.UrlParameters = "?jobno=" & encJobNo

                Dim emailId As String = _jmail.SendTransactionalEmail(jangoMailRecipient, "0", jangoMailSender, "", jangoMailHTMLTemplate, mimetoDataItem).transcationID

            Catch ex As Exception

                DorleVo.clsDmsData.DmsMsgbox("There was an error sending the CSI email via the remote server: " & ex.Message,
                                                  MsgBoxStyle.Exclamation,
                                                  "Email Error")
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Returns True when release may continue. Without the CSI licence it returns True at once,
    ''' whatever the boxes say. Any missing set-up for a ticked channel, or any exception, returns
    ''' False and so stops ProcessTransaction.
    ''' </summary>
    Private Function CsiCheck() As Boolean

        Try

            Dim errors As Boolean = False
            Dim errorList As New ArrayList
            Dim err As String = String.Empty

            ' Created before the licence test, so _jmail exists for CsiSendEmail even on the early
            ' return.
            _jmail = New JalriTo.JangoMail(dmsuser.BranchNo)

            'if csi is not enabled for this user then drop out
            If Not dms.hasLicence("CSI") Then
                Return True
            End If

            If Me.chkSMS.CheckState = CheckState.Checked Then

                dms.CreateRecordOnly("check")
                dms.CreateRecordOnly("res")
                dms.set_data("check", 1, 0, 0, dmsuser.BranchNo)
                dms.record("res") = dms.CallProg("WIN.CSI.CHECK.SMS", dms.record("check"))

                ' A "0" in reply attribute 1 means the branch has no CSI SMS set-up.
                If dms.get_data("res", 1, 0, 0).ToString = "0" Then
                    errorList.Add("You are not set up for CSI SMS")
                    errors = True
                End If

            End If

            If Me.chkEmail.CheckState = CheckState.Checked Then

                If Not _jmail.valid Then
                    errorList.Add("You are not set up for CSI Email")
                    errors = True
                End If

            End If


            If errors Then
                ' Every problem found is shown in a single message box, one per line. SMS and
                ' email problems are therefore reported together.
                Dim arr1() As Object = errorList.ToArray(System.Type.GetType("System.String"))
                DorleVo.clsDmsData.DmsMsgbox(String.Join(System.Environment.NewLine, arr1),
                                                  MsgBoxStyle.Exclamation,
                                                  "CSI Error")
                Return False
            End If

            Return True

        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_CsiCheck - Error: " & ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Replaces &lt;&lt;Field&gt;&gt; placeholders with job data. Splitting "Your &lt;&lt;Reg
    ''' No&gt;&gt; is ready" on "&gt;&gt;" gives "Your &lt;&lt;Reg No" and " is ready". In the first
    ''' piece the field is "Reg No", so "&lt;&lt;Reg No" is replaced by the registration. The pieces
    ''' are then joined with no separator. A field name not in the list below is replaced with an
    ''' empty string, so its placeholder simply disappears.
    ''' </summary>
    Private Function CsiSubstituteVaues(text As String, Optional IsHTML As Boolean = False) As String

        Try

            Dim textDA As New ArrayList
            Dim ofs As Integer = text.IndexOf(">>")
            ' Only text that begins with ">>" is returned untouched here. Text with no ">>"
            ' (IndexOf -1) still goes through the loop as a single piece.
            If Not ofs.Equals(0) Then
                'loop through the array and replace any field names with actual data
                Dim arr() As String = text.Split(New String() {">>"}, StringSplitOptions.None)
                ofs = 0
                Do Until ofs >= arr.Length
                    Dim line As String = arr(ofs)
                    ' Only the text after the first "<<" in each piece is read as a field name.
                    Dim arr1() As String = line.Split(New String() {"<<"}, StringSplitOptions.None)
                    Dim field As String = String.Empty
                    Dim strreplace As String = String.Empty
                    If arr1.Length > 1 Then
                        field = arr1(1)
                        Select Case field
                            Case "Reg No"
                                strreplace = dms.get_data("Jobcard", 2, 0, 0)
                            Case "Vehicle Make"
                                strreplace = _Make
                            Case "Vehicle Model"
                                strreplace = _Model
                            Case "Job No"
                                strreplace = dms.get_data("Jobcard", 47, 0, 0)
                            Case "Appointment Time"
                                strreplace = dms.get_dataTime("Jobcard", 17, 0, 0)
                            Case "Appointment Date"
                                strreplace = dms.get_dataDate("Jobcard", 16, 1, 0)
                            Case "Customer Name"
                                strreplace = dms.get_data("Jobcard", 45, 0, 0)
                            Case "Staff Name"
                                strreplace = dmsuser.StaffName
                            Case "URL"
                                ' WIN.CSI.PARAMS is queried with "1" and "GET" each time this
                                ' placeholder appears. Its first attribute is the base URL, which
                                ' gets the encrypted job number appended.
                                dms.CreateRecordOnly("urlin")
                                dms.set_data("urlin", 1, 0, 0, "1")
                                dms.set_data("urlin", 2, 0, 0, "GET")
                                dms.CreateRecordOnly("urlout")
                                dms.record("urlout") = dms.CallProg("WIN.CSI.PARAMS", dms.record("urlin"))
                                Dim url As String = dms.get_data("urlout", 1, 0, 0)
                                Dim jnumb As String = dms.get_data("Jobcard", 47, 0, 0).Split(".")(0)
                                Dim encjnb As String = New DorleVo.Encrypt(jnumb).EncryptedKey
                                Dim link As String = url & "?jobno=" & encjnb
                                ' For HTML the link is wrapped in an anchor tag; for plain SMS
                                ' text the bare URL is inserted.
                                If IsHTML Then
                                    strreplace = "<a href=""" & link & """>Link to CSI site</a>"
                                Else
                                    strreplace = link
                                End If
                        End Select
                        field = "<<" & field
                        line = line.Replace(field, strreplace)
                    End If
                    textDA.Add(line)
                    ofs += 1
                Loop
                Dim arr2() As String = textDA.ToArray(System.Type.GetType("System.String"))
                Return String.Join("", arr2)
            Else
                Return text
            End If

        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_CsiSubstituteVaues - Error: " & ex.Message)
            ' On any error the template goes out with its placeholders unreplaced rather than
            ' being dropped.
            Return text
        End Try

    End Function
    ''' <summary>
    ''' Called at the end of Load. It sets which CSI boxes can be used and caches the vehicle make
    ''' and model for later substitution.
    ''' </summary>
    Private Sub CsiLoad()
        Try

            'Turn the no notification checker on or off
            If dms.hasLicence("CSI") Then
                GroupBox4.Visible = True
            Else
                GroupBox4.Visible = False
            End If

            Dim setCsiEmail As Boolean
            Dim setCsiSMS As Boolean

            ' Jobcard attribute 197 value 1 controls the email box and value 2 the SMS box. A "1"
            ' in either clears and disables that box, so that channel cannot be chosen on this
            ' release.
            If dms.get_data("Jobcard", 197, 1, 0) = "1" Then
                setCsiEmail = True
            Else
                setCsiEmail = False
            End If

            If dms.get_data("Jobcard", 197, 2, 0) = "1" Then
                setCsiSMS = True
            Else
                setCsiSMS = False
            End If

            If setCsiEmail And setCsiSMS Then
                chkEmail.CheckState = CheckState.Unchecked
                chkEmail.enabled = False
                chkSMS.CheckState = CheckState.Unchecked
                chkSMS.enabled = False
            ElseIf setCsiEmail Then
                chkEmail.CheckState = CheckState.Unchecked
                chkEmail.enabled = False
            ElseIf setCsiSMS Then
                chkSMS.CheckState = CheckState.Unchecked
                chkSMS.enabled = False
            End If

            'Get the Make & Model, then add them to the email data. We sort this here, not in the bridge.
            Dim cmodel As String = dms.get_data("Jobcard", 42, 0, 0)
            dms.CreateRecordOnly("model")
            dms.CreateRecordOnly("vehdesc")

            dms.set_data("model", 1, 0, 0, cmodel)
            dms.record("vehdesc") = dms.CallProg("WIN.CSI.VEHICLE.DESC", dms.record("model"))

            Dim comake As String = dms.get_data("vehdesc", 1, 0, 0)
            Dim comodel As String = dms.get_data("vehdesc", 2, 0, 0)

            Dim codesc As String = dms.get_data("vehdesc", 3, 0, 0)

            _Make = comake
            _Model = comodel

        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_CsiLoad - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Records which CSI channels were chosen: "3" for both, "2" for SMS only, "1" for email only.
    ''' When neither box is ticked nothing is sent.
    ''' </summary>
    Private Sub CsiSetFlag()

        Try

            Dim notifications As String = String.Empty
            If Me.chkSMS.CheckState = CheckState.Checked And Me.chkEmail.CheckState = CheckState.Checked Then
                notifications = "3"
            ElseIf Me.chkSMS.CheckState = CheckState.Checked Then
                notifications = "2"
            ElseIf Me.chkEmail.CheckState = CheckState.Checked Then
                notifications = "1"
            Else
                Exit Sub
            End If

            dms.CreateRecordOnly("csiFlag")
            ' The flag record holds the job number, the channel code and the staff number. It also
            ' holds the email address (attribute 29 value 2) and the mobile number (attribute 29
            ' value 1).
            dms.set_data("csiFlag", 1, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
            dms.set_data("csiFlag", 2, 0, 0, notifications)
            dms.set_data("csiFlag", 3, 0, 0, dmsuser.StaffNo)
            dms.set_data("csiFlag", 4, 0, 0, dms.get_data("Jobcard", 29, 2, 0))
            dms.set_data("csiFlag", 5, 0, 0, dms.get_data("Jobcard", 29, 1, 0))

            dms.CreateRecordOnly("csiFlagRes")
            dms.record("csiFlagRes") = dms.CallProg("WIN.CSI.SET.FLAG", dms.record("csiFlag"))

        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_CsiSetFlag - Error: " & ex.Message)
        End Try

    End Sub
#End Region

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
    End Sub

    ''' <summary>
    ''' True lets the release continue. A loan car record with an empty mileage, return date or
    ''' return time, or one that could not be saved, returns False.
    ''' </summary>
    Private Function ValidateLoanCar() As Boolean

        ' Starts as True, so a job without a loan car, or a loan car with no record, passes.
        ValidateLoanCar = True

        Dim validationDesc As String = String.Empty

        Try

            If dms.get_data("Jobcard", 14, 1, 0) <> "" Then
                If _loanCar.RecordExists Then

                    ' Builds a comma-separated list of missing fields. For example, an empty
                    ' mileage and an empty return time give "Mileage, Return Time".
                    If dms.get_data("loancar", 2, 0, 0) = String.Empty Then validationDesc = "Mileage"

                    If dms.get_data("loancar", 3, 0, 0) = String.Empty Then
                        If validationDesc <> "" Then
                            validationDesc += ", "
                        End If
                        validationDesc += "Return Date"
                    End If

                    If dms.get_data("loancar", 4, 0, 0) = String.Empty Then
                        If validationDesc <> "" Then
                            validationDesc += ", "
                        End If
                        validationDesc += "Return Time"
                    End If

                    If validationDesc.Length > 0 Then

                        ValidateLoanCar = False
                        DorleVo.clsDmsData.DmsMsgbox("Please ensure the following loan car fields have been entered: " & validationDesc,
                                                          MsgBoxStyle.Exclamation,
                                                          "Loan Car Fields")

                    Else

                        _loanCar.Mileage = dms.get_data("loancar", 2, 0, 0)
                        _loanCar.ReturnDate = dms.get_dataDate("loancar", 3, 0, 0)
                        _loanCar.ReturnTime = dms.get_dataTime("loancar", 4, 0, 0)
                        ' In the notes, every "£" is replaced by the subvalue mark before they are
                        ' stored on the loan car object.
                        _loanCar.Notes = dms.get_data("loancar", 5, 0, 0).Replace("£", DorleVo.clsDmsData.SVM)

                        ' The values are saved only when all three required fields are present. A
                        ' failure here is caught below and blocks the release.
                        _loanCar.UpdateServer()

                    End If


                End If
            End If

        Catch ex As Exception
            ValidateLoanCar = False
            WriteDiagnostics("frmReleaseJob.vb_ValidateLoanCar - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox("Loan car details could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Loan Car Fields")
        End Try

    End Function

#Region "Loan Car Notes"

    Private Sub GetNotes()
        Try
            Dim notesScreen As New frmLoanCarsNotes
            ' Opens the previous-notes screen modally for the loaded loan car. Any error while
            ' disposing it is ignored.
            notesScreen.CarId = Me._loanCar.CarId
            notesScreen.ShowDialog()
            Try
                notesScreen.Dispose()
                notesScreen = Nothing
            Catch
                'ignore error
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error loading Loan Car Notes: " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub frmReleaseJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("Resultbak")
            dms.set_data("Resultbak", 1, , , dms.get_data("Jobcard", 47))
            ' Fetches the release details for the job number. Attribute 1 of the reply is "0" on
            ' failure, with the reason in attribute 2.
            dms.record("Result") = dms.CallProg("WIN.WORKS.RELEASE.INFO", dms.record("Resultbak"))

            If dms.get_data("Result", 1, , ) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, , ),
                          MsgBoxStyle.Exclamation, "Release Job")
                ' Closing with Cancel from Load means the caller receives a cancelled dialog
                ' without the user seeing the form.
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If

            ' Attribute 16 set to "1" marks finance on the job, with the finance amount in
            ' attribute 15.
            If dms.get_data("Result", 16, , ) = "1" Then
                KlarnaLabel.Text = " Klarna Finance: " & dms.get_data("Result", 15, , )
                KlarnaLabel.Visible = True
            End If

            dms.set_data("Release", 5, , , dms.get_data("Result", 3, , ))
            ' The amount to collect is attribute 2 minus the finance amount in attribute 15, so
            ' 120 with 20 of finance gives 100.
            dms.set_data("Release", 9, , , (dms.get_datanumeric("Result", 2, , )) - (dms.get_datanumeric("Result", 15, , )))
            dms.set_data("Release", 2, , , dms.get_data("Jobcard", 24, 1, ))
            ' When no amount results, the box is switched to text and locked, shows "Paid by
            ' Account", and payment method entry is disabled.
            If dms.get_data("Release", 9, , ) = "" Then
                txtAmountToCollect.Type = DorleVo.DmsTextBox.DataType.sin
                txtAmountToCollect.Enabled = False
                dms.set_data("Release", 9, , , "Paid by Account")
                DmsPaymentMethod1.Enabled = False
            Else
                DmsPaymentMethod1.InvoiceTotal = dms.get_data("Release", 9, , )
            End If

            dms.set_data("Release", 11, , , dms.get_data("Jobcard", 146, , ))
            dms.set_data("Release", 12, , , dms.get_data("Result", 12, , ))
            dms.set_data("Release", 13, , , dms.get_data("Jobcard", 148, , ))
            dms.set_data("Release", 18, , , dms.get_data("Result", 13, , ))

            If dms.get_data("Result", 11, , ) <> "" Then
                ' Available and allocated loyalty points both start at the value in Result
                ' attribute 11.
                DmsPaymentMethod1.LoyaltyPointsAvailable = dms.get_data("Result", 11, , )
                DmsPaymentMethod1.LoyaltyPointsAllocated = dms.get_data("Result", 11, , )
            End If

            If dms.get_datanumeric("Jobcard", 145, ,) > 0 Then
                grpMot.Visible = True
                If dms.get_data("Release", 12, ,) = "" Then
                    ' When the job has a positive value in attribute 145, the MOT group is shown.
                    ' An MOT expiry missing from Result is defaulted to 365 days after dms.Date.
                    dms.set_datanumeric("Release", 12, , , dms.Date + 365)
                End If
            End If

            If dms.get_data("Jobcard", 14, 1, ) <> "" Then
                ' The loan car is built from its reference, the job number and the store. The
                ' description and the current return date and time are pre-filled, leaving the
                ' mileage for the user; ValidateLoanCar requires it.
                _loanCar = New LoanCarRelease(dms.get_data("Jobcard", 14, 1, ), dms.get_data("Jobcard", 47, 0, ), dms)
                If _loanCar.RecordExists Then
                    dms.set_data("loancar", 1, , , _loanCar.VehicleDescription)
                    dms.set_dataDate("loancar", 3, , , DateTime.Now.ToShortDateString)
                    dms.set_dataTime("loancar", 4, , , DateTime.Now.ToShortTimeString)
                End If
            End If

            dms.set_data("Release", 25, , , dms.get_data("Result", 19, , ))
            dms.set_data("Release", 26, , , dms.get_data("Result", 20, , ))

            CsiLoad()

        Catch ex As Exception
            ' Errors after the "Result" check are only logged, so the form may open with some
            ' fields unfilled.
            WriteDiagnostics("frmReleaseJob.vb_frmReleaseJob_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelease.Click

        Try
            ' ProcessTransaction is an Async Sub and reports its own errors through its own Try,
            ' so failures inside it are not seen here.
            ProcessTransaction()
        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_btnRelease_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnCreateAppointment_Click(sender As Object, e As EventArgs) Handles btnCreateAppointment.Click
        ' Passes the whole of Jobcard attribute 1, not the part before "." that cusID keeps.
        JobCard.CreateAppointment(dms.get_data("Jobcard", 1, 0, 0))
    End Sub



    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

        ' A past MOT expiry is rejected and restored to the value from Result attribute 12. The
        ' range check below then runs on that restored value.
        If dms.get_datanumeric("Release", 12, 1, 0) < dms.Date Then
            clsDmsData.DmsMsgbox("MOT Expiry date should be in the future!",
                           MsgBoxStyle.Exclamation, "Mot Date")
            dms.set_data("Release", 12, 1, 0, dms.get_data("Result", 12, 1, 0))
        End If

        ' A date less than 240 or more than 400 days ahead asks for confirmation, and No restores
        ' the original. With today as D, D+200 asks and D+365 passes silently.
        If dms.get_datanumeric("Release", 12, 1, 0) < dms.Date + 240 Or dms.get_datanumeric("Release", 12, 1, 0) > dms.Date + 400 Then

            Dim dte As String = dms.get_dataDate("Release", 12, 1, 0)
            Dim result As MsgBoxResult = clsDmsData.DmsMsgbox("Is " & dte &
                                                              " Correct?", MsgBoxStyle.YesNo, "Mot Date")
            If result = MsgBoxResult.No Then
                dms.set_data("Release", 12, 1, 0, dms.get_data("Result", 12, 1, 0))
            End If

        End If

    End Sub

    Private Sub dmsBtnLoanCarPrevNotes_Click(sender As Object, e As EventArgs) Handles dmsBtnLoanCarPrevNotes.Click
        GetNotes()
    End Sub

    Private Sub DmsPaymentMethod1_Load(sender As Object, e As EventArgs) Handles DmsPaymentMethod1.Load

    End Sub

    ''' <summary>
    ''' Steps run in a fixed order so that nothing is charged or released until the CSI check, date
    ''' check and loan car checks pass. Every Exit Sub still runs the Finally block, which clears
    ''' the in-progress flag.
    ''' </summary>
    Private Async Sub ProcessTransaction()

        If _releaseInProgress Then Exit Sub
        _releaseInProgress = True

        Try

            If Not CsiCheck() Then Exit Sub

            ' And binds tighter than Or. The prompt therefore appears when a non-empty
            ' next-service date (attribute 5) or a non-empty MOT expiry (attribute 12) is before
            ' dms.Date.
            If dms.get_datanumeric("Release", 5, , ) < dms.Date And dms.get_data("Release", 5, , ) <> "" _
                Or _
                dms.get_datanumeric("Release", 12, , ) < dms.Date And dms.get_data("Release", 12, , ) <> "" Then

                If clsDmsData.DmsMsgbox("Next Service or MOT date is historical! Continue?", MsgBoxStyle.YesNo, "Check Service & MOT Date") = MsgBoxResult.No Then Exit Sub

            End If

            If ValidateLoanCar() = False Then
                Exit Sub
            End If

            'hide cancel btn if card process
            If DmsPaymentMethod1.PaymentType = 0 And dms.get_datanumeric("Release", 9, , ) <> 0 And dms.get_data("Release", 20, , ) = "" Then

                ' Cancel is disabled while the card payment is awaited. It is re-enabled on a
                ' card error or an exception.
                Me.btnCancel.Enabled = False

                Dim results As Object

                Dim clsCardPayment As DorleVo.CardPayment = New CardPayment(dmsuser.BranchNo)

                results = Await clsCardPayment.ProcessCreditCardTransaction(dms.get_data("Release", 9, , ))
                ' Element 0 is success and element 1 is the reference or error text. "NoSetUp"
                ' lets the release go ahead without a card payment.
                If results(0) Then
                    dms.set_data("Release", 20, , , results(1))
                ElseIf Not results(1) = "NoSetUp" Then
                    clsDmsData.DmsMsgbox("Card payments error: " & results(1))
                    Me.btnCancel.Enabled = True
                    Exit Sub
                End If

            End If

            ' The payment control's customer and loyalty figures are copied into attributes 15 to
            ' 17 just before the release call, so they reflect the form's final state.
            dms.set_data("Release", 15, , , DmsPaymentMethod1.CustomerId)
            dms.set_data("Release", 16, , , DmsPaymentMethod1.LoyaltyPointsAllocated)
            dms.set_data("Release", 17, , , DmsPaymentMethod1.LoyaltyPointsRedeemed)

            dms.CreateRecordOnly("Result2")
            dms.record("Result2") = dms.CallProg("WIN.WORKS.RELEASE.JOB", dms.record("Release"))
            ' Anything other than "1" shows the server's reason from attribute 2 and leaves the
            ' form open, with Cancel still disabled if a card payment was taken.
            If dms.get_data("Result2", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result2", 2, , ), MsgBoxStyle.Exclamation, "Release Job")
            Else

                ' The GDPR form is offered for cusID only when Jobcard attribute 3 is empty and
                ' the form reports that it should be shown.
                If dms.get_data("Jobcard", 3, , ) = "" Then
                    Dim frmGdpr As New JalriTo.frmGdpr(cusID, False)
                    If frmGdpr.ShouldIShow Then
                        frmGdpr.ShowDialog()
                    End If
                    frmGdpr.Dispose()
                    frmGdpr = Nothing
                End If

                If dmsuser.HasLicence("DocImageWorkshop") Then
                    Dim dmsform As New EvlaTo.DmsForm
                    EvlaTo.DmsForm.DownLoadForm("iMageJobSeperator")
                    ' The separator form's fields are filled in order from the job number with the
                    ' branch appended, then the customer name, registration, vehicle and today's
                    ' date.
                    dmsform.PrintForm("iMageJobSeperator" & dmsuser.BranchNo,
                                      {"JobNo",
                                        "Customer",
                                        "RegNo",
                                        "Vehicle",
                                        "Date"},
                                      {dms.get_datanumeric("JobCard", 47) & "." &
                                       dmsuser.BranchNo,
                                        dms.get_data("JobCard", 45),
                                        dms.get_data("JobCard", 2),
                                        dms.get_data("JobCard", 46),
                                        Now.ToShortDateString}
                                  )
                End If

                If dms.hasLicence("CSI") Then
                    ' The CSI steps run only after a successful release. Their errors are
                    ' reported, but the dialog still closes with OK.
                    CsiSendSms()
                    CsiSendEmail()
                    CsiSetFlag()
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        Catch ex As Exception
            WriteDiagnostics("frmReleaseJob.vb_btnRelease_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox("There was a problem releasing the job: " & ex.Message,
                                              MsgBoxStyle.Exclamation, "Release Job")
            Me.btnCancel.Enabled = True
        Finally
            _releaseInProgress = False
        End Try


    End Sub

    Private Async Sub btnUpdateMot_Click(sender As Object, e As EventArgs) Handles btnUpdateMot.Click

        ' Without a registration in Jobcard attribute 2 no lookup is made.
        If dms.get_data("Jobcard", 2) = "" Then Exit Sub

        Dim motDate As String

        dms.PleaseWait("Checking MOT Database")
        motDate = Await _motCheckService.MotSearchAsync(dms.get_data("Jobcard", 2))

        ' An empty result leaves the MOT expiry already on the form unchanged.
        If motDate <> "" Then
            dms.set_data("Release", 12, 1, 0, motDate)
        End If

        dms.PleaseWaitClear()

    End Sub

End Class
