' These handlers sit behind the enquiry form's registration box and its test-drive, email and
' contact buttons, all working through the shared dms record buffers ("Enquiry", "Customer",
' "SalesOrder" and temporary ones). A registration entry is resolved through the vehicle
' cross-reference to the customer on the sales order, and the vehicle on file is offered,
' otherwise PXHpiLookUp runs. The test-drive and email actions first move focus to txtEnquiryNo so
' validation runs, then save with WriteEnquiryRecord before opening dialogs or sending. Afterwards
' they reload the enquiry and its history so the screen shows what changed. Exceptions are caught
' and written to diagnostics rather than raised.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports PrideRel
Imports DmsManufacturerInterfaces
Imports DmsManufacturerInterfaces.DmsAdf
Imports DmsManufacturerInterfaces.NavigatorFga
Imports TextBox = System.Windows.Forms.TextBox

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    ''' <summary>
    ''' Runs when the registration box changes; an empty box does nothing, and the upper-cased
    ''' registration is the key into the CUSTOMERS.XREF file, with no cross-reference sending the
    ''' user to PXHpiLookUp.
    ''' </summary>
    Private Async Sub DmsTextBox18_DmsUpdated_1() Handles DmsTextBox18.DmsUpdated

        Try
            If DmsTextBox18.Text.IsNullOrEmpty Then Exit Sub
            Dim vmb As Boolean = DmsTextBox18.Vmc
            Dim p_VRM As String = DmsTextBox18.Text.ToUpper
            Await dms.ReadRecordAsync("tmpVehicleXref", "CUSTOMERS.XREF", p_VRM)
            If dms.data("tmpVehicleXref", 1).IsNullOrEmpty Then
                Me.PXHpiLookUp()

            Else
                Dim customerVehicleKey As String = dms.data("tmpVehicleXref", 1) 'clusterSearch formats on enter
                ' Entries may carry a dot suffix that is dropped before comparing with the sales
                ' order customer, e.g. "C1.2" and "C7.1" with customer "C7" give key "C7"; if none
                ' match, the whole unsplit value stays as the key.
                Dim customerSelector = customerVehicleKey.Split(VM)
                Dim selectedCustomer As String = dms.data("SalesOrder", 1)
                For Each customerKey As String In customerSelector
                    If customerKey.IndexOf(".") > 0 Then
                        customerKey = customerKey.Split("."c)(0)
                    End If
                    If customerKey.Equals(selectedCustomer) Then
                        customerVehicleKey = customerKey
                        Exit For
                    End If
                Next
                Await dms.ReadRecordAsync("tmpCustomerVehicle", "CUSTOMERS.VEHICLES", customerVehicleKey)
                ' The record is kept when field 30 is empty or its field 2 already equals the
                ' entered registration; otherwise a server lookup is made with the key and
                ' registration.
                If dms.data("tmpCustomerVehicle", 30).IsNullOrEmpty OrElse dms.data("tmpCustomerVehicle", 2) = p_VRM Then
                Else
                    'Customer Xref points to another valid customer
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1) = customerVehicleKey
                    dms.data("tmp", 2) = p_VRM
                    dms.record("tmpCustomerVehicle2") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CUSTOMERS.VRM.LOOKUP", dms.record("tmp"))
                    ' A matching lookup replaces tmpCustomerVehicle and is offered below; with
                    ' no match the handler returns without using the other customer's record.
                    If dms.data("tmpCustomerVehicle2", 2) = p_VRM Then
                        dms.record("tmpCustomerVehicle") = dms.record("tmpCustomerVehicle2")
                    Else
                        Exit Sub
                    End If

                End If
                ' With no vehicle id there is nothing to offer, so the handler ends without
                ' prompting or calling PXHpiLookUp.
                If dms.data("tmpCustomerVehicle", 1).IsNullOrEmpty Then
                    Exit Sub
                End If
                Dim vehicleId As String = dms.data("tmpCustomerVehicle", 1)
                ' Value marks become dots to form the VEHICLE.MODELS key, e.g. "A" VM "B" becomes
                ' "A.B".
                vehicleId = vehicleId.Replace(VM, ".")
                Await dms.ReadRecordAsync("tmpModel2", "VEHICLE.MODELS", vehicleId)
                ' Fields 1 and 2 of the model record make up the prompt text; answering No falls
                ' back to PXHpiLookUp, leaving the enquiry fields unchanged.
                If DmsMsgbox("Use Vehicle : " & dms.data("tmpModel2", 1) & " " & dms.data("tmpModel2", 2) & " from file", MsgBoxStyle.YesNo, "Vehicle on file") =
                    MsgBoxResult.No Then
                    Me.PXHpiLookUp()
                Else
                    'Use Vehicle on File
                    dms.data("Enquiry", 51) = vehicleId
                    dms.data("Enquiry", 55) = dms.data("tmpCustomerVehicle", 3)
                    ' Fields 13 and 7/9 are multi-valued; the second and first values respectively
                    ' are the ones copied.
                    dms.data("Enquiry", 52) = dms.data("tmpCustomerVehicle", 13, 2)
                    dms.data("Enquiry", 53) = dms.data("tmpCustomerVehicle", 23)
                    dms.data("Enquiry", 67) = dms.data("tmpCustomerVehicle", 7, 1)
                    dms.data("Enquiry", 68) = dms.data("tmpCustomerVehicle", 9, 1)

                End If
            End If

        Catch ex As Exception
            ' Any failure, including a failed read or server call, is logged and swallowed so the
            ' event never raises.
            Me.WriteDiagnostics("frmPartExchange_txtRegNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    ''' <summary>
    ''' Saves the enquiry, lets the user pick an appointment, then records the test drive against
    ''' that appointment, stock number and customer.
    ''' </summary>
    Private Async Sub BtnRecordTestDrive_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRecordTestDrive.ItemClick


        ' First record Enquiry no to file  (code copied from btnsavechanges)
        Try
            txtEnquiryNo.Focus()
            'TextBoxes need to be on form and validate must occur
            WriteEnquiryRecord()
            Dim frm As New frmEnquirySelectAppointment(_enquiryNo)
            frm.ShowDialog()
            ' AppID and stockNo are read before the dialog is disposed; on Cancel nothing further
            ' happens and the second form is not opened.
            Dim appointmentId As String = frm.AppID
            Dim stockNo As String = frm.stockNo
            If frm.DialogResult = DialogResult.Cancel Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            End If
            frm.Dispose()
            frm = Nothing

            Dim f As New frmEnquiryRecordTestDrive(appointmentId, _enquiryNo, stockNo, dms.data("Customer", 1))
            f.ShowDialog()
            Dim dr = f.DialogResult

            f.Dispose()

            'Populate the Enquiry screen again
            Await ReadEnquiryRecordAsync()
            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.btnRecordTestDrive_ItemClick - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Saves the enquiry, then sends a sales message to the customer's email held in Customer field
    ''' 4; without an address the user is warned and nothing is sent.
    ''' </summary>
    Private Async Function emailEnquiry() As Task
        Try

            ' First record Enquiry no to file  (code copied from btnsavechanges)
            txtEnquiryNo.Focus()
            'TextBoxes need to be on form and validate must occur
            WriteEnquiryRecord()
            If dms.data("Customer", 4).IsNullOrEmpty Then
                DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email")
                Exit Function
            End If
            ' The message component is loaded by name from DMSDiary.dll at run time and called
            ' late-bound.
            DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).SendSalesMessage(_enquiryNo,
                                                                                      dms.data("Customer", 1),
                                                                                      dms.data("Customer", 4))
            ' Only with the FGAUK licence and a value in Enquiry field 71 is an email activity
            ' also sent; its own Try keeps an FGA failure from stopping the reload below.
            If dms.hasLicence("FGAUK") Then
                If Not dms.data("Enquiry", 71).IsNullOrEmpty Then
                    Try


                        Dim _nfga = New NavigatorFga(dmsuser.BranchNo, "", "")
                        Dim activity = _nfga.MakeFgaActivity(dms.data("Enquiry", 71),
                                                         NavigatorFga.ActivityType.SalesmansEmail,
                                                         "Salesperson responded by email",
                                                         dmsuser.StaffName,
                                                         "email",
                                                         "")
                        Dim result = _nfga.SendActivity({activity})
                        SendFgaResultToServer("Sending Email", result)
                    Catch ex As Exception
                        WriteDiagnostics("Error sending activity disposition to FGA 'Email sent to customer': " & ex.Message, Nothing)
                    End Try
                End If
            End If
            ' The enquiry is re-read synchronously before the history is refreshed.
            ReadEnquiryRecord()

            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("frmEnquiry.bntSendEmail_Click - Error: " & ex.Message, Nothing)
        End Try

    End Function

    Private Async Sub BtnSendEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendEmail.ItemClick

        Await emailEnquiry()
    End Sub

    ''' <summary>
    ''' Focus moves first so pending text edits validate before RecordContact runs.
    ''' </summary>
    Private Async Sub BtnRecordContact2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRecordContact2.ItemClick

        Try

            txtEnquiryNo.Focus()
            'TextBoxes need to be on form and validate must occur
            Await RecordContact()
        Catch ex As Exception
            WriteDiagnostics("Err - frmEnquiry.vb_btnRecordContact2_ItemClick " & ex.Message, Nothing)
        End Try

    End Sub

End Class
