' Collects pickup and delivery details for a vehicle movement and sends them as a booking request
' to a server program. On load, CreateRecords reads the enquiry and the customer, looks up the
' branch address, and fills PickupAddressTmp and DeliveryAddressTmp, putting the customer and the
' branch at opposite ends according to the direction flag. Clicking BookDelivery checks those
' records and the transport type, copies them into a flat LogisticDetails record, calls the
' booking program and shows the reference or error it returns. All of this state lives in named
' records on the shared dms object, so CreateRecords must run before the click handler.
Imports DorleVo

Public Class frmEnquiryBookDelivery

    Private _EnquiryNo As String
    ''' <summary>
    ''' Supplies the stock number only when the enquiry record has none in field 13; the text before
    ''' its first dot is used.
    ''' </summary>
    Private _VehicleNo As String
    Private _CustomerId As String
    Private _LogisticPartner As String
    ''' <summary>
    ''' False means pickup at the customer and delivery to the branch; True swaps the two ends.
    ''' </summary>
    Private _FromDealerToCustomer As Boolean

    ''' <summary>
    ''' Only stores the arguments. No records are read until the form's Load event calls
    ''' CreateRecords.
    ''' </summary>
    Public Sub New(EnquiryNo As String, VehicleNo As String, Customer As String, LogisticPartner As String, FromDealerToCustomer As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        _EnquiryNo = EnquiryNo
        _VehicleNo = VehicleNo
        _CustomerId = Customer
        _LogisticPartner = LogisticPartner
        _FromDealerToCustomer = FromDealerToCustomer
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BookDelivery_Click(sender As Object, e As EventArgs) Handles BookDelivery.Click

        Try

            If _EnquiryNo <> "" And dms.data("Enquiry", 13) = "" Then
                clsDmsData.DmsMsgbox("Vehicle stock number missing! Please add the stock number to this enquiry")
                Exit Sub
            End If

            'Create a record to send logistics request
            dms.CreateRecordOnly("LogisticDetails")
            ' Keeps the text before the first dot, so "1234.5" gives "1234". A value with no dot
            ' makes IndexOf return -1, Substring throws, and the Catch block reports the error.
            dms.data("LogisticDetails", 1) = If(dms.data("Enquiry", 13) <> "", dms.data("Enquiry", 13).Substring(0, dms.data("Enquiry", 13).IndexOf(".")), _VehicleNo.Substring(0, _VehicleNo.IndexOf(".")))
            dms.data("LogisticDetails", 2) = dmsuser.BranchNo
            dms.data("LogisticDetails", 3) = _LogisticPartner
            ' Each check exits before CallProg, so no booking request is sent while any required
            ' value is blank.
            If TransportedType.SelectedItem Is Nothing Then
                clsDmsData.DmsMsgbox("Please select a Transport Type")
                Exit Sub
            End If
            dms.data("LogisticDetails", 4) = TransportedType.SelectedItem.ToString
            ' The Dates and Notes records start empty in CreateRecords; nothing in this class
            ' fills them.
            dms.data("LogisticDetails", 5) = dms.data("Dates", 1)
            dms.data("LogisticDetails", 6) = dms.data("Dates", 2)
            dms.data("LogisticDetails", 7) = dmsuser.StaffName
            dms.data("LogisticDetails", 8) = dms.data("Notes", 1)
            ' Fields 9 to 17 take the pickup end and fields 18 to 26 mirror them for delivery:
            ' slot 1, address slots 2 to 5 (an empty slot 5 becomes "NONE"), postcode, slot 1
            ' again, then slots 7 and 8.
            dms.data("LogisticDetails", 9) = dms.data("PickupAddressTmp", 1)

            If dms.data("PickupAddressTmp", 2) = "" Then
                clsDmsData.DmsMsgbox("Please enter address line 1 for the pickup address")
                Exit Sub
            End If
            dms.data("LogisticDetails", 10) = dms.data("PickupAddressTmp", 2)
            dms.data("LogisticDetails", 11) = dms.data("PickupAddressTmp", 3)
            dms.data("LogisticDetails", 12) = dms.data("PickupAddressTmp", 4)
            dms.data("LogisticDetails", 13) = If(dms.data("PickupAddressTmp", 5) <> "", dms.data("PickupAddressTmp", 5), "NONE")

            If dms.data("PickupAddressTmp", 6) = "" Then
                clsDmsData.DmsMsgbox("Please enter a postcode for the pickup address")
                Exit Sub
            End If
            dms.data("LogisticDetails", 14) = dms.data("PickupAddressTmp", 6)
            dms.data("LogisticDetails", 15) = dms.data("PickupAddressTmp", 1)
            dms.data("LogisticDetails", 16) = dms.data("PickupAddressTmp", 7)
            dms.data("LogisticDetails", 17) = dms.data("PickupAddressTmp", 8)
            dms.data("LogisticDetails", 18) = dms.data("DeliveryAddressTmp", 1)


            If dms.data("DeliveryAddressTmp", 2) = "" Then
                clsDmsData.DmsMsgbox("Please enter address line 1 for the delivery address")
                Exit Sub
            End If
            dms.data("LogisticDetails", 19) = dms.data("DeliveryAddressTmp", 2)
            dms.data("LogisticDetails", 20) = dms.data("DeliveryAddressTmp", 3)
            dms.data("LogisticDetails", 21) = dms.data("DeliveryAddressTmp", 4)
            dms.data("LogisticDetails", 22) = If(dms.data("DeliveryAddressTmp", 5) <> "", dms.data("DeliveryAddressTmp", 5), "NONE")

            If dms.data("DeliveryAddressTmp", 6) = "" Then
                clsDmsData.DmsMsgbox("Please enter a postcode for the delivery address")
                Exit Sub
            End If
            dms.data("LogisticDetails", 23) = dms.data("DeliveryAddressTmp", 6)
            dms.data("LogisticDetails", 24) = dms.data("DeliveryAddressTmp", 1)
            dms.data("LogisticDetails", 25) = If(dms.data("DeliveryAddressTmp", 7) IsNot String.Empty, dms.data("DeliveryAddressTmp", 7), "")
            dms.data("LogisticDetails", 26) = dms.data("DeliveryAddressTmp", 8)
            dms.data("LogisticDetails", 28) = If(_EnquiryNo IsNot String.Empty, _EnquiryNo, "")

            'Call the logistics program to return a booking reference
            dms.CreateRecordOnly("LogisticsResult")
            ' The whole LogisticsResult record is replaced by the program's reply. Field 1 equal
            ' to "1" means success with the reference in field 2; any other value means failure
            ' with the reason in field 3.
            dms.record("LogisticsResult") = dms.CallProg("WIN.VEHICLE.LOGISTICS.BOOK", dms.record("LogisticDetails"))


            If dms.data("LogisticsResult", 1) = "1" Then
                clsDmsData.DmsMsgbox("Here is your booking reference to track the booking on Book A Movement: " & dms.data("LogisticsResult", 2).ToString, MsgBoxStyle.OkOnly, "Movement Booked!")
                ' The form closes after both success and failure. Only an exception leaves it open
                ' so the user can retry.
                Me.Close()
            Else
                clsDmsData.DmsMsgbox("Unable to book delivery: " & dms.data("LogisticsResult", 3).ToString, MsgBoxStyle.OkOnly, "Movement Booked!")
                Me.Close()
            End If

        Catch ex As Exception

            ' Writes the message to the diagnostics log and also shows it, so the user learns that
            ' the booking did not go through.
            WriteDiagnostics("Error in frmEnquiryBookDelivery: " & ex.Message)
            MessageBox.Show("Unable to book delivery: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Builds every record the click handler reads, and must run before it. The enquiry is fetched
    ''' only when an enquiry number was given.
    ''' </summary>
    Private Sub CreateRecords()

        dms.CreateRecordOnly("Enquiry")
        dms.data("Enquiry", 1) = _EnquiryNo
        If _EnquiryNo <> "" Then
            dms.record("Enquiry") = dms.CallProg("WIN.READ.ENQUIRY.RECORD", dms.record("Enquiry"))
        End If

        dms.CreateRecordOnly("Customer")
        dms.data("Customer", 1) = _CustomerId
        ' The reply's field 1 holds a type code that decides which customer file the full record
        ' is read from. For any code other than the two handled below, Customer keeps the reply
        ' record.
        dms.record("Customer") = dms.CallProg("WIN.CHECK.CUSTOMER.TYPE", dms.record("Customer"))

        Select Case dms.data("Customer", 1)
            Case "62" 'Personal
                dms.createrecord("PersonalRec", "CUSTOMERS", _CustomerId)
                dms.record("Customer") = dms.record("PersonalRec")
                ' Field 1 of the replaced record gets each "ý" swapped for a space before it is
                ' copied into an address slot.
                dms.data("Customer", 1) = Replace(dms.data("Customer", 1), "ý", " ")

            Case "66" 'Business
                dms.createrecord("BusinessRec", "CUSTOMERS.BUSINESS", _CustomerId)
                dms.record("Customer") = dms.record("BusinessRec")

        End Select

        'Create a record for the branch address
        dms.CreateRecordOnly("BranchAddress")
        ' The branch's customer record holds, in field 2 value 1, the key used to read the
        ' branch's own entry from ADDRESSES.
        dms.createrecord("BranchAddressRecord", "CUSTOMERS", "BRANCH.ADDRESS." & dmsuser.BranchNo.ToString)
        dms.createrecord("BranchAddressTmp", "ADDRESSES", dms.data("BranchAddressRecord", 2, 1))
        dms.record("BranchAddress") = dms.record("BranchAddressTmp")

        'Create pickup and delivery address records
        dms.CreateRecordOnly("PickupAddress")
        dms.CreateRecordOnly("PickupAddressTmp")
        dms.CreateRecordOnly("DeliveryAddress")
        dms.CreateRecordOnly("DeliveryAddressTmp")

        Select Case _FromDealerToCustomer
            Case False
                dms.data("PickupAddress", 1) = _CustomerId
                dms.record("PickupAddress") = dms.CallProg("WIN.CUSTOMER.ADDRESS", dms.record("PickupAddress"))

                dms.data("PickupAddressTmp", 1) = dms.data("Customer", 1)
                dms.data("PickupAddressTmp", 2) = dms.data("PickupAddress", 2, 1)
                dms.data("PickupAddressTmp", 3) = dms.data("PickupAddress", 2, 2)
                dms.data("PickupAddressTmp", 4) = dms.data("PickupAddress", 2, 3)
                dms.data("PickupAddressTmp", 5) = dms.data("PickupAddress", 2, 4)
                dms.data("PickupAddressTmp", 6) = dms.data("PickupAddress", 3)
                ' Slot 7 prefers Customer field 4 value 5, subvalue 1, and uses field 4 value 1
                ' when that is empty.
                dms.data("PickupAddressTmp", 7) = If(dms.data("Customer", 4, 5, 1) = "", dms.data("Customer", 4, 1), dms.data("Customer", 4, 5, 1))
                dms.data("PickupAddressTmp", 8) = dms.data("Customer", 4, 3, 1)

                dms.data("DeliveryAddressTmp", 1) = dms.data("BranchAddressRecord", 1)
                dms.data("DeliveryAddressTmp", 2) = dms.data("BranchAddress", 3)
                dms.data("DeliveryAddressTmp", 3) = dms.data("BranchAddress", 2, 1)
                dms.data("DeliveryAddressTmp", 4) = dms.data("BranchAddress", 2, 2)
                dms.data("DeliveryAddressTmp", 5) = dms.data("BranchAddress", 2, 3)
                dms.data("DeliveryAddressTmp", 6) = dms.data("BranchAddress", 1)
                dms.data("DeliveryAddressTmp", 7) = dms.data("BranchAddressRecord", 4, 1)
                ' At the branch end, slot 8 holds the signed-in user's email in place of a
                ' customer value.
                dms.data("DeliveryAddressTmp", 8) = dmsuser.Email

            Case True
                dms.data("DeliveryAddress", 1) = _CustomerId
                dms.record("DeliveryAddress") = dms.CallProg("WIN.CUSTOMER.ADDRESS", dms.record("DeliveryAddress"))

                dms.data("DeliveryAddressTmp", 1) = dms.data("Customer", 1)
                dms.data("DeliveryAddressTmp", 2) = dms.data("DeliveryAddress", 2, 1)
                dms.data("DeliveryAddressTmp", 3) = dms.data("DeliveryAddress", 2, 2)
                dms.data("DeliveryAddressTmp", 4) = dms.data("DeliveryAddress", 2, 3)
                dms.data("DeliveryAddressTmp", 5) = dms.data("DeliveryAddress", 2, 4)
                dms.data("DeliveryAddressTmp", 6) = dms.data("DeliveryAddress", 3)
                dms.data("DeliveryAddressTmp", 7) = If(dms.data("Customer", 4, 5, 1) = "", dms.data("Customer", 4, 1), dms.data("Customer", 4, 5, 1))
                dms.data("DeliveryAddressTmp", 8) = dms.data("Customer", 4, 3, 1)

                dms.data("PickupAddressTmp", 1) = dms.data("BranchAddressRecord", 1)
                dms.data("PickupAddressTmp", 2) = dms.data("BranchAddress", 3)
                dms.data("PickupAddressTmp", 3) = dms.data("BranchAddress", 2, 1)
                dms.data("PickupAddressTmp", 4) = dms.data("BranchAddress", 2, 2)
                dms.data("PickupAddressTmp", 5) = dms.data("BranchAddress", 2, 3)
                dms.data("PickupAddressTmp", 6) = dms.data("BranchAddress", 1)
                dms.data("PickupAddressTmp", 7) = dms.data("BranchAddressRecord", 4, 1)
                dms.data("PickupAddressTmp", 8) = dmsuser.Email

        End Select

        'Create Dates record
        dms.CreateRecordOnly("Dates")

        'Create Notes record
        dms.CreateRecordOnly("Notes")

    End Sub

    Private Sub frmEnquiryBookDelivery_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CreateRecords()

    End Sub

    ''' <summary>
    ''' Redraws the box whenever it signals that its record data has changed.
    ''' </summary>
    Private Sub CollectionRequiredBox_DmsUpdated() Handles CollectionRequiredBox.DmsUpdated

        CollectionRequiredBox.Refresh()

    End Sub

    ''' <summary>
    ''' Both map buttons pass only the postcode slot (6), so the map search is by postcode alone.
    ''' </summary>
    Private Sub PickupAddMap_Click(sender As Object, e As EventArgs) Handles PickupAddMap.Click

        OpenGoogleMaps(dms.data("PickupAddressTmp", 6))

    End Sub

    Private Sub DeliveryAddMapButton_Click(sender As Object, e As EventArgs) Handles DeliveryAddMapButton.Click

        OpenGoogleMaps(dms.data("DeliveryAddressTmp", 6))

    End Sub

    ''' <summary>
    ''' Opens a maps place page for the postcode in the DMS web browser, or asks for a postcode when
    ''' none is given.
    ''' </summary>
    Private Sub OpenGoogleMaps(postcode As String)

        Dim Url As String = "https://www.google.co.uk/maps/place/"

        If postcode IsNot String.Empty Then
            dms.DisplayWebBrowser(Url & postcode)
        Else
            MessageBox.Show("Please enter a Post Code", "Missing Post Code!")
        End If

    End Sub

End Class
