' Form logic for the enquiry screen. It locks the screen for read-only use, takes the default
' vehicle type from the system parameters, and handles the close, cancel and save flow along with
' a set of button and field handlers. It also reports lead events to external lead services
' through the FGAUK licence and the Reef response. Everything shares the "Enquiry" record. The
' "fgauk" record does two jobs: SendFgaDisposition reads it as input, then SendFgaResultToServer
' resets it and refills it as the result sent to the server. So every input field must be read
' before a result is recorded. Field 116 of the enquiry holds the name of the staff member
' currently reviewing it, and the close handlers use it as a soft lock.
Imports System.ComponentModel
Imports System.Deployment.Application
Imports System.Drawing.Printing
Imports System.Math
Imports System.Web.UI
Imports DevExpress.Data.Browsing.Helpers
Imports TalvoTia
Imports DmsCaps
Imports DmsCommContacts
Imports DorleVo
Imports DmsManufacturerInterfaces
Imports DmsMarketFulfil
Imports DmsModule
Imports DmsObjects
Imports PrideRel
Imports DmsRestApi

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

#Region "Methods"

    ''' <summary>
    ''' Disables the data-entry controls and action buttons. It leaves the close, cancel, history
    ''' and view-vehicle controls alone, so a read-only user can still look around and leave the
    ''' form.
    ''' </summary>
    Private Sub SetReadOnlyScreen()
        Me.DmsTextBox2.Enabled = False
        Me.LkpEnquiryType.Enabled = False
        Me.LkpEnquirySource.Enabled = False
        Me.DmsTextBox27.Enabled = False
        Me.LkpVehicleType1.Enabled = False
        Me.DmsLookup3.Enabled = False
        Me.DmsTextBox14.Enabled = False
        Me.DmsModel1.Enabled = False
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox26.Enabled = False
        Me.btnSearchstock.Enabled = False
        Me.dmsBtnVehicleRequiredImages.Enabled = False
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox24.Enabled = False
        Me.btnPriceList.Enabled = False
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox19.Enabled = False
        Me.cbMotability.enabled = False
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox5.Enabled = False
        Me.btnHpiLookup.Enabled = False
        Me.DmsButton3.Enabled = False
        Me.DmsModel2.Enabled = False
        Me.LkpVehicleType2.Enabled = False
        Me.dmsTxtBoatName.Enabled = False
        Me.txtVatStatus2.Enabled = False
        Me.DmsCheckBox1.enabled = False
        Me.dmsBtnAddnlPxs.Enabled = False
        Me.btnAppraisal.Enabled = False
        Me.dmsBtnMultiPxView.Enabled = False
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox16.Enabled = False
        Me.txtSiv.Enabled = False
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox22.Enabled = False
        Me.txtCustomerPrice.Enabled = False
        Me.txtRefurbCost.Enabled = False
        Me.txtSettlement.Enabled = False
        Me.txtUnderWritten.Enabled = False
        Me.btnRecordContact2.Enabled = False
        Me.btnRecordTestDrive.Enabled = False
        Me.btnSendEmail.Enabled = False
        Me.BtnQuote.Enabled = False
        Me.btnDemandsNeeds2.Enabled = False
        Me.btnCloseLog2.Enabled = False
        Me.DmsLookup2.Enabled = False
        Me.LkpEnquirySubSource.Enabled = False
        Me.BtnCIS.Enabled = False
        Me.btnRecommandation.Enabled = False
        Me.BtnSubmitProposal.Enabled = False
    End Sub

    ''' <summary>
    ''' The system parameters string is parsed as a parameter record. Attribute 1 holds the keys and
    ''' attribute 2 holds the values at the same positions.
    ''' </summary>
    Private Sub SetDefaultVehicleType()
        'create a local paramsrecord
        dms.CreateRecordOnly("Params")

        dms.record("Params").StringVal = Global.Extensions.[Global].Settings?.SystemParameters

        ' locate returns the position of "VehicleType" in attribute 1, or 0 when it is absent. For
        ' example, if it is the third key, the default becomes value 3 of attribute 2.
        Dim g_rec As Integer = dms.locate("Params", "VehicleType", 1, 0)
        If g_rec = 0 Then
            Me.LkpVehicleType1.DefaultValue = "0"
            Me.LkpVehicleType2.DefaultValue = "0"
        Else
            Me.LkpVehicleType1.DefaultValue = dms.data("Params", 2, g_rec, 0)
            Me.LkpVehicleType2.DefaultValue = dms.data("Params", 2, g_rec, 0)
        End If
    End Sub

    Private Sub PopulateDemo()
    End Sub

    ''' <summary>
    ''' Does nothing unless both the request and the response exist. Any exception is written to
    ''' diagnostics instead of being raised.
    ''' </summary>
    Private Sub HandleReef(reefObj As Reef)
        Try
            If Not IsNothing(reefObj.Request) Then
                If Not IsNothing(reefObj.Response) Then
                    ' The status code is compared as the string "200". Any other code only shows a
                    ' message, and no record is written.
                    If reefObj.Response.Status.StatusCode <> "200" Then
                        clsDmsData.DmsMsgbox("An error occurred sending data to Reef: " & reefObj.Response.Status.StatusDefinition, MsgBoxStyle.Information, "Reef Error")
                    Else
                        ' Passes the lead id (attribute 1) and the Reef id (attribute 2) to the
                        ' server update program.
                        dms.CreateRecordOnly("reefargs")
                        dms.CreateRecordOnly("reefres")
                        dms.data("reefargs", 1, 0, 0) = reefObj.Response.SaveReport.LeadStatus.LeadId
                        dms.data("reefargs", 2, 0, 0) = reefObj.Response.SaveReport.LeadStatus.ReefId
                        dms.callProg("WIN.REEF.UPDATE", dms.record("reefargs"))
                        ' Enquiry field 96 keeps the returned Reef id, so it is saved with the
                        ' enquiry.
                        dms.data("Enquiry", 96, 0, 0) = reefObj.Response.SaveReport.LeadStatus.ReefId
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error communicating with Reef Systems: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a lead-opened activity, but only when the FGAUK licence is held and the enquiry
    ''' already carries an FGA id in field 71.
    ''' </summary>
    Private Sub FgaUkActivityOpen()
        If Not dms.hasLicence("FGAUK") Then
            Return
        End If

        Try

            DmsAdf.Utils.CurrentTimeStampAdf()

            If dms.data("Enquiry", 71, 0, 0).Length > 0 Then
                'we have a FGA id. Send a lead-opened activity
                Fga = New NavigatorFga(CStr(dmsuser.BranchNo), "", "")

                ' Field 7 of the enquiry is passed with the staff name as part of the activity.
                Dim act As DmsAdf.Activity = Fga.MakeFgaActivity(dms.data("Enquiry", 71, 0, 0), NavigatorFga.ActivityType.LeadOpenedForReview, "Lead opened for review", dmsuser.StaffName,
                                dms.data("Enquiry", 7, 0, 0), "")
                Dim res = Fga.SendActivity({act})
                SendFgaResultToServer("Lead Opened", res)

                ' The service object is terminated and disposed as soon as its one activity is
                ' sent. A new one is created on each call.
                Fga.Terminate()
                Fga.Dispose()
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error sending Lead Opened to FGAUK: {ex.Message}", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors FgaUkActivityOpen but sends a LeadDeleted activity. Here the licence check sits
    ''' inside the Try.
    ''' </summary>
    Private Sub FgaLeadClosed()
        Try
            If Not dms.hasLicence("FGAUK") Then
                Return
            End If

            DmsAdf.Utils.CurrentTimeStampAdf()

            If dms.data("Enquiry", 71, 0, 0).Length > 0 Then
                'we have a FGA id. Send a lead-closed activity
                Fga = New NavigatorFga(CStr(dmsuser.BranchNo), "", "")

                Dim act As DmsAdf.Activity = Fga.MakeFgaActivity(dms.data("Enquiry", 71, 0, 0), NavigatorFga.ActivityType.LeadDeleted, "Lead Deleted", dmsuser.StaffName,
                                dms.data("Enquiry", 7, 0, 0), "")
                Dim res = Fga.SendActivity({act})
                SendFgaResultToServer("Lead Closed", res)

                Fga.Terminate()
                Fga.Dispose()
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error sending Lead Opened to FGAUK: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the disposition given in attribute 2 of the "fgauk" record: "1" sends a new lead and
    ''' "2" sends field updates. This method owns the fga passed in. The Finally disposes it on
    ''' every path that enters the Try, so the caller must not use it afterwards.
    ''' </summary>
    Private Sub SendFgaDisposition(fga As NavigatorFga)
        ' This return comes before the Try, so when the licence is missing the fga object is not
        ' terminated or disposed here.
        If Not dms.hasLicence("FGAUK") Then
            Return
        End If

        Try
            Dim disposition As String = dms.data("fgauk", 2, 0, 0)
            Select Case disposition
                Case "1"
                    ' Case "1" has three guards, and each one logs and returns before anything is
                    ' sent. The lead must have no FGA id yet, must have a valid make in attribute
                    ' 6, and attribute 4 must read "NEW".
                    If Not dms.data("Enquiry", 71, 0, 0).IsNullOrEmpty Then
                        WriteDiagnostics($"FGAUK already know about this lead, ID={dms.data("Enquiry", 71, 0, 0)}", Nothing)
                        WriteDiagnostics("- aborting sending 'New Lead' disposition", Nothing)
                        Return
                    End If
                    If Not fga.IsMakeValid(dms.data("fgauk", 6, 0, 0)) Then
                        WriteDiagnostics($"FGAUK: non-oem lead does not contain a valid make:", Nothing)
                        WriteDiagnostics("- aborting sending 'New Lead' disposition", Nothing)
                        WriteDiagnostics(dms.data("fgauk", 6, 0, 0), Nothing)
                        Return
                    End If
                    If Not dms.data("fgauk", 4, 0, 0).ToUpper.Equals("NEW") Then
                        WriteDiagnostics("Enquiry is not for a New vehicle, FGAUK do not track enquiries regarding Used vehicles", Nothing)
                        WriteDiagnostics("- aborting sending 'New Lead' disposition", Nothing)
                        Return
                    End If

                    ' The ADF document is keyed by the enquiry number. Attributes 3 to 19 of
                    ' "fgauk" supply the vehicle, and attribute 19 is read as value 2 and then
                    ' value 1.
                    Dim adf As New DmsAdf.Adf(_enquiryNo)
                    Dim vehicle As DmsAdf.Vehicle = fga.AdfVehicle(dms.data("fgauk", 3, 0, 0), dms.data("fgauk", 4, 0, 0), dms.data("fgauk", 5, 0, 0),
                           dms.data("fgauk", 6, 0, 0), dms.data("fgauk", 7, 0, 0), dms.data("fgauk", 9, 0, 0), dms.data("fgauk", 11, 0, 0), dms.data("fgauk", 13, 0, 0),
                           dms.data("fgauk", 8, 0, 0), dms.data("fgauk", 10, 0, 0), dms.data("fgauk", 12, 0, 0), dms.data("fgauk", 14, 0, 0), dms.data("fgauk", 15, 0, 0),
                           dms.data("fgauk", 19, 2, 0), dms.data("fgauk", 18, 0, 0), dms.data("fgauk", 19, 1, 0))

                    With adf
                        .prospect.vehicle = {vehicle}
                        .prospect.customer = New DmsAdf.Customer(dms.data("fgauk", 20, 0, 0), dms.data("fgauk", 21, 0, 0), dms.data("fgauk", 23, 0, 0),
                              dms.data("fgauk", 22, 0, 0), dms.data("fgauk", 42, 0, 0))
                        .prospect.status = "new"
                        ' The customer id is tagged with sequence "01" and source "CRM" and
                        ' carries this enquiry's customer id.
                        .prospect.customer.id = New DmsAdf.ID With {.sequence = "01", .source = "CRM", .Value = _customerId}
                        Dim residenceDesc As String = "home"
                        ' A customer type of "BUSINESS" in attribute 23 marks the address as
                        ' "work". Anything else marks it as "home".
                        If dms.data("fgauk", 23, 0, 0).ToUpper.Equals("BUSINESS") Then
                            residenceDesc = "work"
                        End If
                        With .prospect.customer.contact
                            .address = fga.AdfAddress(dms.data("fgauk", 24, 0, 0), residenceDesc)
                            .email = New DmsAdf.Email()
                            ' An email object is always attached, but its value and preference are
                            ' filled in only when attribute 38 has text.
                            If dms.data("fgauk", 38, 0, 0) <> String.Empty Then
                                With .email
                                    .Value = dms.data("fgauk", 38, 0, 0)
                                    .preferredcontact = "0"
                                End With
                            End If

                            Dim phonehome As New DmsAdf.Phone
                            With phonehome
                                .preferredcontact = "0"
                                .type = "voice"
                                .time = "nopreference"
                                ' The home number is attributes 36 and 37 joined with no
                                ' separator.
                                .Value = dms.data("fgauk", 36, 0, 0) & dms.data("fgauk", 37, 0, 0)
                            End With

                            Dim phonework As New DmsAdf.Phone
                            With phonework
                                .preferredcontact = "0"
                                .type = "voice"
                                .time = "day"
                                .Value = dms.data("fgauK", 40, 0, 0)
                            End With

                            Dim phonemobile As New DmsAdf.Phone
                            With phonemobile
                                .preferredcontact = "0"
                                .type = "cellphone"
                                .time = "nopreference"
                                .Value = dms.data("fgauK", 39, 0, 0)
                            End With

                            ' The work phone is sent only when all three numbers are present. The
                            ' mobile is sent only when home is also present. Otherwise only the
                            ' home phone is sent, even when it is empty.
                            If Not phonehome.Value.IsNullOrEmpty AndAlso Not phonemobile.Value.IsNullOrEmpty AndAlso Not phonework.Value.IsNullOrEmpty Then
                                .phone = {phonehome, phonework, phonemobile}
                            ElseIf Not phonehome.Value.IsNullOrEmpty AndAlso Not phonemobile.Value.IsNullOrEmpty Then
                                .phone = {phonehome, phonemobile}
                            Else
                                .phone = {phonehome}
                            End If

                        End With
                        .prospect.vendor = New DmsAdf.Vendor(dms.data("fgauk", 27, 0, 0), dms.data("fgauk", 28, 0, 0), dms.data("fgauk", 24, 0, 0),
                               dms.data("fgauk", 25, 0, 0), dms.data("fgauk", 29, 0, 0), dms.data("fgauk", 30, 0, 0), dms.data("fgauk", 31, 0, 0),
                               dms.data("fgauk", 32, 0, 0))
                        .prospect.provider = New DmsAdf.Provider(dms.data("fgauk", 33, 0, 0)) With {.type = dms.data("fgauk", 34, 0, 0)}
                    End With

                    ' The please-wait message stays up until PleaseWaitClear, after the server
                    ' update.
                    dms.PleaseWait("Contacting Fiat Group CRM management...")
                    Dim res As NavigatorFga.DispositionResult = fga.SendLead(adf)
                    If res.IsSuccess Then
                        Try
                            ' On success, the first response's lead id goes into value 1 of field
                            ' 71 and value 2 of field 72 is set to "1". Any error here is
                            ' swallowed, so the result is still recorded below.
                            dms.data("Enquiry", 71, 1, 0) = res(1).LeadID
                            dms.data("Enquiry", 72, 2, 0) = "1" 'update lsent on Enquiry record
                        Catch
                        End Try
                    End If
                    ' The result is stamped with the enquiry number before it is logged. Logging
                    ' resets "fgauk", so no "fgauk" input may be read after this call.
                    res.EnquiryNumber = _enquiryNo
                    SendFgaResultToServer("New Lead", res)

                    'Update Enquiry FGAUK ID field at server
                    If Not dms.data("Enquiry", 71, 1, 0).IsNullOrEmpty Then
                        ' Runs only when a lead id was stored above. It pushes the new FGA id for
                        ' this enquiry to the server.
                        dms.CreateRecordOnly("fgaupd")
                        dms.CreateRecordOnly("fgaupdres")
                        dms.data("fgaupd", 1, 0, 0) = _enquiryNo
                        dms.data("fgaupd", 2, 0, 0) = dms.data("Enquiry", 71, 1, 0)
                        dms.record("fgaupdres") = dms.callProg("WIN.CUSTOMER.ENQUIRY.UPDATE.FGAID", dms.record("fgaupd"))
                    End If

                    'END "NEW LEAD" disposition
                    dms.PleaseWaitClear()

                Case "2"
                    'Lead record changes
                    'SEND UPDATES
                    Dim nUpdates As Integer = dms.Dcount("fgauk", 0, 0)
                    ' In case "2", attributes 1 and 2 are header fields, so updates start at
                    ' attribute 3. Each update attribute holds field, value, modified and lead id
                    ' as values 1 to 4.
                    Dim updates As New ArrayList
                    For n As Integer = 3 To nUpdates
                        Dim updateitem As New DmsAdf.Update
                        updateitem.Field = dms.data("fgauk", n, 1, 0)
                        updateitem.Value = dms.data("fgauk", n, 2, 0)
                        updateitem.Modified = dms.data("fgauk", n, 3, 0)
                        updateitem.LeadId = dms.data("fgauk", n, 4, 0)
                        ' Updates with an empty value are dropped. For example, with attributes 3
                        ' to 5 where only 4 has a value, one update is sent.
                        If Not updateitem.Value.IsNullOrEmpty Then
                            updates.Add(updateitem)
                        End If
                    Next

                    'are updates present?
                    Dim aUps As DmsAdf.Update() = CType(updates.ToArray(GetType(DmsAdf.Update)), DmsAdf.Update())
                    ' Nothing is sent or logged when no update has a value.
                    If aUps.Length > 0 Then
                        Dim res As NavigatorFga.DispositionResult = fga.SendUpdate(aUps)
                        'Store update acceptance response
                        SendFgaResultToServer("Lead Update", res)
                    End If
            End Select

        Catch ex As Exception
            WriteDiagnostics($"Error sending FGAUK disposition {dms.data("fgauk", 2, 0, 0)}: {ex.Message}", Nothing)
        Finally
            ' Runs after early returns and exceptions too, so the connection is always released
            ' once the Try has been entered.
            fga.Terminate()
            fga.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the "fgauk" record as a result log and posts it to the server. The header is
    ''' branch, enquiry number, message, staff name and result type in attributes 1 to 5.
    ''' </summary>
    Private Sub SendFgaResultToServer(typeOfResult As String, res As NavigatorFga.DispositionResult)
        Try
            If Not dms.hasLicence("FGAUK") Then
                Return
            End If


#Region "Record server response"
            dms.resetrecord("fgauk")
            ' VM is the value-mark separator, so each response item becomes one multi-valued
            ' attribute.
            Dim vm As String = clsDmsData.VM
            dms.data("fgauk", 1, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("fgauk", 2, 0, 0) = _enquiryNo
            dms.data("fgauk", 3, 0, 0) = res.Message
            dms.data("fgauk", 4, 0, 0) = dmsuser.StaffName
            dms.data("fgauk", 5, 0, 0) = typeOfResult

            ' Response n is written to attribute 5 + n. For example, two responses fill attributes
            ' 6 and 7.
            Dim maxRes As Integer = res.ResponseCount
            For n As Integer = 1 To maxRes
                Try
                    Dim thisres As NavigatorFga.DispositionResult.ResponseItem = res.Response(n)
                    Dim rin As String = thisres.LeadID
                    rin &= vm & thisres.ResponseCode
                    rin &= vm & thisres.Successful.ToString
                    rin &= vm & thisres.ErrorMessage
                    rin &= vm & thisres.VendorDispCode
                    rin &= vm & thisres.Position
                    rin &= vm & thisres.LeadDispID
                    rin &= vm & thisres.CrmLeadID
                    dms.data("fgauk", 5 + n, 0, 0) = rin
                Catch ex As Exception
                    ' A failing item writes its error text into its own slot, so later items keep
                    ' their positions.
                    dms.data("fgauk", 5 + n, 0, 0) = $"Error with result item {n}: {ex.Message}"
                End Try
            Next
            'push fga result to server
            dms.record("fgaukRes") = dms.callProg("WIN.FGA.RESPONSE.RESULT", dms.record("fgauk"))
#End Region

        Catch ex As Exception
            WriteDiagnostics($"Error recording FGA result: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' When the current user holds the review lock in field 116 and the close did not come from a
    ''' save, the lock is cleared and the record written. EnquirySaved is raised on every close.
    ''' </summary>
    Private Sub FrmEnquiry_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        txtEnquiryNo.Focus()
        If dms.data("Enquiry", 116, 0, 0) = dmsuser.StaffName AndAlso _closeFromSave = False Then
            dms.data("Enquiry", 116, 0, 0) = String.Empty
            WriteEnquiryRecord()
        End If

        RaiseEvent EnquirySaved()

    End Sub

    ''' <summary>
    ''' Copies a selected part-exchange vehicle from the customer's vehicles into the enquiry.
    ''' Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Dim s As New frmCustomerMultiVehicleSelect(CustomerId)
        s.ShowDialog()
        If s.DialogResult = DialogResult.Cancel Then
            s.Dispose()
            s = Nothing
            Return
        End If

        dms.CreateRecordOnly("CVehicle")
        ' The selected id is read before the dialog is disposed.
        dms.data("CVehicle", 1, 0, 0) = s.CustomerID
        s.Dispose()
        s = Nothing

        ' The server result is mapped into enquiry fields 63, 52, 51, 50 and 100, taken from
        ' result attributes 1, 3, 2, 4 and 6.
        dms.record("CVehicle") = dms.callProg("WIN.GET.ENQUIRY.PARTEX.VEHICLE", dms.record("CVehicle"))
        dms.data("Enquiry", 63, 0, 0) = dms.data("CVehicle", 1, 0, 0)
        dms.data("Enquiry", 52, 0, 0) = dms.data("CVehicle", 3, 0, 0)
        dms.data("Enquiry", 51, 0, 0) = dms.data("CVehicle", 2, 0, 0)
        dms.data("Enquiry", 50, 0, 0) = dms.data("CVehicle", 4, 0, 0)
        dms.data("Enquiry", 100, 0, 0) = dms.data("CVehicle", 6, 0, 0)
    End Sub

    ''' <summary>
    ''' Shows the vehicle in enquiry field 13 through a class loaded by name at run time. If that
    ''' load returns Nothing, nothing is shown.
    ''' </summary>
    Private Sub BtnViewVehicle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewVehicle.ItemClick

        Try
            txtEnquiryNo.Focus()
            Dim vehno As String = dms.data("Enquiry", 13, 0, 0)

            Try
                ' The loaded object is late-bound, so showVehicle is resolved only when it is
                ' called. The inner Catch logs failures of the load or the call.
                Dim vehicle = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle", Nothing)

                If Not IsNothing(vehicle) Then
                    vehicle.showVehicle(vehno)
                End If
            Catch ex As Exception
                WriteDiagnostics(String.Format("frmEnquiry.bntViewVehicle_ItemClick - Error: {0}", ex.Message), Nothing)
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.btnViewVehicle_ItemClick - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Editing any of text boxes 20, 21 or 22 recalculates the reconditioning total.
    ''' </summary>
    Private Sub DmsTextBox21_DmsUpdated() Handles DmsTextBox21.DmsUpdated
        TotalRecon()
    End Sub

    Private Sub DmsTextBox20_DmsUpdated() Handles DmsTextBox20.DmsUpdated
        TotalRecon()
    End Sub

    Private Sub BtnHpiLookup_Click_1(sender As Object, e As EventArgs) Handles btnHpiLookup.Click
        PXHpiLookUp()
    End Sub

    ''' <summary>
    ''' Opens the history for the current customer as a modal dialog and disposes it on return.
    ''' </summary>
    Private Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Try
            Using h As New frmCustomerHistory(Customer, True)
                h.ShowDialog()
            End Using

        Catch ex As Exception
            WriteDiagnostics("Err - frmEnquiry.vb_DmsButton1_Click_1 " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Confirming the cancel restores the enquiry from the "enqBkp" copy before closing. The
    ''' Closing handler can then write that restored record if it clears the user's own lock.
    ''' </summary>
    Private Sub BtnCancel2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel2.ItemClick
        txtEnquiryNo.Focus()
        If clsDmsData.DmsMsgbox("Cancel all updates", MsgBoxStyle.YesNo, "Cancel?") = MsgBoxResult.Yes Then
            dms.record("Enquiry") = dms.record("enqBkp")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' If another staff member holds the review lock, the user must confirm before saving. The form
    ''' closes only when Save returns True.
    ''' </summary>
    Private Sub BtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        txtEnquiryNo.Focus()
        If dms.data("Enquiry", 116, 0, 0) <> dmsuser.StaffName AndAlso Not dms.data("Enquiry", 116, 0, 0).IsNullOrEmpty Then

            If clsDmsData.DmsMsgbox($"This enquiry is being reviewed by {dms.data("Enquiry", 116, 0, 0)}{vbCrLf}Saving the enquiry could result in data loss by the other staff.{vbCrLf}Continue?", vbYesNo, "Warning") = MsgBoxResult.Yes Then
                If Save(False) Then
                    ' Setting this before Close stops the Closing handler from clearing the lock
                    ' and writing the record a second time.
                    _closeFromSave = True
                    Me.Close()
                    Exit Sub
                End If
            End If

        Else
            If Save(False) Then
                _closeFromSave = True
                Me.Close()
                Exit Sub
            End If
        End If

    End Sub

    Private Sub BtnCloseLog2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseLog2.ItemClick
        txtEnquiryNo.Focus()
        CloseLog()
    End Sub

    ''' <summary>
    ''' Routes messages from the shared Fga service object into this form's diagnostics.
    ''' </summary>
    Private Sub Fga_Diagnostics_Message_Received(Msg As String) Handles Fga.Diagnostics_Message_Received
        WriteDiagnostics(Msg, Nothing)
    End Sub

    Private Sub DmsTextBox22_DmsUpdated() Handles DmsTextBox22.DmsUpdated
        TotalRecon()
    End Sub

    Private Sub DmsBtnAddnlPxs_Click_1(sender As Object, e As EventArgs) Handles dmsBtnAddnlPxs.Click
        txtEnquiryNo.Focus()
        ManageAdditionalPX()
    End Sub

    ''' <summary>
    ''' Uses the multi part-exchange view once a set of part-exchanges exists, and the standard view
    ''' otherwise.
    ''' </summary>
    Private Sub DmsBtnMultiPxView_Click(sender As Object, e As EventArgs) Handles dmsBtnMultiPxView.Click
        If Not IsNothing(_multiPXs) Then
            ViewMultiPX()
        Else
            ViewStandardPX()
        End If
    End Sub

#End Region

End Class
