' Lets the user pick a vehicle of interest from stock, tells Force24 about the change and sends a
' sales SMS for the enquiry held in dms. searchStock opens a picker loaded by name at runtime and
' copies the chosen vehicle's details into enquiry fields. It then awaits
' SendForce24OVehicleOfInterestChanged when the FORCE24 licence is present. sendSMS writes the
' enquiry first and sends the message. It logs an FGA activity when licensed, then re-reads the
' record and refreshes history. Most failures go to diagnostics rather than up to the caller.
Imports DmsWinFBL
Imports DevExpress.XtraEditors
Imports DmsOLEObjects2.DmsOleObjectsNew
Imports DevExpress.XtraBars

Imports DorleVo.clsDmsData
Imports System.Net.Mail

Imports DmsManufacturerInterfaces

Imports Newtonsoft.Json
Imports DmsObjects
Imports TalvoTia
Imports DorleVo
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Web.Services.Description
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Web.UI.WebControls
Imports Navigator.Common


Imports Stimulsoft.Report
Imports Stimulsoft.Base

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    Private Async Sub BtnSearchstock_Click(sender As Object, e As EventArgs)
        Await searchStock()
    End Sub

    Private Async Function searchStock() As Task
        Try
            ' When this value is non-empty the user is told to unreserve, and nothing else runs,
            ' including the Force24 update.
            If dms.data("Enquiry", 33, 8) <> "" Then
                DmsMsgbox("Unreserve Vehicle before changing Vehicle of Interest!", MsgBoxStyle.OkCancel, "Vehicle Reserved")
                Exit Function
            End If

            Dim CustomerInterest As Boolean = False
            ' This is captured before field 13 is overwritten, so it records whether a vehicle was
            ' already of interest; only then are the interest date and the sold notices changed.
            If Not String.IsNullOrEmpty(dms.data("Enquiry", 13)) Then CustomerInterest = True

            ' The object is late bound; if it is Nothing no fields change, but the Force24 step
            ' below still runs.
            Dim vehicle = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")
            If Not IsNothing(vehicle) Then

                ' Managers are passed to the picker as user 0 and everyone else as 1.
                If _manager Then
                    vehicle.User = 0
                Else
                    vehicle.User = 1
                End If

                ' Field 13 takes whatever the picker returns; the other fields are copied only
                ' when that value and the model code are both non-empty.
                dms.data("Enquiry", 13) = vehicle.ChooseVehicle
                If Not String.IsNullOrEmpty(dms.data("Enquiry", 13)) AndAlso vehicle.ModelCode <> String.Empty Then

                dms.data("Enquiry", 11) = vehicle.ModelCode
                dms.data("Enquiry", 131, 1) = vehicle.MakeDescription
                dms.data("Enquiry", 131, 2) = vehicle.shortModelDescription
                dms.data("Enquiry", 131, 3) = vehicle.Mileage
                dms.data("Enquiry", 131, 4) = vehicle.SalesmansSIV

                    ' A "0" in the vehicle's own field 8 gives field 12 the value "1"; any other
                    ' value, including empty, gives "2".
                    If vehicle.dmsobject.data("Enquiry", 8) = "0" Then dms.data("Enquiry", 12) = "1" Else dms.data("Enquiry", 12) = "2"

                dms.data("Enquiry", 10) = vehicle.dmsobject.data("Enquiry", 10)

                dms.data("Enquiry", 15) = vehicle.RegNo
                dms.data("Enquiry", 21) = vehicle.Colour

                dmsBtnVehicleRequiredImages.Enabled = True
                btnViewVehicle.Enabled = True

                If CustomerInterest Then
                    dms.data("Enquiry", 34) = [Date]()

                    ' Entries are blanked rather than removed, so the count and indexes stay valid
                    ' during the loop. For example, if field 13 is X, a sold notice containing
                    ' "been sold(X" is kept, while a sold notice for any other vehicle is cleared.
                    Dim historyCount = dms.Dcount("Enquiry", 115, 1)
                    For i = 1 To historyCount
                        If dms.data("Enquiry", 115, 1, i).Contains("Vehicle of interest has been sold") _
                        AndAlso Not dms.data("Enquiry", 115, 1, i).Contains("been sold(" & dms.data("Enquiry", 13)) Then
                            dms.data("Enquiry", 115, 1, i) = ""
                        End If
                    Next

                End If

                    ' Load images if they exist when
                    ' loading an existing enquiry.
                    PopulateImagesAsync()
                End If
            End If

            ' This runs once per search, whether or not a vehicle was actually chosen.
            If dms.hasLicence("FORCE24") Then
                Await SendForce24OVehicleOfInterestChanged()
            End If

        Catch ex As Exception

            ' Log the error.
            WriteDiagnostics($"Error searching stock: {ex.Message}")

        End Try
    End Function

    ''' <summary>
    ''' Any failure is shown to the user, whether it is reported in the result or thrown; thrown
    ''' errors are also logged, and the repository is disposed by Using.
    ''' </summary>
    Private Async Function SendForce24OVehicleOfInterestChanged() As Task

        Try
            Using repository As New Force24Repository(dms)

                ' Field 2 equal to "1" marks a private customer; any other value is treated as
                ' business.
                Dim result As OperationResult = Await repository.SaveForce24Update(
               _customerId,
              Force24UpdateType.VehicleOfInterestUpdated,
              dms.data("Enquiry", 13),
              CType(IIf(dms.data("Enquiry", 2) = "1", CustomerType.Private, CustomerType.Business), CustomerType),
                  TalvoTia.frmDmsBase.dmsuser.StaffNo,
               TalvoTia.frmDmsBase.dmsuser.BranchNo,
                "",
             EnquiryNo
            )

                ' If the operation failed, show message box...
                If Not result.Success Then
                    XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{vbCrLf}{result.Message}",
                                         "Oh no!",
                                         MessageBoxButtons.OK)
                End If

            End Using

        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_SendForce24OVehicleOfInterestChanged - Error: {ex.Message}")
            XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{vbCrLf}{ex.Message}",
                                 "Oh no!",
                                 MessageBoxButtons.OK)
        End Try

    End Function

    Private Async Sub BtnSendSms_Click(sender As Object, e As EventArgs) Handles btnSendSms.Click
        Await sendSMS()
    End Sub

    Private Async Function sendSMS() As Task

        ' The enquiry is written before sending and re-read at the end, so the form reflects the
        ' stored record.
        txtEnquiryNo.Focus()
        WriteEnquiryRecord()
        Dim o As New Functions

        Try

            Dim msg As Object = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
            ' CInt throws on a non-numeric enquiry number, which lands in the outer Catch and
            ' shows the generic SMS message.
            msg.sendSalesSms(dms.data("Customer", 3), _customerId, dms.data("Customer", 1), CInt(_enquiryNo))

            ' Update Diary activity in FGA when disposition is SMS sent to customer.
            Dim objActivity As DmsAdf.Activity
            Dim objFgaResult As NavigatorFga.DispositionResult

            ' The FGA step has its own Try, so an FGA failure is only logged and still lets the
            ' record reload and history refresh run.
            If dms.hasLicence("FGAUK") AndAlso Not String.IsNullOrEmpty(dms.data("Enquiry", 71)) Then
                Try
                    Dim _FgaUK As New NavigatorFga(TalvoTia.frmDmsBase.dmsuser.BranchNo, "", "")
                    objActivity = _FgaUK.MakeFgaActivity(dms.data("Enquiry", 71), NavigatorFga.ActivityType.SalesmansPhoneCall, "Salesperson responded by SMS", TalvoTia.frmDmsBase.dmsuser.StaffName, "sms", "")
                    objFgaResult = _FgaUK.SendActivity(New DmsAdf.Activity() {objActivity})
                    SendFgaResultToServer("Sending SMS", objFgaResult)

                Catch ex As Exception

                    WriteDiagnostics($"Error sending activity disposition to FGA 'SMS sent to customer': {ex.Message}")

                End Try

            End If

            Call ReadEnquiryRecord()
            Await PopulateHistoryAsync()
        Catch ex As Exception
            ' Every failure in sending, reloading or refreshing history gives this one message;
            ' the detail is written to diagnostics.
            DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation)

            WriteDiagnostics($"Error sending SMS: {ex.Message}")
        End Try

    End Function

End Class
