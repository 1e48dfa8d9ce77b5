' Drives the enquiry form's toolbar actions and loads customer details into the shared "Customer"
' record. Everything passes through named dms records, addressed by field, value and subvalue. The
' reserve and cancel handlers write the enquiry before calling a server program and re-read it
' afterwards, so the screen shows the server's result. CreateEnquiryAsync numbers a new enquiry,
' stores the customer id, loads the customer, and fills in default dates, salesman, branch and
' optional part-exchange details. ReadCustomerRecordAsync prefers customer fields cached on the
' enquiry and falls back to ReadCustomer only when the cached name is blank.
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports Extensions
Imports DmsManufacturerInterfaces
Imports PrideRel.UserControls.Appointments
Imports Plugins.Master
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports PrideRel.Popups

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry



    Private Sub BarButtonItem1_ItemClick_1(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GroupControl2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupControl2.Paint

    End Sub

    Private Sub frmEnquiryNew_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call closeListeners()
    End Sub

    Private Sub VehicleLogistics_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VehicleLogistics.ItemClick
        ' The frmBookDelivery field is replaced on every click and shown modally in
        ' "BOOKAMOVEMENT" mode with the current enquiry number and customer id.
        frmBookDelivery = New frmEnquiryBookDelivery(_enquiryNo, "", _customerId, "BOOKAMOVEMENT", True)
        frmBookDelivery.ShowDialog()
    End Sub

    Private Sub btnReserve_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReserve.ItemClick
        Call WriteEnquiryRecord()

        ' Acts as a toggle: a non-empty Enquiry field 33 value 8 is treated as an existing
        ' reservation to cancel; otherwise the vehicle in field 13 is reserved.
        If dms.data("Enquiry", 33, 8, 0) <> "" Then        'Cancel Reservation
            If clsDmsData.DmsMsgbox("Cancel Reservation?", MsgBoxStyle.YesNo, "Cancel Reservation") = MsgBoxResult.Yes Then
                ' The cancel request carries the vehicle (field 13) in field 1, the customer
                ' (field 1) in field 3 and the staff number in field 4; field 2 is left blank.
                Call dms.CreateRecordOnly("tmp")
                Call dms.CreateRecordOnly("result")
                dms.data("tmp", 1, 0, 0) = dms.data("Enquiry", 13, 0, 0)
                dms.data("tmp", 3, 0, 0) = dms.data("Enquiry", 1, 0, 0)
                dms.data("tmp", 4, 0, 0) = dmsuser.StaffNo
                Call WriteEnquiryRecord()
                dms.record("result") = dms.CallProg("WIN.VEHICLE.RESERVE.CANCEL", dms.record("tmp"))
                ' Field 1 of the reply is "1" on success; any other value shows field 2 of the
                ' reply as the message.
                If dms.data("result", 1, 0, 0) <> "1" Then
                    clsDmsData.DmsMsgbox(dms.data("result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cancel Reservation")
                End If
                ' Re-reading happens whether or not the call succeeded, so field 33 and the button
                ' state follow the server.
                Call ReadEnquiryRecord()
            End If

        Else
            If dms.data("Enquiry", 13, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("No Vehicle Selected!", MsgBoxStyle.Exclamation, "Reserve Vehicle")

            Else
                If clsDmsData.DmsMsgbox("Reserve Vehicle?", MsgBoxStyle.YesNo, "Vehicle Reservation") = MsgBoxResult.Yes Then

                    ' Reserve Vehicle
                    Call dms.CreateRecordOnly("tmp")
                    Call dms.CreateRecordOnly("result")
                    ' The reserve layout differs from the cancel one: enquiry number in field 1,
                    ' vehicle in field 2, customer in field 3, staff in field 4.
                    dms.data("tmp", 1, 0, 0) = EnquiryNo
                    dms.data("tmp", 2, 0, 0) = dms.data("Enquiry", 13, 0, 0)
                    dms.data("tmp", 3, 0, 0) = dms.data("Enquiry", 1, 0, 0)
                    dms.data("tmp", 4, 0, 0) = dmsuser.StaffNo
                    dms.record("result") = dms.CallProg("WIN.VEHICLE.RESERVE", dms.record("tmp"))
                    If dms.data("result", 1, 0, 0) <> "1" Then
                        clsDmsData.DmsMsgbox(dms.data("result", 2, 0, 0), MsgBoxStyle.Exclamation, "Reserve Vehicle")
                    End If
                    Call ReadEnquiryRecord()
                End If
            End If

        End If

    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim vrm = dms.data("enquiry", 67, 0, 0)

        ' The form is loaded by name at run time and called late-bound, so fromSales and
        ' showDialog are resolved only when this runs.
        Dim frm = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.frmMotData")
        frm.fromSales(dms.data("enquiry", 67, 0, 0), dms.data("enquiry", 63, 0, 0))
        frm.showDialog()


    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        WriteEnquiryRecord()

        ' Toggles the embedded valuation panel: the first click creates it inside tabPx and
        ' selects that tab; the next click disposes it and clears the field so a later click
        ' builds a fresh one.
        If IsNothing(autotraderForm) Then
            Me.TabControl2.SelectedTabPage = Me.tabPx
            autotraderForm = New frmAutotraderValtionsPx(dms, EnquiryNo)
            autotraderForm.MakeContained(Me.tabPx)
        Else
            autotraderForm.Dispose()
            autotraderForm = Nothing
        End If

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim frm = New frmAutotraderFeatures(EnquiryNo)
        frm.ShowDialog()
        ' The dialog is disposed once it has been closed, because a modal form is not disposed
        ' automatically.
        frm.Dispose()

    End Sub

    Private Sub btnCloseLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseLog.ItemClick

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnViewAiChat.ItemClick
        ' Without the "Impel" licence the click does nothing and shows no message; with it, field
        ' 141 must begin with "http", which also accepts "https".
        If dms.hasLicence("Impel") Then
            Dim url As String = dms.data("Enquiry", 141, 0, 0)
            If url.StartsWith("http") Then
                dms.DisplayWebBrowser(url)
            Else
                clsDmsData.DmsMsgbox("There is no chat link available!", MsgBoxStyle.Exclamation, "AI Chat View")
            End If
        End If
    End Sub

    Private Sub SetCustomerReadOnly()

        ' If any assignment throws, the remaining boxes stay enabled and the exception is ignored.
        Try
            Me.DmsTextBox6.Enabled = False
            Me.DmsTextBox7.Enabled = False
            Me.DmsTextBox8.Enabled = False
            Me.DmsTextBox23.Enabled = False
            Me.DmsTextBox46.Enabled = False

        Catch ex As Exception

        End Try

    End Sub

    Private Sub tabPx_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles tabPx.Paint

    End Sub

    Private Sub GroupBox3_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupBox3.Paint

    End Sub

    Private Sub txtUnderWritten_DmsUpdated() Handles txtUnderWritten.DmsUpdated

    End Sub

    Private Sub btnMot_Click(sender As Object, e As EventArgs) Handles btnMot.Click
        ' Field 63 is sent as field 1 of a fresh "mot" record, and field 1 of the record MOT.CHECK
        ' returns is copied into Enquiry field 54.
        dms.CreateRecordOnly("mot")
        dms.data("mot", 1, 0, 0) = dms.data("Enquiry", 63, 0, 0)
        dms.record("mot") = dms.CallProg("MOT.CHECK", dms.record("mot"))
        dms.data("Enquiry", 54, 0, 0) = dms.data("mot", 1, 0, 0)
    End Sub


    Private Class CustomerVehicle
        ''' <summary>
        ''' Description starts as Nothing, while the other fields start as empty strings.
        ''' </summary>
        Public VRM As String = String.Empty
        Public Description As String
        Public MMCode As String = String.Empty
        Public ID As String = String.Empty
    End Class


    Private Async Function ReadCustomerRecordAsync() As Task
        ' NoEvents suppresses control events while the fields are filled; the Finally block
        ' restores events and refreshes the controls even if a read throws.
        dms.NoEvents = True

        Try
            Call dms.CreateRecordOnly("Customer") ' clear current data
            dms.data("Customer", 1, 0, 0) = dms.data("Enquiry", 146, 0, 0)
            dms.data("Customer", 2, 0, 0) = dms.data("Enquiry", 147, 0, 0)
            dms.data("Customer", 3, 0, 0) = dms.data("Enquiry", 148, 0, 0)
            dms.data("Customer", 4, 0, 0) = dms.data("Enquiry", 149, 0, 0)
            ' Fields 146 to 149 act as a cached copy; only a blank cached name triggers a full
            ' read, which then overwrites fields 1 to 5.
            If dms.data("Customer", 1, 0, 0) = "" Then
                Await ReadCustomer()
            End If
        Finally
            dms.NoEvents = False
            dms.RefreshControls()
        End Try
        Me.Text = "Sales Enquiry - [" & dms.data("Customer", 1, 0, 0) & "]"
    End Function


    Private Async Function ReadCustomer() As Task
        ' Enquiry field 2 equal to "2" selects the business record; both branches read by
        ' _customerId, so it must be set before this is called.
        If dms.data("Enquiry", 2, 0, 0) = "2" Then ' business
            Await dms.ReadRecordAsync("BusinessRec", "CUSTOMERS.BUSINESS", _customerId)


            dms.data("Customer", 1, 0, 0) = dms.data("BusinessRec", 1, 0, 0)
            dms.data("Customer", 2, 0, 0) = dms.data("BusinessRec", 4, 1, 1) & " " & dms.data("BusinessRec", 4, 1, 2)
            dms.data("Customer", 3, 0, 0) = dms.data("BusinessRec", 4, 5, 1)
            dms.data("Customer", 4, 0, 0) = dms.data("BusinessRec", 4, 3, 1)
            dms.data("Customer", 5, 0, 0) = dms.data("BusinessRec", 4, 3, 2)
            Dim businessValue As String = dms.data("BusinessRec", 2, 1, 1)
        Else


            Await dms.ReadRecordAsync("PersonalRec", "CUSTOMERS", _customerId)
            ' Three name parts that are all empty join to "  ", which becomes empty once spaces
            ' are removed, so the record falls through to the business branch below.
            dms.data("Customer", 1, 0, 0) = String.Format("{0} {1} {2}", dms.data("PersonalRec", 1, 1, 0), dms.data("PersonalRec", 1, 2, 0), dms.data("PersonalRec", 1, 3, 0))
            If dms.data("Customer", 1, 0, 0).Replace(" ", String.Empty) = String.Empty _
            Then
                ' Setting field 2 to "2" makes later reads go straight to the business branch.
                dms.data("Enquiry", 2, 0, 0) = "2"

                Await dms.ReadRecordAsync("BusinessRec", "CUSTOMERS.BUSINESS", _customerId)


                dms.data("Customer", 1, 0, 0) = dms.data("BusinessRec", 1, 0, 0)
                dms.data("Customer", 2, 0, 0) = String.Format("{0} {1}", dms.data("BusinessRec", 4, 1, 1), dms.data("BusinessRec", 4, 1, 2))
                dms.data("Customer", 3, 0, 0) = dms.data("BusinessRec", 4, 5, 1)
                dms.data("Customer", 4, 0, 0) = dms.data("BusinessRec", 4, 3, 1)
                dms.data("Customer", 5, 0, 0) = dms.data("BusinessRec", 4, 3, 2)
                Dim businessValue As String = dms.data("BusinessRec", 2, 1, 1)

            ElseIf dms.data("Customer", 2, 0, 0) = String.Format("{0} {1}", dms.data("PersonalRec", 4, 1, 1), dms.data("PersonalRec", 4, 1, 2)) _
                Or dms.data("Customer", 2, 0, 0) = "" Then
                dms.data("Customer", 3, 0, 0) = dms.data("PersonalRec", 4, 5, 1)
                dms.data("Customer", 4, 0, 0) = dms.data("PersonalRec", 4, 3, 1)
                dms.data("Customer", 5, 0, 0) = dms.data("PersonalRec", 4, 3, 2)
                Dim personalValue As String = dms.data("PersonalRec", 2, 1, 1)
            End If

        End If


    End Function


    Private Async Function ReadCustomerAddressRecordAsync(addressId As String) As Task
        ' An empty or missing id gives a blank Address record, so an earlier customer's address
        ' does not stay on screen.
        If addressId.IsNullOrEmpty() Then
            Call dms.CreateRecordOnly("Address")
            Return
        End If

        Await dms.ReadRecordAsync("Address", "ADDRESSES", addressId)
    End Function


    Public Async Function CreateEnquiryAsync(customerId As String, pxRegNo As String) As Task Implements iEnquiry.CreateEnquiryAsync

        ' The number is taken first so that EnquiryRef and any later writes use it.
        Me._enquiryNo = Await dms.GetNextNumberAsync("ENQUIRY")

        dms.data("EnquiryRef", 1, 0, 0) = Me._enquiryNo

        ' _customerId is set before ReadCustomerRecordAsync because ReadCustomer reads by that
        ' field.
        _customerId = customerId
        dms.data("Enquiry", 1, 0, 0) = customerId      ' save customer id

        Await ReadCustomerRecordAsync()

        ' The enquiry date (field 3) and field 34 both start as today's date.
        dms.data("Enquiry", 3, 0, 0) = clsDmsData.[Date]()
        dms.data("Enquiry", 34, 0, 0) = clsDmsData.[Date]()
        ' Non-managers become the default salesman; managers choose one. PopulateSalesman runs
        ' after either path.
        If Not _manager Then
            dms.data("Enquiry", 5, 0, 0) = dmsuser.StaffNo      ' Default Salesman
        Else
            Await ChooseSalesmanAsync()
        End If

        Call PopulateSalesman()


        dms.data("Enquiry", 9, 0, 0) = dmsuser.BranchNo

        ' Part-exchange details are filled only when a registration is supplied.
        If Not pxRegNo.IsNullOrEmpty() Then
            Call PopulatePxDetails(pxRegNo)
        End If

        ' The new-enquiry flag is set last, after all the defaults are in place.
        _isNewEnquiry = True

    End Function

End Class
