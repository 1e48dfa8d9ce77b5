' Button handlers on the enquiry form that choose a stock vehicle, send a sales SMS, and open or
' create a CIS. All of them read and write the shared dms "Enquiry" record. The SMS and CIS
' handlers save the record with WriteEnquiryRecord first, then reload it with ReadEnquiryRecord
' and refresh the history with PopulateHistoryAsync. Choosing a vehicle copies fields from a
' component loaded by name from QualaVel.dll. When the FORCE24 licence is held, it also posts the
' changed vehicle of interest through Force24Repository.
Imports DevExpress.XtraEditors
Imports TalvoTia.clsDmsData
Imports TalvoTia.DmsAuth
Imports DorleVo
Imports DorleVo.ErrorHandling
Imports DorleVo.Functions
Imports DmsManufacturerInterfaces
Imports DmsManufacturerInterfaces.DmsAdf
Imports DmsManufacturerInterfaces.NavigatorFga
Imports DmsObjects
Imports Navigator.Common
Imports Navigator.Json.Models
Imports Stimulsoft.Report

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    'All the sorts of stuff when buttons are clicked


#Region " Button event procedures"

    Private Async Sub BtnSearchstock_Click(sender As Object, e As EventArgs) Handles btnSearchstock.Click

        Try
            ' True only when the enquiry already had a regno before choosing, meaning the user is
            ' replacing the vehicle rather than setting the first one.
            Dim viaChangeVehicle As Boolean

            'need to set the viatype here back to what it was before	
            If Not dms.data("Enquiry", fld.enqRegno).IsNullOrEmpty() Then
                viaChangeVehicle = True
            End If

            ' The component is late-bound. If it cannot be loaded, the handler stops with the
            ' enquiry unchanged.
            Dim qualaVel As Object = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")

            If IsNothing(qualaVel) Then
                Exit Sub
            End If

            'otherwise all other users should be able to search
            If _manager = True Then
                ' Managers are passed 0 and everyone else 1; the component defines what each value
                ' means.
                qualaVel.User = 0
            Else
                qualaVel.User = 1
            End If
            ' The returned regno overwrites the enquiry's regno before any check, so the test
            ' below sees the new value, even if it is empty.
            dms.data("Enquiry", fld.enqRegno) = qualaVel.ChooseVehicle

            'check to see if a vehicle has been selected
            If Not dms.data("Enquiry", fld.enqRegno).IsNullOrEmpty() AndAlso qualaVel.ModelCode <> String.Empty Then
                'transfer data between vehicle and registry variables

                dms.data("Enquiry", fld.enqModelcode) = qualaVel.ModelCode
                ' Vehicle details positions: 0 colour, 1 make, 2 short model, 3 mileage, 4 SIV.
                dms.data("Enquiry", fld.enqVehicleDetails, 1) = qualaVel.MakeDescription
                dms.data("Enquiry", fld.enqVehicleDetails, 2) = qualaVel.shortModelDescription
                dms.data("Enquiry", fld.enqVehicleDetails, 3) = qualaVel.Mileage
                dms.data("Enquiry", fld.enqVehicleDetails, 4) = qualaVel.SalesmansSIV

                ' A stock flag of "0" sets prebooking to "1". Any other value, including empty,
                ' sets it to "2".
                If qualaVel.dmsobject.data("Enquiry", fld.enqStockVehicle) = "0" Then
                    dms.data("Enquiry", fld.enqPrebooking) = "1"
                Else
                    dms.data("Enquiry", fld.enqPrebooking) = "2"
                End If

                dms.data("Enquiry", fld.enqEstimatedDespatchDate) = qualaVel.dmsobject.data("Enquiry", fld.enqEstimatedDespatchDate)
                dms.data("Enquiry", fld.enqVehicleRegNo) = qualaVel.RegNo
                dms.data("Enquiry", fld.enqVehicleDetails, 0) = qualaVel.Colour
                dmsBtnVehicleRequiredImages.Enabled = True

                btnViewVehicle.Enabled = True

                If viaChangeVehicle Then

                    'test to see if there is a note in the history and if so, clear it.

                    dms.data("Enquiry", fld.enqLostDate) = DorleVo.clsDmsData.Date

                    ' Clears "sold" notes that do not name the new regno. For example, with new
                    ' regno AB12, "Vehicle of interest has been sold(XY34" is cleared but "been
                    ' sold(AB12" is kept. Entries are blanked rather than removed, so Dcount and
                    ' the indices stay stable during the loop.
                    For idx As Integer = 1 To dms.Dcount("Enquiry", fld.enqHistory, 1)
                        If dms.data("Enquiry", fld.enqHistory, 1, idx).Contains("Vehicle of interest has been sold") AndAlso
                   Not dms.data("Enquiry", fld.enqHistory, 1, idx).Contains("been sold(" & dms.data("Enquiry", fld.enqRegno)) Then
                            dms.data("Enquiry", fld.enqHistory, 1, idx) = ""
                        End If
                    Next
                End If


                ' This is simply informing Force24 when the enquiry vehicle registration is changed  
                If Not CBool(dms.hasLicence("FORCE24")) Then
                    ' Without the licence the handler ends here, but all vehicle fields above are
                    ' already set.
                    Return
                End If

                Await SendForce24OVehicleOfInterestChanged()

            End If

        Catch ex As Exception
            ' Errors are only logged; the user sees no message from this handler.
            WriteDiagnostics("Error searching stock: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Posts a vehicle-of-interest update to Force24. Customer type "1" maps to Private and
    ''' anything else to Business. Failures are shown in a message box and never thrown, so callers
    ''' need no handler of their own.
    ''' </summary>
    Private Async Function SendForce24OVehicleOfInterestChanged() As Task
        Try
            Using repo As New Force24Repository(dms)

                Dim result As Navigator.Common.OperationResult = Await repo.SaveForce24Update(_customerId, Force24UpdateType.VehicleOfInterestUpdated, dms.data("Enquiry", fld.enqRegno), CInt(IIf(dms.data("Enquiry", fld.enqCustomerType) = "1", CustomerType.Private, CustomerType.Business)), TalvoTia.frmDmsBase.dmsuser.StaffNo, TalvoTia.frmDmsBase.dmsuser.BranchNo, "", EnquiryNo)

                ' A failed result is reported with its Message text. An exception goes to the
                ' catch below and is also logged.
                If Not result.Success Then
                    Const sLine As String = vbNewLine
                    XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{sLine}{result.Message}", "Oh no!", MessageBoxButtons.OK)
                End If
            End Using
        Catch exError As Exception
            WriteDiagnostics($"frmEnquiry.vb_SendForce24OVehicleOfInterestChanged - Error: {exError.Message}")
            Const sLine As String = vbNewLine
            XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{sLine}{exError.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    Private Async Sub BtnSendSms_Click(sender As Object, e As EventArgs) Handles btnSendSms.Click

        ' The enquiry is saved before sending and reread after it, so whatever the SMS component
        ' records shows on the form.
        txtEnquiryNo.Focus()
        WriteEnquiryRecord()

        Dim dmsFunctions As New DmsObjects.Functions

        Try
            ' send sms of stock availability or info request department has been sent and record activity 

            Dim v As Object = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")

            ' If the component could not be loaded, this call throws and the outer catch shows the
            ' exclamation message.
            v.sendSalesSms(dms.data("Customer", fld.cusMobileNumber1), _customerId, dms.data("Customer", fld.cusTitle), CInt(_enquiryNo))

            If CBool(dms.hasLicence("FGAUK")) Then
                If Not dms.data("Enquiry", fld.enqFgaNumber).IsNullOrEmpty() Then
                    ' This nested Try keeps an FGA failure to a log entry, so the reread and
                    ' history refresh still run.
                    Try
                        Dim api As New NavigatorFga(TalvoTia.frmDmsBase.dmsuser.BranchNo, "", "")
                        Dim fgaActivity As DmsAdf.Activity = api.MakeFgaActivity(dms.data("Enquiry", fld.enqFgaNumber), ActivityType.SalesmansPhoneCall, "Salesperson responded by SMS", TalvoTia.frmDmsBase.dmsuser.StaffName, "sms", "")
                        Dim result As DispositionResult = api.SendActivity({fgaActivity})
                        ' The disposition result is passed on with a label naming the action.
                        SendFgaResultToServer("Sending SMS", result)
                    Catch ex As Exception
                        WriteDiagnostics("Error sending activity disposition to FGA 'SMS sent to customer': " & ex.Message)
                    End Try
                End If
            End If

            ReadEnquiryRecord()

            Await PopulateHistoryAsync()

        Catch ex As Exception
            ' The user gets a generic message, and the exception text goes only to diagnostics.
            DorleVo.clsDmsData.DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation)
            WriteDiagnostics("Error sending SMS: " & ex.Message)
        End Try

    End Sub

#End Region

#Region "Handle Events"

    Private Async Sub BtnCIS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCIS.ItemClick

        WriteEnquiryRecord()

        ' When there is no CIS number yet, a new CIS is created without asking.
        If dms.data("Enquiry", fld.enqCISNumber).IsNullOrEmpty() Then
            CreateCIS(True)

        Else
            Dim cisNO As String = ""

            Using frm As New frmEnquirySelectCIS(_enquiryNo)

                frm.ShowDialog()
                cisNO = frm.cisNO

                ' Cancelling returns before the reread, so the form is not refreshed.
                If frm.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
            End Using

            ' OK with no CIS picked means create a new one; otherwise the chosen CIS is loaded.
            If cisNO = String.Empty Then
                CreateCIS(True)
            Else
                LoadCIS(cisNO)
            End If
        End If

        ' The record is reread first, because CreateCIS or LoadCIS may have changed it, and then
        ' the FCA buttons are set from it.
        ReadEnquiryRecord()
        SetFcaButtons()

        Await PopulateHistoryAsync()

    End Sub

#End Region

End Class
