' Builds XML submissions for customers, enquiries and activities from records passed in as
' DynamicArray values, and sends each one through sc along with the dealershipId and password. The
' constructor fetches those credentials by calling WEBVC.CA.INIT, so it must run before any
' submission. Helper functions translate local codes into outgoing codes. Most of them locate a
' word in position 2 of a PROFILE.TABLES record and return position 1 at the same index, or the
' first entry when the word is not found. Most submit methods catch errors and log them through
' WriteDiagnostics; addEnquiry has no handler, so its errors reach the caller.
Imports PrideRel
Imports DorleVo.clsDmsData
Imports System.Xml
Imports System.Xml.Linq
Imports System.IO
Imports DmsManufacturerInterfaces.SMGB.cadatahub
Imports System.Web
Imports Extensions

Public Class NavigatorSGB
    ''' <summary>
    ''' Appends the message to LogFile only when that file already exists, so logging never creates
    ''' the file. Any exception is swallowed so that logging cannot interrupt a submission.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)
        Try
            ' The date and time are joined directly to ex with no separator, which is why the
            ' catch blocks pass a message that starts with a space.
            Dim FileName As String = DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToShortTimeString & ex
            If File.Exists(LogFile) = True Then
                Using sw As StreamWriter = File.AppendText(LogFile)
                    sw.WriteLine(FileName)
                End Using ' closes streamwriter
            End If
        Catch
        End Try
    End Sub


    Public Event Diagnostics_Message_Received(ByVal Msg As String)
    Private _disposed As Boolean = False
    ''' <summary>
    ''' Holds the response string from the most recent sc.AddCustomer or sc.AddEnquiry call; it is
    ''' public so callers can read it after those subs return.
    ''' </summary>
    Public result As String = ""
    ''' <summary>
    ''' Shared by the submit methods, which re-create and refill named records such as "Activity",
    ''' "Customer", "tmp", "title", "Enquiry" and "enq" on each call. Helpers that need their own
    ''' records use a local instance instead.
    ''' </summary>
    Dim dms As DorleVo.clsDmsData
    Dim sc As DmsManufacturerInterfaces.SMGB.cadatahub

    Dim BranchNo As String
    Dim userStaffNo As String
    ''' <summary>
    ''' dealershipId and password are set once in the constructor from the "credentials" record and
    ''' are passed to every sc call.
    ''' </summary>
    Dim password As String = ""
    Dim dealershipId As String = ""
    ''' <summary>
    ''' Overwritten by each activity submission with the result of getMfgCustomerUrn; no other
    ''' method reads it.
    ''' </summary>
    Dim mfgCustomerUrn As String = ""
    Public Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Only sets _disposed, so a second Dispose call has no further effect.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not _disposed Then

            _disposed = True
        End If
    End Sub

    Sub EnsureDisposed()


    End Sub

    ''' <summary>
    ''' Returns local time in a year-month-day, 'T', hours:minutes:seconds form with a zzz offset
    ''' such as +01:00. With no As clause, the return type is Object.
    ''' </summary>
    Public Function CurrentTimeStampAdf()
        Dim createdDate As DateTime = DateTime.Now()
        Return createdDate.ToString("yyyy-MM-ddTHH:mm:sszzz")
    End Function

    ''' <summary>
    ''' Reads the CUSTOMERS record for customerNo into the shared "enq" record and returns the part
    ''' of position 10 after its first "." (for example "AB.123" gives "123"). If there is no ".",
    ''' IndexOf returns -1, so the whole value is returned. Any read error is swallowed and "" is
    ''' returned.
    ''' </summary>
    Function getMfgCustomerUrn(ByVal customerNo As String)
        Dim mnfCustomerUrn As String = ""

        Try
            dms.createrecord("enq", "CUSTOMERS", customerNo, DorleVo.clsDmsData.ReadAction.Normal)
            Dim custArray() As String = dms.get_record("enq").StringVal.Split(AM)
            Dim mfg As String = dms.get_data("enq", 10, 0, 0)
            mnfCustomerUrn = mfg.Substring(mfg.IndexOf(".") + 1)

        Catch ex As Exception

        End Try
        Return mnfCustomerUrn
    End Function
    ''' <summary>
    ''' Submits two activities from the same record. updatePrevAct first sends the activity whose
    ''' urn is at position 12, and then this method sends the one whose urn is at position 3. An
    ''' exception thrown inside updatePrevAct before its own Try lands in this Try and skips the
    ''' second submission.
    ''' </summary>
    Sub addActivity(ByVal record As DynamicArray)
        Try
            updatePrevAct(record)
            dms.CreateRecordOnly("Activity")
            dms.set_record("Activity", record)
            ' Position 1 of the activity record is the customer number; the looked-up value is
            ' used for both mfgcustomerurn and mfgenquiryurn.
            mfgCustomerUrn = getMfgCustomerUrn(dms.get_data("Activity", 1, 0, 0))
            ' customerurn and jalritourn both come from position 1, and dmsenquiryurn and
            ' enquiryurn both come from position 4. isprospecting and disabled are fixed at "1"
            ' and "0". updatedby is the caller's staff number translated by getSGBStaffNo.
            Dim xml As XDocument = New XDocument(
                      New XElement("Submission",
                                   New XElement("Activity",
                                                New XElement("customerurn", dms.get_data("Activity", 1, 0, 0)),
                                                New XElement("mfgcustomerurn", mfgCustomerUrn),
                                                New XElement("jalritourn", dms.get_data("Activity", 1, 0, 0)),
                                                New XElement("dmsenquiryurn", dms.get_data("Activity", 4, 0, 0)),
                                                New XElement("enquiryurn", dms.get_data("Activity", 4, 0, 0)),
                                                New XElement("mfgenquiryurn", mfgCustomerUrn),
                                                New XElement("activityurn", dms.get_data("Activity", 3, 0, 0)),
                                                New XElement("activitytype", dms.get_data("Activity", 5, 0, 0)),
                                                New XElement("isprospecting", "1"),
                                                New XElement("activitycategory", dms.get_data("Activity", 6, 0, 0)),
                                                New XElement("activitystart", dms.get_data("Activity", 7, 0, 0)),
                                                New XElement("activityend", dms.get_data("Activity", 8, 0, 0)),
                                                New XElement("activitynotes", dms.get_data("Activity", 15, 0, 0)),
                                                New XElement("status", dms.get_data("Activity", 14, 0, 0)),
                                                New XElement("targetmet", dms.get_data("Activity", 13, 0, 0)),
                                                New XElement("disabled", "0"),
                                                New XElement("Statistics",
                                                    New XElement("updated", CurrentTimeStampAdf()),
                                                    New XElement("updatedby", getSGBStaffNo(userStaffNo))
                                                )
                                            )
                                    ))
            Dim resultData As String = xml.ToString
            ' The response from sc.AddActivity is only shown to the user through DmsMsgbox and is
            ' not parsed. Failures are written to the log with a leading space.
            DmsMsgbox(sc.AddActivity(dealershipId, password, xml.ToString), MsgBoxStyle.OkOnly, Nothing)
        Catch ex As Exception
            WriteDiagnostics(" " & ex.Message)

        End Try


    End Sub
    ''' <summary>
    ''' Builds the same payload as addActivity except that activityurn comes from position 12 and an
    ''' extra activitycontactmethod of "0" is sent. The two record-setup lines run outside the Try,
    ''' so their exceptions propagate to the caller.
    ''' </summary>
    Sub updatePrevAct(ByVal record As DynamicArray)
        dms.CreateRecordOnly("Activity")
        dms.set_record("Activity", record)
        Try
            mfgCustomerUrn = getMfgCustomerUrn(dms.get_data("Activity", 1, 0, 0))
            Dim xml As XDocument = New XDocument(
                      New XElement("Submission",
                                   New XElement("Activity",
                                                New XElement("customerurn", dms.get_data("Activity", 1, 0, 0)),
                                                New XElement("mfgcustomerurn", mfgCustomerUrn),
                                                New XElement("jalritourn", dms.get_data("Activity", 1, 0, 0)),
                                                New XElement("dmsenquiryurn", dms.get_data("Activity", 4, 0, 0)),
                                                New XElement("enquiryurn", dms.get_data("Activity", 4, 0, 0)),
                                                New XElement("mfgenquiryurn", mfgCustomerUrn),
                                                New XElement("activityurn", dms.get_data("Activity", 12, 0, 0)),
                                                New XElement("activitytype", dms.get_data("Activity", 5, 0, 0)),
                                                New XElement("isprospecting", "1"),
                                                New XElement("activitycategory", dms.get_data("Activity", 6, 0, 0)),
                                                New XElement("activitystart", dms.get_data("Activity", 7, 0, 0)),
                                                New XElement("activityend", dms.get_data("Activity", 8, 0, 0)),
                                                New XElement("activitynotes", dms.get_data("Activity", 15, 0, 0)),
                                                New XElement("status", dms.get_data("Activity", 14, 0, 0)),
                                                New XElement("targetmet", dms.get_data("Activity", 13, 0, 0)),
                                                New XElement("activitycontactmethod", "0"),
                                                New XElement("disabled", "0"),
                                                New XElement("Statistics",
                                                    New XElement("updated", CurrentTimeStampAdf()),
                                                    New XElement("updatedby", getSGBStaffNo(userStaffNo))
                                                )
                                            )
                                    ))
            Dim resultData As String = xml.ToString
            DmsMsgbox(sc.AddActivity(dealershipId, password, xml.ToString), MsgBoxStyle.OkOnly, Nothing)
        Catch ex As Exception
            WriteDiagnostics(" " & ex.Message)

        End Try


    End Sub
    ''' <summary>
    ''' Copies the record into "Customer" and resolves the title into the "title" record, with the
    ''' code at position 1 and the gender letter at position 2. It then fills the address through
    ''' WIN.CUSTOMER.ADDRESS, builds the Customer XML and sends it through sc.AddCustomer, storing
    ''' the response in result.
    ''' </summary>
    Sub AddCustomer(ByVal record As DynamicArray)
        Try


            dms.CreateRecordOnly("Customer")
            dms.CreateRecordOnly("tmp")
            dms.get_record("Customer").StringVal = record.StringVal
            ' Position (2,1) of the customer record is the title text; forename and surname are
            ' read from (2,2) and (2,3) below.
            Dim titleText As String = getTitleCode(dms.get_data("Customer", 2, 1, 0).ToString)
            dms.CreateRecordOnly("title")
            dms.get_record("title").StringVal = titleText
            ' The customer's position 3 goes into tmp position 1 and "1" into (1,2) before the
            ' call. The returned record replaces tmp, and the address is then read from tmp:
            ' postcode from 3, houseno from 4 and address lines from (2,1) to (2,4).
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Customer", 3, 0, 0))
            dms.set_data("tmp", 1, 2, 0, "1")
            dms.set_record("tmp", dms.CallProg("WIN.CUSTOMER.ADDRESS", dms.get_record("tmp")))

            ' homephone and workphone each join two sub-positions with a space, so when both are
            ' empty the element holds a single space. All contact and marketing flags are fixed at
            ' "1", and gender comes from the title lookup.
            Dim xml As XDocument = New XDocument(
                      New XElement("Submission",
                                   New XElement("Customer",
                                                New XElement("customerurn", dms.get_data("Customer", 1, 0, 0)),
                                                New XElement("jalritourn", dms.get_data("Customer", 1, 0, 0)),
                                                New XElement("title", dms.get_data("title", 1, 0, 0)),
                                                New XElement("forename", dms.get_data("Customer", 2, 2, 0)),
                                                New XElement("surname", dms.get_data("Customer", 2, 3, 0)),
                                                New XElement("Address",
                                                    New XElement("postcode", dms.get_data("tmp", 3, 0, 0)),
                                                    New XElement("houseno", dms.get_data("tmp", 4, 0, 0)),
                                                    New XElement("address1", dms.get_data("tmp", 2, 1, 0)),
                                                    New XElement("address2", dms.get_data("tmp", 2, 2, 0)),
                                                    New XElement("address3", dms.get_data("tmp", 2, 3, 0)),
                                                    New XElement("address4", dms.get_data("tmp", 2, 4, 0))
                                                ),
                                                New XElement("homephone", dms.get_data("Customer", 5, 1, 1) & " " & dms.get_data("Customer", 5, 1, 2)),
                                                New XElement("workphone", dms.get_data("Customer", 5, 4, 1) & " " & dms.get_data("Customer", 5, 4, 2)),
                                                New XElement("mobilephone", dms.get_data("Customer", 5, 5, 1)),
                                                New XElement("email", dms.get_data("Customer", 5, 3, 1)),
                                                New XElement("gender", dms.get_data("title", 2, 0, 0)),
                                                New XElement("acceptmarketing", "1"),
                                                New XElement("homephonecontact", "1"),
                                                New XElement("workphonecontact", "1"),
                                                New XElement("mobilephonecontact", "1"),
                                                New XElement("emailcontact", "1"),
                                                New XElement("postcontact", "1"),
                                                New XElement("homemarketingcontact", "1"),
                                                New XElement("workmarketingcontact", "1"),
                                                New XElement("mobilemarketingcontact", "1"),
                                                New XElement("smsmarketingcontact", "1"),
                                                New XElement("emailmarketingcontact", "1"),
                                                New XElement("postmarketingcontact", "1"),
                                                New XElement("socialfbmarketingcontact", "1"),
                                                New XElement("socialtwittermarketingcontact", "1"),
                                                New XElement("disabled", "0"),
                                                New XElement("Statistics",
                                                                New XElement("updated", CurrentTimeStampAdf()),
                                                                New XElement("updatedby", getSGBStaffNo(userStaffNo))
                                                            )
                                            )
                                    ))
            ' The XML is logged before sending and the response after it; both lines appear only
            ' if LogFile exists.
            WriteDiagnostics(xml.ToString)
            result = sc.AddCustomer(dealershipId, password, xml.ToString)
            WriteDiagnostics(result)
        Catch ex As Exception
            WriteDiagnostics(" " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses a local clsDmsData that hides the shared field, so its "Title" record never touches the
    ''' shared records. It maps the upper-cased title to a numeric code and a gender letter and
    ''' returns the whole record string for AddCustomer to load as "title". For example, "Mrs" gives
    ''' code 2 and gender F. A Nothing title makes ToUpper throw, which is caught, and "" is
    ''' returned.
    ''' </summary>
    Function getTitleCode(ByVal title As String)
        Dim dms As New DorleVo.clsDmsData
        Dim titleCode As String = ""

        Try
            Select Case title.ToUpper
                Case "MR"
                    dms.set_data("Title", 1, 0, 0, "1")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "MRS"
                    dms.set_data("Title", 1, 0, 0, "2")
                    dms.set_data("Title", 2, 0, 0, "F")

                Case "SIR"
                    dms.set_data("Title", 1, 0, 0, "3")
                    dms.set_data("Title", 2, 0, 0, "M")


                Case "DR"
                    dms.set_data("Title", 1, 0, 0, "4")
                    dms.set_data("Title", 2, 0, 0, "M")


                Case "PROFESSOR"
                    dms.set_data("Title", 1, 0, 0, "5")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "MS"
                    dms.set_data("Title", 1, 0, 0, "6")
                    dms.set_data("Title", 2, 0, 0, "F")

                Case "MISS"
                    dms.set_data("Title", 1, 0, 0, "7")
                    dms.set_data("Title", 2, 0, 0, "F")

                Case "LADY"
                    dms.set_data("Title", 1, 0, 0, "8")
                    dms.set_data("Title", 2, 0, 0, "F")


                Case "CAPTAIN"
                    dms.set_data("Title", 1, 0, 0, "10")
                    dms.set_data("Title", 2, 0, 0, "M")

                ' Matches only the exact combined text after upper-casing, so a value such as
                ' "MR&MRS" without spaces falls through to Case Else.
                Case "MR & MRS"
                    dms.set_data("Title", 1, 0, 0, "11")
                    dms.set_data("Title", 2, 0, 0, "M")

                ' Both spellings map to code 14.
                Case "REVERAND", "REVEREND"
                    dms.set_data("Title", 1, 0, 0, "14")
                    dms.set_data("Title", 2, 0, 0, "M")


                Case "GENERAL"
                    dms.set_data("Title", 1, 0, 0, "20")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "MAJOR"
                    dms.set_data("Title", 1, 0, 0, "21")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "COLONEL"
                    dms.set_data("Title", 1, 0, 0, "22")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "COUNCILLOR"
                    dms.set_data("Title", 1, 0, 0, "24")
                    dms.set_data("Title", 2, 0, 0, "M")

                Case "LORD"
                    dms.set_data("Title", 1, 0, 0, "25")
                    dms.set_data("Title", 2, 0, 0, "M")


                Case "OTHER"
                    dms.set_data("Title", 1, 0, 0, "99")
                    dms.set_data("Title", 2, 0, 0, "M")
                ' Unrecognised titles get the same code 99 and gender M as "OTHER".
                Case Else
                    dms.set_data("Title", 1, 0, 0, "99")
                    dms.set_data("Title", 2, 0, 0, "M")

            End Select
            titleCode = dms.get_record("Title").StringVal

        Catch ex As Exception
            WriteDiagnostics(" " & ex.Message)
        End Try
        Return titleCode
    End Function

    ''' <summary>
    ''' Builds the lookup key from the position number; for example, 3 gives "ENQUIRY.SOURCE.3".
    ''' </summary>
    Function getMediaSource(ByVal eSourcePos As Integer)
        Dim mdCode As String = ""
        Dim sCode As String
        Dim dms As New DorleVo.clsDmsData
        sCode = "ENQUIRY.SOURCE." & eSourcePos
        Try
            dms.createrecord("eSource", "PROFILE.TABLES", sCode, DorleVo.clsDmsData.ReadAction.Normal)
        Catch ex As Exception
        End Try

        Return mdCode
    End Function

    ''' <summary>
    ''' Chains three lookups: the customer's sales profile gives a position, that position picks a
    ''' word from table S1, and the word is located in position 2 of CA.ENQUIRY.SALESTYPE. The code
    ''' at the same index in position 1 is returned. Any exception returns "P".
    ''' </summary>
    Function getSalesType(ByVal CustomerID As String)
        Dim stype As String = "P"
        Dim dms As New DorleVo.clsDmsData
        Try
            dms.createrecord("sTypePos", "CUSTOMERS.PROFILE.SALES", CustomerID, DorleVo.clsDmsData.ReadAction.Normal)
            Dim typePos As String = dms.get_data("sTypePos", 1, 0, 0)
            dms.createrecord("sTypeWord", "PROFILE.TABLES", "S1", DorleVo.clsDmsData.ReadAction.Normal)
            Dim typeWord As String = dms.get_data("sTypeWord", 1, typePos, 0)
            dms.createrecord("sTypeCode", "PROFILE.TABLES", "CA.ENQUIRY.SALESTYPE", DorleVo.clsDmsData.ReadAction.Normal)
            Dim st As String = dms.locate("sTypeCode", typeWord, 2, 0)
            Dim stp As String = ""
            ' A match gives an index greater than 0; otherwise the first code in the table is used
            ' as the default.
            If st > 0 Then
                stp = dms.get_data("stypeCode", 1, st, 0)
            Else
                stp = dms.get_data("stypeCode", 1, 1, 0)
            End If
            stype = stp
            Return stype
        Catch ex As Exception
            stype = "P"
            WriteDiagnostics("Error getSalesType" & ex.Message)
        End Try

        Return stype
    End Function

    ''' <summary>
    ''' cMethodPos selects a word from position 3 of ENQUIRY.TYPES. That word is located in position
    ''' 2 of CA.CONTACT.METHOD, and the matching position 1 entry is returned, or the first entry
    ''' when there is no match. Errors return "".
    ''' </summary>
    Function getContactMethod(ByVal cMethodPos As String)
        Dim caMethod As String = ""
        Dim dms As New DorleVo.clsDmsData
        Dim caMethodText As String = ""
        Try
            dms.createrecord("eType", "PROFILE.TABLES", "ENQUIRY.TYPES", DorleVo.clsDmsData.ReadAction.Normal)
            Dim typeWord As String = dms.get_data("eType", 3, cMethodPos, 0)
            dms.createrecord("CMType", "PROFILE.TABLES", "CA.CONTACT.METHOD", DorleVo.clsDmsData.ReadAction.Normal)
            Dim methodPos As Integer = dms.locate("CMType", typeWord, 2, 0)
            Dim st As String = ""

            If methodPos > 0 Then
                st = dms.get_data("CMType", 1, methodPos, 0)
            Else
                st = dms.get_data("CMType", 1, 1, 0)
            End If
            caMethodText = st

        Catch ex As Exception

        End Try
        Return caMethodText
    End Function
    ''' <summary>
    ''' Locates the caller's staff number in position 2 of the staff table and returns the entry at
    ''' the same index in position 1, or the first entry when there is no match. The table read sits
    ''' outside the Try, so a failure there propagates to the caller.
    ''' </summary>
    Function getSGBStaffNo(ByVal Staffno As String)
        Dim staff As String = ""
        Dim sPeople As String = ""
        Dim dms As New DorleVo.clsDmsData
        dms.createrecord("staff", "PROFILE.TABLES", "SUZUKI.STAFF", DorleVo.clsDmsData.ReadAction.Normal)
        Try

            Dim staffPos As Integer = dms.locate("staff", Staffno, 2, 0)
            If staffPos > 0 Then
                sPeople = dms.get_data("staff", 1, staffPos, 0)
            Else
                sPeople = dms.get_data("staff", 1, 1, 0)
            End If
            staff = sPeople
        Catch ex As Exception

        End Try
        Return staff
    End Function
    ''' <summary>
    ''' Returns "0" only for "USED"; "NEW", blank and any other text give "1". A Nothing value makes
    ''' ToUpper throw, and "" is returned.
    ''' </summary>
    Private Function isNewVehicle(ByVal newUsed As String)
        Dim result As String = ""

        Try
            Select Case newUsed.ToUpper
                Case "USED"
                    result = "0"
                Case "NEW"
                    result = "1"

                Case Else
                    result = "1"

            End Select
        Catch ex As Exception

        End Try

        Return result
    End Function
    ''' <summary>
    ''' Checks the flag values at position 1, indexes 9, 8, 6, 4 and 2, in that order, and the first
    ''' one equal to "1" decides the status. For example, if both 2 and 6 are "1", the result is 5
    ''' because 6 is checked first. No flag set, or an exception, gives 2.
    ''' </summary>
    Private Function getStatus(ByVal record As DynamicArray)
        Dim eStatus As Integer = 0
        Dim dms As New DorleVo.clsDmsData
        dms.CreateRecordOnly("status")
        dms.get_record("status").StringVal = record.StringVal
        Try


            If dms.get_data("status", 1, 9, 0) = "1" Then
                eStatus = 0
            ElseIf dms.get_data("status", 1, 8, 0) = "1" Then
                eStatus = 7
            ElseIf dms.get_data("status", 1, 6, 0) = "1" Then
                eStatus = 5

            ElseIf dms.get_data("status", 1, 4, 0) = "1" Then
                eStatus = 4

            ElseIf dms.get_data("status", 1, 2, 0) = "1" Then
                eStatus = 3

            Else
                eStatus = 2

            End If
        Catch ex As Exception
            eStatus = 2
        End Try

        Return eStatus


    End Function
    ''' <summary>
    ''' Has no Try, so any lookup or sc.AddEnquiry failure reaches the caller. Sales type is derived
    ''' from the customer number at position 3, contact method from (2,3) and status from getStatus.
    ''' The media source sent is always "OTH".
    ''' </summary>
    Sub addEnquiry(ByVal record As DynamicArray)
        dms.CreateRecordOnly("Enquiry")

        dms.createrecord("staff", "PROFILE.TABLES", "SUZUKI.STAFF", DorleVo.clsDmsData.ReadAction.Normal)
        Dim conect As String = dms.get_record("staff").StringVal
        dms.get_record("Enquiry").StringVal = record.StringVal

        Dim enquiryArray() As String = dms.get_record("Enquiry").StringVal.Split(DorleVo.clsDmsData.AM)
        Dim salesType As String = getSalesType(dms.get_data("Enquiry", 3, 0, 0).ToString)
        Dim contacttMethod As String = getContactMethod(dms.get_data("Enquiry", 2, 3, 0).ToString)
        Dim sourcePos As Integer = 0
        ' If the value is not numeric, TryParse leaves sourcePos at 0.
        Integer.TryParse(dms.get_data("Enquiry", 2, 2, 0).ToString, sourcePos)
        Dim sourceCode As String = getMediaSource(sourcePos)
        Dim mediaSource As String = "OTH"
        Dim custName As String
        Dim nameText As String = dms.get_data("Enquiry", 11, 0, 0).ToString
        If nameText.IndexOf(" ") >= 0 Then
            custName = nameText.Substring(0, nameText.IndexOf(" "))
        Else
            custName = nameText
        End If


        Dim status As Integer = getStatus(dms.get_record("Enquiry"))
        Dim isNewVehicle As String = Me.isNewVehicle(dms.get_data("Enquiry", 8, 0, 0))
        Dim hasPX As String = ""
        ' haspx is "1" when position 47 is non-empty; otherwise the element is sent empty rather
        ' than "0".
        If Not dms.get_data("Enquiry", 47, 0, 0) = "" Then
            hasPX = "1"
        End If
        ' The vehicle description joins positions 47, 48 and 49 with single spaces, and manu and
        ' model repeat 47 and 48.
        Dim xml As XDocument = New XDocument(
                      New XElement("Submission",
                                   New XElement("Enquiry",
                                                New XElement("customerurn", dms.get_data("Enquiry", 3, 0, 0)),
                                                New XElement("enquiryurn", dms.get_data("Enquiry", 4, 0, 0)),
                                                New XElement("salestype", salesType),
                                                New XElement("ispartofmultipurchase", "0"),
                                                New XElement("contactsource", "1"),
                                                New XElement("contactmethod", contacttMethod),
                                                New XElement("mediasource", mediaSource),
                                                New XElement("ModelOfInterest",
                                                             New XElement("Vehicle",
                                                                          New XElement("isnewvehicle", isNewVehicle),
                                                                          New XElement("description", dms.get_data("Enquiry", 47, 0, 0) & " " & dms.get_data("Enquiry", 48, 0, 0) & " " & dms.get_data("Enquiry", 49, 0, 0)),
                                                                          New XElement("manu", dms.get_data("Enquiry", 47, 0, 0)),
                                                                          New XElement("model", dms.get_data("Enquiry", 48, 0, 0)),
                                                                          New XElement("isavailable", "1"),
                                                                          New XElement("vehicletype", "1")
                                                                       )),
                                                New XElement("disabled", "0"),
                                                New XElement("status", status),
                                                New XElement("haspx", hasPX),
                                                New XElement("wasprospected", "0"),
                                                New XElement("Statistics",
                                                    New XElement("updated", CurrentTimeStampAdf()),
                                                    New XElement("updatedby", getSGBStaffNo(userStaffNo))
                                                    )
                                                )
                                    ))
        ' Adds VehiclesPX as the last child of Enquiry, after Statistics. The part-exchange
        ' vehicle reuses positions 47 to 49 with isnewvehicle set to 0.
        If hasPX = "1" Then
            xml...<Enquiry>.Last.Add(<VehiclesPX/>)
            xml...<VehiclesPX>.Last.Add(<Vehicle>
                                            <isnewvehicle>0</isnewvehicle>
                                            <description><%= dms.get_data("Enquiry", 47, 0, 0) & " " & dms.get_data("Enquiry", 48, 0, 0) & " " & dms.get_data("Enquiry", 49, 0, 0) %></description>
                                            <manu><%= dms.get_data("Enquiry", 47, 0, 0) %></manu>
                                            <model><%= dms.get_data("Enquiry", 48, 0, 0) %></model>
                                            <isavailable>1</isavailable>
                                            <nvdid>0</nvdid>
                                            <vehicletype>1</vehicletype>
                                        </Vehicle>)
        End If
        ' The response is stored in result and logged before the XML, the reverse of the order
        ' used in AddCustomer.
        result = sc.AddEnquiry(dealershipId, password, xml.ToString)
        WriteDiagnostics(result)
        WriteDiagnostics(xml.ToString)

    End Sub

    ''' <summary>
    ''' Calls WEBVC.CA.INIT with the branch number in position 1 and a fixed name in position 2.
    ''' Positions 2 and 3 of the returned record become dealershipId and password, which every later
    ''' sc call depends on.
    ''' </summary>
    Sub New(ByVal BranchNumber As String, ByVal staffNum As String)
        BranchNo = BranchNumber
        userStaffNo = staffNum
        dms = New DorleVo.clsDmsData
        sc = New SMGB.cadatahub
        dms.CreateRecordOnly("params")
        dms.CreateRecordOnly("credentials")
        dms.set_data("params", 1, 0, 0, BranchNumber)
        dms.set_data("params", 2, 0, 0, "SUZUKI")
        dms.set_record("credentials", dms.CallProg("WEBVC.CA.INIT", dms.get_record("params")))
        dealershipId = dms.get_data("credentials", 2, 0, 0)
        password = dms.get_data("credentials", 3, 0, 0)

    End Sub

End Class
