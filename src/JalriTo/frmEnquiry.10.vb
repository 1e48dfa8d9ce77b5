' Drives the enquiry form's vehicle lookup and its toolbar actions. When a registration is
' entered, it is looked up in CUSTOMERS.XREF. One of the listed vehicles is chosen, and the user
' may copy its model and details into the Enquiry record; otherwise PXHpiLookUp is used. The test
' drive, email, contact and quote handlers each move focus to txtEnquiryNo first. The test drive
' and email handlers then save the enquiry with WriteEnquiryRecord before their work, and reload
' it with ReadEnquiryRecord and PopulateHistoryAsync afterwards.
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsManufacturerInterfaces
Imports DmsObjects

Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    Private Async Sub DmsTextBox18_DmsUpdated_1() Handles DmsTextBox18.DmsUpdated
        Try
            ' An empty registration does nothing, with no lookup and no fallback.
            If DmsTextBox18.Text.IsNullOrEmpty() Then Exit Sub

            Dim vmc As Boolean = DmsTextBox18.Vmc
            ' The registration is upper-cased, so the same value is used as the XREF key, sent to
            ' the server lookup and compared against field 2 of the vehicle records.
            Dim xref As String = DmsTextBox18.Text.ToUpper

            Await dms.ReadRecordAsync("tmpVehicleXref", "CUSTOMERS.XREF", xref)

            ' With no cross-reference entry there is no vehicle on file, so the fallback lookup
            ' runs instead.
            If dms.data("tmpVehicleXref").IsNullOrEmpty() Then
                PXHpiLookUp()
                Exit Sub
            Else
                Dim vmcx As String = dms.data("tmpVehicleXref")
                ' The cross-reference holds value-mark separated keys. The first key whose part
                ' before a "." equals the SalesOrder value becomes vmcx. For example, "A.1" VM "B"
                ' with SalesOrder "B" gives "B". If no key matches, vmcx stays the whole unsplit
                ' string.
                Dim vmcxa As String() = vmcx.Split(clsDmsData.VM)
                Dim testDriveID As String = dms.data("SalesOrder")
                For Each vmcPart As String In vmcxa
                    ' A dot at position 0 is not stripped, because only IndexOf > 0 triggers the
                    ' split.
                    If vmcPart.IndexOf(".") > 0 Then
                        vmcPart = vmcPart.Split(".")(0)
                    End If
                    If vmcPart.Equals(testDriveID) Then
                        vmcx = vmcPart
                        Exit For
                    End If
                Next
                Await dms.ReadRecordAsync("tmpCustomerVehicle", "CUSTOMERS.VEHICLES", vmcx)
                ' If field 30 is set and the stored registration differs from the one entered, the
                ' server lookup is tried. A match there replaces the vehicle record and is offered
                ' below; with no match the handler ends without using the other vehicle.
                If Not dms.data("tmpCustomerVehicle", 30).IsNullOrEmpty() AndAlso Not dms.data("tmpCustomerVehicle", 2) = xref Then
                    ' The scratch record carries the vehicle key in field 1 and the entered
                    ' registration in field 2 to the server program, whose reply becomes
                    ' tmpCustomerVehicle2.
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1) = vmcx
                    dms.data("tmp", 2) = xref
                    With dms
                        .record("tmpCustomerVehicle2") = Await .CallProgAsync("WIN.SALES.ENQUIRY.CUSTOMERS.VRM.LOOKUP", dms.record("tmp"))
                    End With
                    ' A reply is only accepted when its field 2 equals the entered registration.
                    If dms.data("tmpCustomerVehicle2", 2) = xref Then
                        dms.record("tmpCustomerVehicle") = dms.record("tmpCustomerVehicle2")
                    Else
                        Exit Sub
                    End If
                End If

                ' Without a model key in field 1 there is nothing to offer, so the handler ends
                ' silently.
                If dms.data("tmpCustomerVehicle", 1).IsNullOrEmpty() Then
                    Exit Sub

                End If
                Dim modelId As String = dms.data("tmpCustomerVehicle", 1)
                ' The model key is stored with value marks, but the VEHICLE.MODELS key uses dots,
                ' so "X" VM "Y" becomes "X.Y".
                modelId = modelId.Replace(clsDmsData.VM, ".")
                Await dms.ReadRecordAsync("tmpModel2", "VEHICLE.MODELS", modelId)

                ' Answering No falls back to PXHpiLookUp. Answering Yes copies the model key and
                ' the vehicle fields into Enquiry fields 51, 55, 52, 53, 67 and 68, with fields
                ' 13, 7 and 9 read at the value positions shown.
                If DmsMsgbox("Use Vehicle : " & dms.data("tmpModel2", 1) & " " & dms.data("tmpModel2", 2) & " from file", MsgBoxStyle.YesNo, "Vehicle on file") = MsgBoxResult.No Then
                    PXHpiLookUp()
                Else
                    dms.data("Enquiry", 51) = modelId
                    dms.data("Enquiry", 55) = dms.data("tmpCustomerVehicle", 3)
                    dms.data("Enquiry", 52) = dms.data("tmpCustomerVehicle", 13, 2)
                    dms.data("Enquiry", 53) = dms.data("tmpCustomerVehicle", 23)
                    dms.data("Enquiry", 67) = dms.data("tmpCustomerVehicle", 7, 1)
                    dms.data("Enquiry", 68) = dms.data("tmpCustomerVehicle", 9, 1)
                End If

            End If


        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_txtRegNo_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub BtnRecordTestDrive_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecordTestDrive.ItemClick
        Try
            txtEnquiryNo.Focus()
            ' The enquiry is saved before the dialogs open, which are given _enquiryNo. It is
            ' re-read only after a confirmed test drive.
            WriteEnquiryRecord()
            Dim f100 As New frmEnquirySelectAppointment(_enquiryNo)
            f100.ShowDialog()

            ' AppID and stockNo are read before the form is disposed, because they feed the
            ' recording dialog.
            Dim selectedAppId As String = f100.AppID
            Dim selectedstockNo As String = f100.stockNo

            If f100.DialogResult = DialogResult.Cancel Then
                f100.Dispose()
                f100 = Nothing : Exit Sub
            End If
            f100.Dispose()
            Dim recordTestDrive As Boolean = False
            Dim f101 As New frmEnquiryRecordTestDrive(selectedAppId, _enquiryNo, selectedstockNo, dms.data("Customer", 1))
            f101.ShowDialog()
            ' Only an OK result leads to the reload and the history refresh; any other result ends
            ' the handler.
            If f101.DialogResult = DialogResult.OK Then
                recordTestDrive = True
            End If
            f101.Dispose()
            If Not recordTestDrive Then : Exit Sub : End If
            ReadEnquiryRecord()

            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.btnRecordTestDrive_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub BtnSendEmail_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendEmail.ItemClick

        Try
            txtEnquiryNo.Focus()
            WriteEnquiryRecord()
            ' Customer field 4 serves as the email address. When it is empty the handler stops
            ' after the record has already been written.
            If dms.data("Customer", 4).IsNullOrEmpty() Then
                DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email") : Exit Sub
            End If

            ' The message component is loaded by name from DMSDiary.dll, so SendSalesMessage is
            ' resolved late-bound at run time.
            Dim obj = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
            obj.SendSalesMessage(_enquiryNo, dms.data("Customer", 1), dms.data("Customer", 4))

            ' The activity is sent only with the licence and a value in Enquiry field 71. Its own
            ' Try means a failure is logged without skipping the reload below.
            If CBool(Me.dms.hasLicence("FGAUK")) Then
                If Not dms.data("Enquiry", 71).IsNullOrEmpty() Then


                    Try
                        Dim FGA As New NavigatorFga(dmsuser.BranchNo, "", "")
                        Dim disp As DmsAdf.Activity = FGA.MakeFgaActivity(dms.data("Enquiry", 71), NavigatorFga.ActivityType.SalesmansEmail, "Salesperson responded by email", dmsuser.StaffName, "email", "")
                        Dim result As NavigatorFga.DispositionResult = FGA.SendActivity({disp})
                        SendFgaResultToServer("Sending Email", result)
                    Catch ex As Exception
                        WriteDiagnostics("Error sending activity disposition to FGA 'Email sent to customer': " & ex.Message)
                    End Try
                End If
            End If

            ReadEnquiryRecord()

            Await PopulateHistoryAsync()


        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.bntSendEmail_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Async Sub DmsButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton2.Click

    End Sub

    Private Async Sub BtnRecordContact2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecordContact2.ItemClick

        Try

            txtEnquiryNo.Focus()
            Await RecordContact()
        Catch ex As System.Exception
            WriteDiagnostics("Err - frmEnquiry.vb_btnRecordContact2_ItemClick " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Unlike the other handlers, no Try wraps this call, so any exception from Quotation is not
    ''' logged here.
    ''' </summary>
    Private Async Sub BtnQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnQuote.ItemClick
        txtEnquiryNo.Focus()
        Await Quotation()
    End Sub

End Class
