' Turns dealer-system customer and enquiry records into XML Submission documents and sends them
' through the cadatahub client, logging each request and reply to the diagnostics file. The
' constructor runs first: it calls the init program with the branch number and keeps the returned
' dealership id and password, which both sends pass along. AddCustomer and addEnquiry each copy
' the incoming DynamicArray into a named clsDmsData record and read its fields by position. They
' then translate local codes into remote codes through lookup helpers, most of which fall back to
' the first table entry when nothing matches. The staff number given at construction is mapped the
' same way for each Statistics/updatedby element.
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports System
Imports System.IO
Imports System.Xml
Imports System.Xml.Linq

Public Class NavigatorNrca
    ''' <summary>
    ''' Both are set by the constructor; staffNo is the local staff number that getNRCAStaffNo
    ''' translates for each updatedby element.
    ''' </summary>
    Dim BranchNo As String
    Dim staffNo As String
    ''' <summary>
    ''' Appends one line to clsDmsData.LogFile made of the short date, " - ", the short time and the
    ''' message. The message is joined with no separator, which is why callers pass exception text
    ''' with a leading space. The file is never created here: if it does not already exist nothing
    ''' is written, and any I/O error is swallowed so logging cannot break a send.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)
        Try
            Dim logRecord As String
            logRecord = DateTime.Now.ToShortDateString() & " - " & DateTime.Now.ToShortTimeString() + ex
            If File.Exists(clsDmsData.LogFile) = True Then
                Using w As StreamWriter = File.AppendText(clsDmsData.LogFile)
                    w.WriteLine(logRecord)
                End Using
            End If
        Catch
        End Try
    End Sub

    Public Event Diagnostics_Message_Received(ByVal Msg As String)
    Private _disposed As Boolean = False

    Public Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Only sets _disposed; any later call returns early.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)

        If _disposed Then Return

        _disposed = True
    End Sub

    Public Sub EnsureDisposed()

    End Sub
    Public Function makeActivity(ByVal record As DynamicArray)
        Return ""
    End Function

    ''' <summary>
    ''' Local time with its UTC offset, e.g. 14:05:09 in a UTC+1 zone ends in T14:05:09+01:00; the T
    ''' is a literal separator. Each Statistics/updated element uses it.
    ''' </summary>
    Public Function CurrentTimeStampAdf()
        Return DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")

    End Function
    Public Function getActivityCode(ByVal act As String)
        Return ""
    End Function
    Public Sub addActivity(ByVal record As DynamicArray)
        Dim clsDms As New clsDmsData
        Dim cadatahub As New CAManuHub.cadatahub
        clsDms.CreateRecordOnly("CA")
        clsDms.set_record("CA", record)
        Dim arr() = clsDms.get_record("CA").StringVal.Split(clsDmsData.AM)
        Try
            clsDms.CreateRecordOnly("Activity")
            Dim xml As New XDocument(
              New XElement("Submission",
              New XElement("Activity",
                           New XElement("customerurn", ""),
                           New XElement("enquiryurn", ""),
                           New XElement("activityurn", ""),
                           New XElement("activitytype", ""),
                           New XElement("isprospecting", ""),
                           New XElement("activitycategory", ""),
                           New XElement("activitystart"),
                           New XElement("activityend", ""),
                           New XElement("activitynotes"),
                           New XElement("status", ""),
                           New XElement("targetmet", ""),
                           New XElement("disabled", "0"),
                           New XElement("Statistics",
                                     New XElement("updated", CurrentTimeStampAdf),
                                     New XElement("updatedby", getNRCAStaffNo(staffNo))
                              )
                           )))
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds a Customer submission from a customer record and sends it with the credentials from
    ''' the constructor. Any failure, including one from the address program or the remote call, is
    ''' caught and logged with a leading space, so the caller gets no error signal.
    ''' </summary>
    Public Sub AddCustomer(ByVal record As DynamicArray)
        Try
            Dim clsDms As New clsDmsData
            Dim wsdatahub As New CAManuHub.cadatahub

            clsDms.CreateRecordOnly("Customer")
            clsDms.CreateRecordOnly("tmp")
            clsDms.get_record("Customer").StringVal = record.StringVal
            ' The title text comes from position (2,1). getTitleCode returns a two-position
            ' record, code at 1 and gender letter at 2, which is stored as record title so both
            ' parts can be read when the XML is built.
            Dim title As String = getTitleCode(clsDms.get_data("Customer", 2, 1, 0).ToString)
            clsDms.CreateRecordOnly("title")
            clsDms.get_record("title").StringVal = title
            ' The address program receives position 1 set to the customer's position 3 value and
            ' (1,2) set to "1". Its reply replaces tmp, and the Address element then reads the
            ' postcode from position 3, the house number from 4 and the four lines from (2,1) to
            ' (2,4).
            clsDms.set_data("tmp", 1, 0, 0, clsDms.get_data("Customer", 3, 0, 0))
            clsDms.set_data("tmp", 1, 2, 0, "1")
            clsDms.set_record("tmp", clsDms.CallProg("WIN.CUSTOMER.ADDRESS", clsDms.get_record("tmp")))

            ' customerurn and jalritourn both take the customer's position 1 value. Phone numbers
            ' join two subvalues with a space, so parts "01234" and "567890" give "01234 567890",
            ' while two empty parts still yield a single space. The consent and marketing flags
            ' are fixed at "1" whatever the record holds.
            Dim xml As New XDocument(
                New XElement("Submission",
                New XElement("Customer",
                         New XElement("customerurn", clsDms.get_data("Customer", 1, 0, 0)),
                         New XElement("jalritourn", clsDms.get_data("Customer", 1, 0, 0)),
                         New XElement("title", clsDms.get_data("title", 1, 0, 0)),
                         New XElement("forename", clsDms.get_data("Customer", 2, 2, 0)),
                         New XElement("surname", clsDms.get_data("Customer", 2, 3, 0)),
                         New XElement("Address",
                                  New XElement("postcode", clsDms.get_data("tmp", 3, 0, 0)),
                                  New XElement("houseno", clsDms.get_data("tmp", 4, 0, 0)),
                                  New XElement("address1", clsDms.get_data("tmp", 2, 1, 0)),
                                  New XElement("address2", clsDms.get_data("tmp", 2, 2, 0)),
                                  New XElement("address3", clsDms.get_data("tmp", 2, 3, 0)),
                                  New XElement("address4", clsDms.get_data("tmp", 2, 4, 0))
                                 ),
                        New XElement("homephone", clsDms.get_data("Customer", 5, 1, 1) + " " + clsDms.get_data("Customer", 5, 1, 2)),
                        New XElement("workphone", clsDms.get_data("Customer", 5, 4, 1) + " " + clsDms.get_data("Customer", 5, 4, 2)),
                        New XElement("mobilephone", clsDms.get_data("Customer", 5, 5, 1)),
                        New XElement("email", clsDms.get_data("Customer", 5, 3, 1)),
                        New XElement("gender", clsDms.get_data("title", 2, 0, 0)),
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
                                     New XElement("updated", CurrentTimeStampAdf),
                                     New XElement("updatedby", getNRCAStaffNo(staffNo))
                                    )
                              )))
            ' The request is logged before sending, so a failed remote call still leaves its XML
            ' in the log when the log file exists.
            WriteDiagnostics(xml.ToString())
            ' dealershipId and password stay empty strings unless the constructor's init call
            ' returned them.
            Dim reply As String = wsdatahub.AddCustomer(dealershipId, password, xml.ToString)
            WriteDiagnostics(reply)
        Catch ex As Exception
            WriteDiagnostics(" " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Maps a title, ignoring case, to a remote title code and a gender letter, writes them to
    ''' positions 1 and 2 of record Title, and returns that record's string. For example "mrs" gives
    ''' code 2 with F, while "OTHER" and any unlisted title give 99 with M. Both spellings of
    ''' reverend map to 14. If title is Nothing, ToUpper throws, the error is logged and an empty
    ''' string is returned.
    ''' </summary>
    Public Function getTitleCode(ByVal title As String)
        Dim clsDms As New clsDmsData
        Dim titleCode As String = ""
        Try
            Select Case title.ToUpper
                Case "MR"
                    clsDms.set_data("Title", 1, 0, 0, "1")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "MRS"
                    clsDms.set_data("Title", 1, 0, 0, "2")
                    clsDms.set_data("Title", 2, 0, 0, "F")
                Case "SIR"
                    clsDms.set_data("Title", 1, 0, 0, "3")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "DR"
                    clsDms.set_data("Title", 1, 0, 0, "4")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "PROFESSOR"
                    clsDms.set_data("Title", 1, 0, 0, "5")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "MS"
                    clsDms.set_data("Title", 1, 0, 0, "6")
                    clsDms.set_data("Title", 2, 0, 0, "F")
                Case "MISS"
                    clsDms.set_data("Title", 1, 0, 0, "7")
                    clsDms.set_data("Title", 2, 0, 0, "F")
                Case "LADY"
                    clsDms.set_data("Title", 1, 0, 0, "8")
                    clsDms.set_data("Title", 2, 0, 0, "F")
                Case "CAPTAIN"
                    clsDms.set_data("Title", 1, 0, 0, "10")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "MR & MRS"
                    clsDms.set_data("Title", 1, 0, 0, "11")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "REVERAND", "REVEREND"
                    clsDms.set_data("Title", 1, 0, 0, "14")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "GENERAL"
                    clsDms.set_data("Title", 1, 0, 0, "20")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "MAJOR"
                    clsDms.set_data("Title", 1, 0, 0, "21")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "COLONEL"
                    clsDms.set_data("Title", 1, 0, 0, "22")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "COUNCILLOR"
                    clsDms.set_data("Title", 1, 0, 0, "24")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "LORD"
                    clsDms.set_data("Title", 1, 0, 0, "25")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case "OTHER"
                    clsDms.set_data("Title", 1, 0, 0, "99")
                    clsDms.set_data("Title", 2, 0, 0, "M")
                Case Else
                    clsDms.set_data("Title", 1, 0, 0, "99")
                    clsDms.set_data("Title", 2, 0, 0, "M")
            End Select
            titleCode = clsDms.get_record("Title").StringVal
        Catch ex As Exception
            WriteDiagnostics(" " + ex.Message)
        End Try
        Return titleCode
    End Function
    Public Function getMediaSource(ByVal eSourcePos As Integer)
        Dim src As String = ""
        Dim clsDms As New clsDmsData
        Dim appl As String = "ENQUIRY.SOURCE." & eSourcePos
        Try
            clsDms.createrecord("eSource", "PROFILE.TABLES", appl)

        Catch ex As Exception

        End Try

        Return src
    End Function
    ''' <summary>
    ''' Translates in two steps. The customer's sales profile at position 1 is an index into the S1
    ''' table, and the word found there is searched for in position 2 of the sales-type mapping
    ''' table. Example: index 3 picks the third S1 word; if that word is the 2nd value of position
    ''' 2, the result is the 2nd value of position 1. With no match the first entry is used, and any
    ''' exception yields "P".
    ''' </summary>
    Public Function getSalesType(ByVal CustomerID As String)
        Dim SalesType As String = "P"
        Dim ClsDms As New clsDmsData
        Try
            ClsDms.createrecord("sTypePos", "CUSTOMERS.PROFILE.SALES", CustomerID)
            Dim sTypePos As String = ClsDms.get_data("sTypePos", 1, 0, 0)
            ClsDms.createrecord("sTypeWord", "PROFILE.TABLES", "S1")
            Dim nrcaSalesWord As String = ClsDms.get_data("sTypeWord", 1, sTypePos, 0)
            ClsDms.createrecord("sTypeCode", "PROFILE.TABLES", "NISSAN.ENQUIRY.SALESTYPE")
            Dim NrcaPos As String = ClsDms.locate("sTypeCode", nrcaSalesWord, 2, 0)
            Dim stype As String = ""
            If NrcaPos > 0 Then
                stype = ClsDms.get_data("stypeCode", 1, NrcaPos, 0)
            Else
                stype = ClsDms.get_data("stypeCode", 1, 1, 0)
            End If
            SalesType = stype
        Catch ex As Exception
            SalesType = "P"
            WriteDiagnostics("Error getSalesType" & ex.Message)
        End Try
        Return SalesType
    End Function

    ''' <summary>
    ''' cMethodPos indexes position 3 of the enquiry-types table. The type found there is located in
    ''' position 2 of the contact-method mapping, and the code at the same index in position 1 is
    ''' returned, or the first code when it is not found. Errors return an empty string.
    ''' </summary>
    Public Function getContactMethod(ByVal cMethodPos As String)
        Dim src As String = ""

        Dim clsDms As New clsDmsData
        Dim eType As String
        Dim CMType As String
        Dim aPPl As String = ""
        Dim contactSource As String = ""

        Try
            clsDms.createrecord("eType", "PROFILE.TABLES", "ENQUIRY.TYPES")
            eType = clsDms.get_data("eType", 3, cMethodPos, 0)

            clsDms.createrecord("CMType", "PROFILE.TABLES", "NISSAN.CONTACT.METHOD")
            Dim entry As Integer = clsDms.locate("CMType", eType, 2, 0)

            If entry > 0 Then
                contactSource = clsDms.get_data("CMType", 1, entry, 0)
            Else
                contactSource = clsDms.get_data("CMType", 1, 1, 0)
            End If
            src = contactSource
        Catch ex As Exception
        End Try

        Return src
    End Function
    ''' <summary>
    ''' Staffno is located in position 2 of the staff mapping table, and the remote number at the
    ''' same index in position 1 is returned. When it is not found the first entry is used, so an
    ''' unknown staff member is reported as the default entry. The table read sits outside the Try,
    ''' so a failure there reaches the caller.
    ''' </summary>
    Public Function getNRCAStaffNo(ByVal Staffno As String)
        Dim src As String = ""
        Dim clsDms As New clsDmsData

        Dim entry As Integer = 0
        Dim targetStaff As String = ""
        clsDms.createrecord("staff", "PROFILE.TABLES", "NISSAN.STAFF")
        Try

            entry = clsDms.locate("staff", Staffno, 2, 0)
            If entry > 0 Then
                targetStaff = clsDms.get_data("staff", 1, entry, 0)
            Else
                targetStaff = clsDms.get_data("staff", 1, 1, 0)
            End If
            src = targetStaff
        Catch ex As Exception

        End Try

        Return src
    End Function

    ''' <summary>
    ''' Case-insensitive: only "USED" gives "0", while "NEW" and any other text give "1". A Nothing
    ''' argument makes ToUpper throw, and the empty initial value is returned.
    ''' </summary>
    Private Function isNewVehicle(ByVal newUsed As String)
        Dim src As String = ""
        Try
            Select Case newUsed.ToUpper
                Case "USED"
                    src = "0"
                Case "NEW"
                    src = "1"
                Case Else
                    src = "1"
            End Select
        Catch ex As Exception

        End Try
        Return src
    End Function

    ''' <summary>
    ''' Derives the enquiry stage from flags in position 1, checked in a fixed priority of value 9,
    ''' 8, 6, 4 and then 2; the first one equal to "1" wins. Example: with values 2 and 8 both "1",
    ''' the result is 7 because 8 is checked first. No set flag, or any error, gives 2.
    ''' </summary>
    Private Function getStatus(ByVal record As DynamicArray)
        Dim status As Integer = 0

        Dim clsDms As New clsDmsData
        clsDms.CreateRecordOnly("status")
        clsDms.get_record("status").StringVal = record.StringVal
        Try
            If clsDms.get_data("status", 1, 9, 0) = "1" Then
                status = 0 'new enquiries
            ElseIf clsDms.get_data("status", 1, 8, 0) = "1" Then
                status = 7 'visited
            ElseIf clsDms.get_data("status", 1, 6, 0) = "1" Then
                status = 5 'failed
            ElseIf clsDms.get_data("status", 1, 4, 0) = "1" Then
                status = 4 'Demo/Test Drive
            ElseIf clsDms.get_data("status", 1, 2, 0) = "1" Then
                status = 3 'Price/Proposal
            Else
                status = 2 'contacting
            End If
        Catch ex As Exception
            status = 2 'contacting
        End Try

        Return status
    End Function

    ''' <summary>
    ''' Builds and sends an Enquiry submission. Unlike AddCustomer there is no Try, so a failure in
    ''' the lookups, the XML build or the remote call propagates to the caller.
    ''' </summary>
    Public Sub addEnquiry(ByVal record As DynamicArray)
        Dim enquiry As String = ""
        Dim clsDms As New clsDmsData
        Dim cadatahub As New CAManuHub.cadatahub
        clsDms.CreateRecordOnly("Enquiry")
        clsDms.createrecord("staff", "PROFILE.TABLES", "NISSAN.STAFF")

        Dim nrcaStaff As String
        nrcaStaff = clsDms.get_record("staff").StringVal
        clsDms.get_record("Enquiry").StringVal = record.StringVal
        Dim arr() = clsDms.get_record("Enquiry").StringVal.Split(clsDmsData.AM)
        ' The customer key at position 3 drives the sales type, and the contact method index comes
        ' from (2,3).
        Dim salesType As String = getSalesType(clsDms.get_data("Enquiry", 3, 0, 0).ToString)
        Dim cmSource As String = getContactMethod(clsDms.get_data("Enquiry", 2, 3, 0).ToString)
        Dim sourcePos As Integer = 0
        ' A non-numeric value leaves sourcePos at 0.
        Integer.TryParse(clsDms.get_data("Enquiry", 2, 2, 0).ToString, sourcePos)
        Dim eSource As String = getMediaSource(sourcePos)
        Dim appointment As String = clsDms.get_data("Enquiry", 11, 0, 0).ToString
        Dim sdate As String = If(appointment.IndexOf(" ") >= 0, appointment.Substring(0, appointment.IndexOf(" ")), appointment)
        Dim status As Integer = getStatus(clsDms.get_record("Enquiry"))
        Dim newVehicle As String = isNewVehicle(clsDms.get_data("Enquiry", 8, 0, 0))
        Dim PX As String = ""
        ' A part exchange is assumed whenever position 47 holds any text; otherwise haspx is sent
        ' as an empty string rather than "0".
        If clsDms.get_data("Enquiry", 47, 0, 0) <> "" Then
            PX = "1"
        End If
        ' The vehicle description joins positions 47, 48 and 49 with spaces, so empty parts leave
        ' stray spaces in the text.
        Dim xml As New XDocument(
                New XElement("Submission",
                New XElement("Enquiry",
                             New XElement("customerurn", clsDms.get_data("Enquiry", 3, 0, 0)),
                             New XElement("enquiryurn", clsDms.get_data("Enquiry", 4, 0, 0)),
                             New XElement("salestype", salesType),
                             New XElement("ispartofmultipurchase", "0"),
                             New XElement("contactsource", "1"),
                             New XElement("contactmethod", cmSource),
                             New XElement("mediasource", "OTH"),
                             New XElement("ModelOfInterest",
                                  New XElement("Vehicle",
                                        New XElement("isnewvehicle", newVehicle),
                                        New XElement("description", clsDms.get_data("Enquiry", 47, 0, 0) & " " & clsDms.get_data("Enquiry", 48, 0, 0) & " " & clsDms.get_data("Enquiry", 49, 0, 0)),
                                        New XElement("manu", clsDms.get_data("Enquiry", 47, 0, 0)),
                                        New XElement("model", clsDms.get_data("Enquiry", 48, 0, 0)),
                                        New XElement("isavailable", "1"),
                                        New XElement("vehicletype", "1")
                                        )),
                             New XElement("disabled", "0"),
                             New XElement("status", status),
                             New XElement("haspx", PX),
                             New XElement("wasprospected", "0"),
                             New XElement("Statistics",
                                     New XElement("updated", CurrentTimeStampAdf),
                                     New XElement("updatedby", getNRCAStaffNo(staffNo))
                                    )
                              )))
        ' VehiclesPX is appended as the last child of the single Enquiry element, after
        ' Statistics. It repeats the same 47 to 49 vehicle fields with isnewvehicle and nvdid set
        ' to 0.
        If PX = "1" Then
            Dim node As XElement = xml.Descendants("Enquiry").Last()
            node.Add(New XElement("VehiclesPX"))
            Dim nodex As XElement = xml.Descendants("VehiclesPX").Last()
            nodex.Add(New XElement("Vehicle",
                                        New XElement("isnewvehicle", "0"),
                                        New XElement("description", clsDms.get_data("Enquiry", 47, 0, 0) & " " & clsDms.get_data("Enquiry", 48, 0, 0) & " " & clsDms.get_data("Enquiry", 49, 0, 0)),
                                        New XElement("manu", clsDms.get_data("Enquiry", 47, 0, 0)),
                                        New XElement("model", clsDms.get_data("Enquiry", 48, 0, 0)),
                                        New XElement("isavailable", "1"),
                                        New XElement("nvdid", "0"),
                                        New XElement("vehicletype", "1")
                                        ))

        End If
        ' Here the reply is logged before the request, the reverse of AddCustomer's order. Both go
        ' through WriteDiagnostics, so nothing is logged when the log file is absent.
        Dim reply As String = cadatahub.AddEnquiry(dealershipId, password, xml.ToString)
        WriteDiagnostics(reply)
        WriteDiagnostics(xml.ToString())
    End Sub

    ''' <summary>
    ''' Filled by the constructor and passed with each AddCustomer and addEnquiry call.
    ''' </summary>
    Dim password As String = ""
    Dim dealershipId As String = ""

    ''' <summary>
    ''' The init program is called with the branch number at params position 1, and its reply gives
    ''' the dealership id at position 2 and the password at position 3. Both sends depend on these
    ''' values. Failures here are not caught and stop construction.
    ''' </summary>
    Public Sub New(ByVal BranchNumber As String, ByVal staffNum As String)
        BranchNo = BranchNumber
        staffNo = staffNum
        Dim clsDms As New clsDmsData
        clsDms.CreateRecordOnly("params")
        clsDms.CreateRecordOnly("credentials")
        clsDms.set_data("params", 1, 0, 0, BranchNumber)
        clsDms.set_record("credentials", clsDms.CallProg("WEBSVC.NISSAN.INIT", clsDms.get_record("params")))
        dealershipId = clsDms.get_data("credentials", 2, 0, 0)
        password = clsDms.get_data("credentials", 3, 0, 0)
    End Sub
End Class
