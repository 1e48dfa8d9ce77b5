' Handles side tasks for an enquiry held in the shared dms record store: the default vehicle type,
' booking a vehicle movement, loading vehicle images, manufacturer CRM lead messages, and the
' close, cancel and part-exchange buttons. Most methods fill a named dms record by field number,
' send it to a server program through dms.CallProg, and copy fields of the reply into the
' "Enquiry" record. Field 116 of "Enquiry" holds the staff name of whoever is reviewing it. The
' close button and the Closing handler share _closeFromSave so that this review mark is cleared
' and written only when the form closes without saving. The FGA methods build activities or ADF
' leads through NavigatorFga and report each result through SendFgaResultToServer, which reuses
' the "fgauk" record.
Imports TalvoTia
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Layout
Imports Navigator.Core.Common.Helpers
Imports Finance
Imports NodaTime
Imports DorleVo
Imports DmsObjects
Imports System.IO
Imports System.ComponentModel
Imports DmsManufacturerInterfaces
Imports DmsManufacturerInterfaces.NavigatorFga
Imports DmsManufacturerInterfaces.DmsAdf

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    'new vars

    ''' <summary>
    ''' For brand new prospects, if there is a default vehicle type set in the parameters, set that
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDefaultVehicleType()
        ' Loads the system parameter string into a scratch "Params" record. Settings is read with
        ' a null-conditional, so a missing Settings object leaves the record holding Nothing
        ' instead of throwing.
        dms.CreateRecordOnly("Params")
        dms.record("Params").StringVal = Extensions.[Global].Settings?.SystemParameters

        ' Searches field 1 of "Params" for the "VehicleType" entry; the position found is then
        ' used to index field 2, and 0 means it is absent.
        Dim idxVehicleType As Integer = dms.locate("Params", "VehicleType", 1, 0)

        ' With no parameter, both lookups default to "0". Otherwise both take the value at the
        ' same position in field 2; for example, "VehicleType" as the third value of field 1 gives
        ' the third value of field 2.
        If idxVehicleType = 0 Then
            LkpVehicleType1.DefaultValue = "0"
            LkpVehicleType2.DefaultValue = "0"
        Else
            LkpVehicleType1.DefaultValue = dms.data("Params", 2, idxVehicleType)
            LkpVehicleType2.DefaultValue = dms.data("Params", 2, idxVehicleType)
        End If
    End Sub

    Private Sub CheckLogisticsStatus()
        ' Runs only when the enquiry has a stock number in field 13.
        dms.CreateRecordOnly("LogisticsStatus")
        If dms.data("Enquiry", 13) <> String.Empty Then
            ' Sends only the stock number text before its first dot, so "1234.5" becomes "1234".
            dms.data("LogisticsStatus", 1) = dms.data("Enquiry", 13).Substring(0, dms.data("Enquiry", 13).IndexOf("."))
            dms.data("LogisticsStatus", 2) = CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo)
            dms.data("LogisticsStatus", 3) = "BOOKAMOVEMENT"
            dms.data("LogisticsStatus", 4) = _enquiryNo
            ' The server reply replaces the whole "LogisticsStatus" record, including the four
            ' request fields set above.
            dms.record("LogisticsStatus") = dms.CallProg("WIN.VEHICLE.LOGISTICS.STATUS", dms.record("LogisticsStatus"))
        End If
    End Sub

    Private Sub PopulateDemo()
    End Sub

#Region "Handle FGA activities"
    ''' <summary>
    ''' Exits quietly when either the request or the response is missing, so a partial exchange
    ''' shows the user nothing.
    ''' </summary>
    Private Sub HandleReef(reefObj As Reef)
        Try
            If IsNothing(reefObj.Request) OrElse IsNothing(reefObj.Response) Then
                Exit Sub
            End If
            ' The status code is compared as the text "200". Any other code shows the server's
            ' status definition and records nothing.
            If Not reefObj.Response.Status.StatusCode = "200" Then
                clsDmsData.DmsMsgbox("An error occurred sending data to Reef: " & reefObj.Response.Status.StatusDefinition, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Reef Error")
            Else
                dms.CreateRecordOnly("reefargs")
                dms.CreateRecordOnly("reefres")
                ' On success, the server gets the lead id and the returned id through
                ' WIN.REEF.UPDATE, and the returned id is also kept in Enquiry field 96. Any
                ' exception is only written to diagnostics.
                dms.data("reefargs", 1) = reefObj.Response.SaveReport.LeadStatus.LeadId
                dms.data("reefargs", 2) = reefObj.Response.SaveReport.LeadStatus.ReefId
                dms.CallProg("WIN.REEF.UPDATE", dms.record("reefargs"))
                dms.data("Enquiry", 96) = reefObj.Response.SaveReport.LeadStatus.ReefId
            End If
        Catch ex As Exception
            WriteDiagnostics("Error communicating with Reef Systems: " & ex.Message)
        End Try
    End Sub

    Private Sub FgaUkActivityOpen()
        ' Does nothing without the FGAUK licence or, further down, without a manufacturer lead id
        ' in Enquiry field 71.
        If Not dms.hasLicence("FGAUK") Then Exit Sub
        Try
            DmsAdf.Utils.CurrentTimeStampAdf()
            If dms.data("Enquiry", 71).Length > 0 Then
                ' The new client goes into the Fga field, so its diagnostic messages reach
                ' WriteDiagnostics through Fga_Diagnostics_Message_Received while the activity is
                ' sent.
                Fga = New NavigatorFga(TalvoTia.frmDmsBase.dmsuser.BranchNo, "", "")
                Dim activity As DmsAdf.Activity = Fga.MakeFgaActivity(dms.data("Enquiry", 71), NavigatorFga.ActivityType.LeadOpenedForReview,
                                                                      "Lead opened for review", TalvoTia.frmDmsBase.dmsuser.StaffName, dms.data("Enquiry", 7), "")
                Dim res As NavigatorFga.DispositionResult = Fga.SendActivity({activity})
                SendFgaResultToServer("Lead Opened", res)
                ' The client is terminated and disposed after each single send, so each call
                ' builds a fresh one.
                Fga.Terminate()
                Fga.Dispose()
            End If
        Catch ex As Exception
            WriteDiagnostics("Error sending Lead Opened to FGAUK: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same path as FgaUkActivityOpen but sends a LeadDeleted activity and reports it
    ''' as "Lead Closed".
    ''' </summary>
    Private Sub FgaLeadClosed()
        Try
            If Not dms.hasLicence("FGAUK") Then Exit Sub
            DmsAdf.Utils.CurrentTimeStampAdf()
            If dms.data("Enquiry", 71).Length > 0 Then
                Fga = New NavigatorFga(TalvoTia.frmDmsBase.dmsuser.BranchNo, "", "")
                Dim activity As DmsAdf.Activity = Fga.MakeFgaActivity(dms.data("Enquiry", 71), NavigatorFga.ActivityType.LeadDeleted,
                                                                      "Lead Deleted", TalvoTia.frmDmsBase.dmsuser.StaffName, dms.data("Enquiry", 7), "")
                Dim res As NavigatorFga.DispositionResult = Fga.SendActivity({activity})
                SendFgaResultToServer("Lead Closed", res)
                Fga.Terminate()
                Fga.Dispose()
            End If
        Catch ex As Exception
            WriteDiagnostics("Error sending Lead Opened to FGAUK: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends either a new lead or field updates to the manufacturer CRM, as chosen by field 2 of
    ''' the "fgauk" record. The Finally block always terminates and disposes fgaClient, so the
    ''' caller must not use the client after this returns.
    ''' </summary>
    Private Sub SendFgaDisposition(fgaClient As NavigatorFga)
        If Not dms.hasLicence("FGAUK") Then Exit Sub
        Try
            ' "1" builds and sends a new lead from the "fgauk" fields; "2" sends the field updates
            ' listed from field 3 on. Any other value sends nothing but still disposes the client.
            Select Case dms.data("fgauk", 2)
                Case "1"
                    ' Three guards stop a new lead: a lead id already in Enquiry field 71, a make
                    ' the client rejects, or a vehicle type in field 4 that is not "NEW" in any
                    ' letter case.
                    If Not String.IsNullOrEmpty(dms.data("Enquiry", 71)) Then
                        WriteDiagnostics("FGAUK already know about this lead, ID=" & dms.data("Enquiry", 71))
                        WriteDiagnostics("- aborting sending 'New Lead' disposition")
                        Exit Sub
                    End If

                    If Not fgaClient.IsMakeValid(dms.data("fgauk", 6)) Then
                        WriteDiagnostics("FGAUK: non-oem lead does not contain a valid make:")
                        WriteDiagnostics("- aborting sending 'New Lead' disposition")
                        WriteDiagnostics(dms.data("fgauk", 6))
                        Exit Sub
                    End If

                    If Not dms.data("fgauk", 4).ToUpper.Equals("NEW") Then
                        WriteDiagnostics("Enquiry is not for a New vehicle, FGAUK do not track enquiries regarding Used vehicles")
                        WriteDiagnostics("- aborting sending 'New Lead' disposition")
                        Exit Sub
                    End If

                    Dim adf = New DmsAdf.Adf(_enquiryNo)
                    Dim vehicle = fgaClient.AdfVehicle(dms.data("fgauk", 3), dms.data("fgauk", 4), dms.data("fgauk", 5), dms.data("fgauk", 6),
                                                 dms.data("fgauk", 7), dms.data("fgauk", 9), dms.data("fgauk", 11), dms.data("fgauk", 13),
                                                 dms.data("fgauk", 8), dms.data("fgauk", 10), dms.data("fgauk", 12), dms.data("fgauk", 14),
                                                 dms.data("fgauk", 15), dms.data("fgauk", 19, 2), dms.data("fgauk", 18), dms.data("fgauk", 19, 1))
                    Dim res As NavigatorFga.DispositionResult

                    With adf
                        .prospect.vehicle = {vehicle}
                        .prospect.customer = New DmsAdf.Customer(dms.data("fgauk", 20), dms.data("fgauk", 21), dms.data("fgauk", 23), dms.data("fgauk", 22), dms.data("fgauk", 42))
                        .prospect.status = "new"
                        .prospect.customer.id = New DmsAdf.ID With {.sequence = "01", .source = "CRM", .Value = _customerId}
                        Dim addressType = "home"
                        ' A customer type of "BUSINESS" in field 23 marks the address as "work";
                        ' any other value gives "home".
                        If dms.data("fgauk", 23).ToUpper.Equals("BUSINESS") Then addressType = "work"
                        With .prospect.customer.contact
                            .address = fgaClient.AdfAddress(dms.data("fgauk", 24), addressType)
                            .email = New DmsAdf.Email
                            If dms.data("fgauk", 38) <> String.Empty Then
                                With .email
                                    .Value = dms.data("fgauk", 38)
                                    .preferredcontact = "0"
                                End With
                            End If

                            ' The home number joins fields 36 and 37. The day and mobile numbers
                            ' come straight from fields 40 and 39.
                            Dim homePhone = New DmsAdf.Phone With {.preferredcontact = "0", .type = "voice", .time = "nopreference", .Value = dms.data("fgauk", 36) & dms.data("fgauk", 37)}
                            Dim dayPhone = New DmsAdf.Phone With {.preferredcontact = "0", .type = "voice", .time = "day", .Value = dms.data("fgauK", 40)}
                            Dim mobilePhone = New DmsAdf.Phone With {.preferredcontact = "0", .type = "cellphone", .time = "nopreference", .Value = dms.data("fgauK", 39)}
                            ' All three numbers are sent only when all are filled, and home plus
                            ' mobile when both are filled. Any other combination sends only the
                            ' home number, even if it is empty.
                            If Not String.IsNullOrEmpty(homePhone.Value) AndAlso Not String.IsNullOrEmpty(mobilePhone.Value) AndAlso Not String.IsNullOrEmpty(dayPhone.Value) Then
                                .phone = {homePhone, dayPhone, mobilePhone}
                            ElseIf Not String.IsNullOrEmpty(homePhone.Value) AndAlso Not String.IsNullOrEmpty(mobilePhone.Value) Then
                                .phone = {homePhone, mobilePhone}
                            Else
                                .phone = {homePhone}
                            End If
                        End With

                        .prospect.vendor = New DmsAdf.Vendor(dms.data("fgauk", 27), dms.data("fgauk", 28), dms.data("fgauk", 24),
                                                             dms.data("fgauk", 25), dms.data("fgauk", 29), dms.data("fgauk", 30),
                                                             dms.data("fgauk", 31), dms.data("fgauk", 32))

                        .prospect.provider = New DmsAdf.Provider(dms.data("fgauk", 33)) With {.type = dms.data("fgauk", 34)}
                    End With

                    dms.PleaseWait("Contacting Fiat Group CRM management...")
                    ' The please-wait message stays up through the server update below and is
                    ' cleared only after it.
                    res = fgaClient.SendLead(adf)
                    If res.IsSuccess Then
                        Try
                            ' The new lead id goes into value 1 of Enquiry field 71, and value 2
                            ' of field 72 is set to "1". A reply without a first response item
                            ' leaves both unchanged, because the error is swallowed.
                            dms.data("Enquiry", 71, 1) = res.Response(1).LeadID

                            ' process acceptance had failed due to the fiat taking days to accept it
                            dms.data("Enquiry", 72, 2) = "1"
                        Catch
                        End Try
                    End If
                    ' The result is stamped with the enquiry number before it is reported. The
                    ' report resets "fgauk", so the request fields are gone after this call.
                    res.EnquiryNumber = _enquiryNo
                    SendFgaResultToServer("New Lead", res)
                    ' we may need to update the leadid on the server in this new enquiry record - useful for lead updates or deletes
                    If Not String.IsNullOrEmpty(dms.data("Enquiry", 71, 1)) Then
                        dms.CreateRecordOnly("fgaupd")
                        dms.CreateRecordOnly("fgaupdres")
                        dms.data("fgaupd", 1) = _enquiryNo
                        dms.data("fgaupd", 2) = dms.data("Enquiry", 71, 1)
                        dms.record("fgaupdres") = dms.CallProg("WIN.CUSTOMER.ENQUIRY.UPDATE.FGAID", dms.record("fgaupd"))
                    End If
                    dms.PleaseWaitClear()
                ' the following handles any updates requested in the disposition initiated client lead update during the enquiry edit process
                Case "2"
                    ' Update rows start at field 3 and run to the last field. For example, a count
                    ' of 5 reads fields 3, 4 and 5, each with field name, value, modified flag and
                    ' lead id as values 1 to 4.
                    Dim updateCount As Integer = dms.Dcount("fgauk")
                    Dim updateList As New ArrayList
                    Dim updates As DmsAdf.Update()
                    For r As Integer = 3 To updateCount
                        Dim dispositionUpdateItem As New DmsAdf.Update()
                        dispositionUpdateItem.Field = dms.data("fgauk", r, 1)
                        dispositionUpdateItem.Value = dms.data("fgauk", r, 2)
                        dispositionUpdateItem.Modified = dms.data("fgauk", r, 3)
                        dispositionUpdateItem.LeadId = dms.data("fgauk", r, 4)
                        ' Rows with an empty value are dropped. If every row is empty, nothing is
                        ' sent and no result is reported.
                        If Not String.IsNullOrEmpty(dispositionUpdateItem.Value) Then updateList.Add(dispositionUpdateItem)
                    Next
                    updates = CType(updateList.ToArray(GetType(DmsAdf.Update)), DmsAdf.Update())
                    If updates.Length > 0 Then
                        Dim leadUpdResult As NavigatorFga.DispositionResult = fgaClient.SendUpdate(updates)
                        SendFgaResultToServer("Lead Update", leadUpdResult)
                    End If
            End Select
        Catch ex As Exception
            ' The message reads field 2 of "fgauk" after any report has reset that record, so it
            ' may show the enquiry number instead of the disposition type.
            WriteDiagnostics("Error sending FGAUK disposition " & dms.data("fgauk", 2) & ": " & ex.Message)
        Finally
            fgaClient.Terminate()
            fgaClient.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes one FGA result to the server through WIN.FGA.RESPONSE.RESULT: fields 1 to 5 hold
    ''' branch, enquiry number, message, staff name and result type, and each response item follows
    ''' from field 6.
    ''' </summary>
    Private Sub SendFgaResultToServer(typeOfResult As String, res As NavigatorFga.DispositionResult)
        Try
            If Not dms.hasLicence("FGAUK") Then Exit Sub
            ' The "fgauk" record is cleared and reused here, so any request data a caller still
            ' holds in it is lost.
            dms.resetrecord("fgauk")
            Dim itemSeparator As String = clsDmsData.VM
            dms.data("fgauk", 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("fgauk", 2) = _enquiryNo
            dms.data("fgauk", 3) = res.Message
            dms.data("fgauk", 4) = TalvoTia.frmDmsBase.dmsuser.StaffName
            dms.data("fgauk", 5) = typeOfResult
            ' Response items are indexed from 1. With two items, item 1 goes to field 6 and item 2
            ' to field 7, each as eight values joined by the value mark, starting with the lead id
            ' and ending with the CRM lead id.
            For i As Integer = 1 To res.ResponseCount
                Try
                    Dim item = res.Response(i)
                    Dim resultItem As String = item.LeadID
                    resultItem &= itemSeparator & item.ResponseCode
                    resultItem &= itemSeparator & item.Successful.ToString
                    resultItem &= itemSeparator & item.ErrorMessage
                    resultItem &= itemSeparator & item.VendorDispCode
                    resultItem &= itemSeparator & item.Position
                    resultItem &= itemSeparator & item.LeadDispID
                    resultItem &= itemSeparator & item.CrmLeadID
                    dms.data("fgauk", 5 + i) = resultItem
                Catch ex As Exception
                    ' A failing item writes its error text in its own field, so the remaining
                    ' items are still recorded.
                    dms.data("fgauk", 5 + i) = "Error with result item " & CStr(i) & ": " & ex.Message
                End Try
            Next
            dms.record("fgaukRes") = dms.CallProg("WIN.FGA.RESPONSE.RESULT", dms.record("fgauk"))
        Catch ex As Exception
            WriteDiagnostics("Error recording FGA result: " & ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Both buttons follow staff privilege "12001" only when the licence is present; otherwise
    ''' their enabled state is left as it is.
    ''' </summary>
    Private Sub autotraderButtons()
        If dms.hasLicence("AUTOTRADER") Then
            BarButtonItem3.Enabled = TalvoTia.frmDmsBase.dmsuser.HasPrivilege("12001")
            BarButtonItem4.Enabled = TalvoTia.frmDmsBase.dmsuser.HasPrivilege("12001")
        End If
    End Sub

    '**********************************************************************
    '   Procedure:  GetImage
    '   Description:    Gets an image from server directory
    '   Date:       3/12/2014
    '**********************************************************************
    Private Function GetImage(ByVal StockNo As String, ByVal ImageNo As String) As Byte()

        Dim fileName As String
        ' The file name uses the stock number before its first dot. Stock "1234.1" with image 3
        ' reads "1234_3.jpg" from the server images folder.
        fileName = String.Format("{0}_{1}.jpg", StockNo.Split("."c)(0), ImageNo)

        Using ms As New MemoryStream
            Dim data As Byte() = Nothing
            Try
                data = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, fileName))
            Catch
                'do nothing, no file
            End Try
            ' Any read failure returns Nothing, which AddImageToSlider skips.
            Return data
        End Using

    End Function

    '**********************************************************************
    '   Procedure:  PopulateImagesAsync
    '   Date:       3/12/2014
    '**********************************************************************
    Private Sub PopulateImagesAsync()

        Try
            Dim StockNo As String = ""
            StockNo = dms.data("Enquiry", 13)
            ' With no stock number in Enquiry field 13, no images are requested.
            If StockNo = "" Then Exit Sub

            _StopImageProcessing = False

            ' Starts sixteen asynchronous reads for images 0 to 15 through the delegate's
            ' BeginInvoke. Each completion calls AddImageToSlider on a background thread, so
            ' images reach the slider in the order they finish, not by number.
            For ImageNo As Integer = 0 To 15
                Dim iImage As New iGetImage(AddressOf GetImage)
                iImage.BeginInvoke(StockNo, CStr(ImageNo), AddressOf AddImageToSlider, Nothing)
            Next
        Catch
            'ignore all errors here
        End Try

    End Sub

    '**********************************************************************
    '   Procedure:  AddImageToSlider
    '   Date:       3/12/2014
    '**********************************************************************
    Private Sub AddImageToSlider(ByVal imgResult As System.IAsyncResult)


        ' Gets the delegate back from the async result and calls EndInvoke to collect the bytes
        ' GetImage returned.
        Dim byteImage = CType(CType(imgResult, Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, iGetImage).EndInvoke(imgResult)

        If byteImage IsNot Nothing Then
            Dim ms As New MemoryStream()
            ms.Write(byteImage, 0, byteImage.GetLongLength(0))
            ' The write leaves the position at the end; the bitmap reads from the start.
            ms.Position = 0

            ' The stream is left open because a GDI+ bitmap built from a stream needs that stream
            ' for the bitmap's lifetime.
            Dim LoadedBitmap As New Bitmap(ms)

            ' The callback runs off the UI thread, so the add is marshalled to the slider's thread
            ' when required.
            If imgVehicles.InvokeRequired Then
                imgVehicles.Invoke(Sub() AddImageToSliderFile(LoadedBitmap))
            Else
                AddImageToSliderFile(LoadedBitmap)
            End If
        End If

    End Sub

    Private Sub AddImageToSliderFile(ByVal img As Bitmap)
        imgVehicles.Images.Add(img)
    End Sub

    ''' <summary>
    ''' When the current user holds the review mark in Enquiry field 116 and the close did not come
    ''' from a save, the mark is cleared and the record written back. EnquirySaved is raised on
    ''' every close, including a cancel.
    ''' </summary>
    Private Sub FrmEnquiry_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        txtEnquiryNo.Focus()
        If dms.data("Enquiry", 116) = TalvoTia.frmDmsBase.dmsuser.StaffName AndAlso Not _closeFromSave Then
            dms.data("Enquiry", 116) = String.Empty
            WriteEnquiryRecord()
        End If

        RaiseEvent EnquirySaved()
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As System.EventArgs) Handles DmsButton3.Click
        Dim frmMultiVeh As frmCustomerMultiVehicleSelect = New frmCustomerMultiVehicleSelect(CustomerId)
        frmMultiVeh.ShowDialog()
        ' A cancelled selection disposes the dialog and changes nothing in the enquiry.
        If frmMultiVeh.DialogResult = DialogResult.Cancel Then
            frmMultiVeh.Dispose()
            frmMultiVeh = Nothing
            Exit Sub
        End If

        dms.CreateRecordOnly("CVehicle")
        ' Sends the selected customer id to WIN.GET.ENQUIRY.PARTEX.VEHICLE. The reply overwrites
        ' "CVehicle", so field 1 then holds the model, not the id.
        dms.data("CVehicle", 1) = frmMultiVeh.CustomerID
        frmMultiVeh.Dispose()
        frmMultiVeh = Nothing
        dms.record("CVehicle") = dms.CallProg("WIN.GET.ENQUIRY.PARTEX.VEHICLE", dms.record("CVehicle"))

        dms.data("Enquiry", 63) = dms.data("CVehicle", 1) 'veh model
        dms.data("Enquiry", 52) = dms.data("CVehicle", 3) 'reg
        dms.data("Enquiry", 51) = dms.data("CVehicle", 2) 'make
        dms.data("Enquiry", 50) = dms.data("CVehicle", 4) 'vin
        ' Field 6 of the reply is copied into Enquiry field 100.
        dms.data("Enquiry", 100) = dms.data("CVehicle", 6)
    End Sub

    Private Sub BtnViewVehicle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewVehicle.ItemClick
        Try
            txtEnquiryNo.Focus()
            Dim stockNumber As String = dms.data("Enquiry", 13) 'Stock No.
            Try
                ' The vehicle class is loaded by name at run time and called late-bound. If it
                ' cannot be created, nothing is shown and no message appears.
                Dim objVehicle As Object = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle", Nothing)
                If Not IsNothing(objVehicle) Then
                    objVehicle.showVehicle(stockNumber)
                End If
            Catch ex As Exception
                WriteDiagnostics($"frmEnquiry.bntViewVehicle_ItemClick - Error: {ex.Message}")
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.btnViewVehicle_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the three text boxes 20, 21 and 22 recalculates the total through TotalRecon when it
    ''' changes.
    ''' </summary>
    Private Sub DmsTextBox21_DmsUpdated() Handles DmsTextBox21.DmsUpdated
        TotalRecon()
    End Sub

    Private Sub DmsTextBox20_DmsUpdated() Handles DmsTextBox20.DmsUpdated
        TotalRecon()
    End Sub

    Private Sub BtnHpiLookup_Click_1(sender As Object, e As System.EventArgs) Handles btnHpiLookup.Click
        PXHpiLookUp()
    End Sub

    Private Sub DmsButton1_Click_1(sender As Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            Using frmHistory As New frmCustomerHistory(Me.Customer, True)
                frmHistory.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("Err - frmEnquiry.vb_DmsButton1_Click_1 " & ex.Message)
        End Try
    End Sub

    Private Sub BtnCancel2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel2.ItemClick
        txtEnquiryNo.Focus()
        If clsDmsData.DmsMsgbox("Cancel all updates", MsgBoxStyle.YesNo, "Cancel?") = MsgBoxResult.Yes Then
            ' Restores the enquiry from the "enqBkp" copy before closing. The Closing handler may
            ' then write this restored record when it clears the user's review mark.
            dms.record("Enquiry") = dms.record("enqBkp")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Field 118 is first taken from the finance form. When another staff member holds the review
    ''' mark, the form is shown again and saving needs confirmation.
    ''' </summary>
    Private Sub BtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        updateenquiryRecordFromfinance()
        Me.Hide()
        txtEnquiryNo.Focus()
        If dms.data("Enquiry", 116) <> TalvoTia.frmDmsBase.dmsUser.StaffName AndAlso
            Not String.IsNullOrEmpty(dms.data("Enquiry", 116)) Then
            Me.Show()

            If clsDmsData.DmsMsgbox("This enquiry is being reviewed by " & dms.data("Enquiry", 116) & vbCrLf &
                         "Saving the enquiry could result in data loss by the other staff." & vbCrLf &
                         "Continue?", MsgBoxStyle.YesNo, "Warning") = MsgBoxResult.Yes Then
                If Save(False) Then
                    ' _closeFromSave is set before Close so the Closing handler does not clear the
                    ' review mark or write the record a second time.
                    _closeFromSave = True
                    Me.Hide()
                    Me.Close()
                End If
            End If
        Else
            If Save(False) Then
                Me.Hide()
                _closeFromSave = True
                Me.Close()
            End If
        End If

    End Sub

    Private Sub BtnCloseLog2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseLog2.ItemClick
        txtEnquiryNo.Focus()
        CloseLog()
    End Sub

    Private Sub Fga_Diagnostics_Message_Received(ByVal Msg As String) Handles Fga.Diagnostics_Message_Received
        WriteDiagnostics(Msg)
    End Sub

    Private Sub DmsTextBox22_DmsUpdated() Handles DmsTextBox22.DmsUpdated
        TotalRecon()
    End Sub
    'wb3-4225
    Private Sub closeListeners()
        ' Stops the finance form's listener thread and closes its listener, but only when a
        ' finance form exists.
        If Not IsNothing(frmFinance) Then
            frmFinance.listenerThread.Abort()
            frmFinance.listener.Close()
        End If

    End Sub
    ''' <summary>
    ''' Copies only field 118 from the finance form's enquiry record into "Enquiry"; every other
    ''' field keeps its current value.
    ''' </summary>
    Private Sub updateenquiryRecordFromfinance()
        If Not IsNothing(frmFinance) Then
            dms.CreateRecordOnly("EnquiryOld")
            dms.record("EnquiryOld") = frmFinance.enquiry
            dms.data("Enquiry", 118) = dms.data("EnquiryOld", 118)
        End If


    End Sub
    Private Sub DmsBtnAddnlPxs_Click_1(sender As Object, e As EventArgs)
        txtEnquiryNo.Focus()
        ManageAdditionalPX()
    End Sub

    ''' <summary>
    ''' The multi part-exchange view opens when _multiPXs has been set; otherwise the standard
    ''' part-exchange view opens.
    ''' </summary>
    Private Sub DmsBtnMultiPxView_Click(sender As Object, e As EventArgs) Handles dmsBtnMultiPxView.Click
        If Not IsNothing(_multiPXs) Then
            ViewMultiPX()
        Else
            ViewStandardPX()
        End If
    End Sub


    Private Sub btnribbonappraisal_Click(sender As Object, e As EventArgs)
        appraisal()
    End Sub

End Class
