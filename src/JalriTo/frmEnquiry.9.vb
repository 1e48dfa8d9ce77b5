' Loads and prepares the enquiry form. An existing enquiry is read, checked for another user who
' has it open, and may be assigned to the current user. Controls are then enabled, locked or shown
' according to privileges, licences and which Enquiry fields hold data. All data lives in the
' shared dms record store, addressed by record name and field number, so each step reads what
' earlier steps wrote into the "Enquiry" record. Assignment writes the record, passes a combined
' record to a server program, then re-reads the enquiry, salesman and history so the form shows
' the server's result.
Imports System.Data.SqlTypes
Imports System.Web
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports TalvoTia
Imports DorleVo
Imports MinoZa
Imports DmsObjects
Imports Extensions
Imports Navigator.Core.Common
Imports Navigator.Packages.Authentication.Jwt
Imports EvlaTo
Imports DevExpress.XtraRichEdit.Commands
Imports DogCodes = DmsObjects.DogCodes
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.Utils


Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Assigns the enquiry to the current user. The Enquiry record is written before "updateStaff"
    ''' is built, so field 4 copies the new staff number from field 5. The whole Enquiry string is
    ''' appended after an AM separator, so the server program receives both records in one call.
    ''' </summary>
    Private Async Function PickUpEnquiry() As Task

        dms.set_data("Enquiry", 5, 0, 0, dmsuser.StaffNo)
        dms.set_data("Enquiry", 31, 0, 0, CStr(clsDmsData.Date))
        Me.WriteEnquiryRecord()

        dms.CreateRecordOnly("updateStaff")
        dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
        dms.set_data("updateStaff", 2, 0, 0, "5")
        dms.set_data("updateStaff", 4, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
        dms.set_data("updateStaff", 5, 0, 0, "1")
        dms.get_record("updateStaff").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal
        Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.get_record("updateStaff"))

        ' Re-reads after the server call so the form reflects any changes the program made, then
        ' refreshes the salesman and history displays that depend on the new staff.
        Await Me.ReadEnquiryRecordAsync()
        Await Me.PopulateSalesmanAsync()
        Await Me.PopulateHistoryAsync()
    End Function

    Private Async Function PopulateLookupsAsync() As Task
        ' The four lists load concurrently. SetDefaultVehicleType runs only after all four have
        ' completed.
        Await Task.WhenAll(
            LkpEnquiryType.PopulateLookupAsync("PROFILE.TABLES", "ENQUIRY.TYPES"),
            LkpEnquirySource.PopulateLookupAsync("PROFILE.TABLES", "ENQUIRY.SOURCE"),
            LkpVehicleType1.PopulateLookupAsync("DMS.TEXT", "VEHICLE.TYPES"),
            LkpVehicleType2.PopulateLookupAsync("DMS.TEXT", "VEHICLE.TYPES")
        )
        SetDefaultVehicleType()
    End Function


    ''' <summary>
    ''' Async Sub handler: the form continues showing once the first Await yields, and the remaining
    ''' setup runs afterwards. Any exception is written to diagnostics, leaving the form open with
    ''' whatever was set up so far.
    ''' </summary>
    Private Async Sub FrmEnquiry_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' New enquiries skip reading, the open-by-other check and the assignment offer.
            If _isNewEnquiry = False Then
                Await PopulateAsync()

                If Not String.IsNullOrEmpty(_openByOther) AndAlso _openByOther <> dmsuser.StaffName Then
                    If XtraMessageBox.Show($"This enquiry is being reviewed by {_openByOther}" &
                                               vbCrLf & "Opening it could result in data loss by the other staff." &
                                               vbCrLf & vbCrLf & "Continue?", "Warning", MessageBoxButtons.YesNo) = DialogResult.No Then
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    ' When no other user holds the enquiry, field 116 is stamped with the current
                    ' user's name and saved immediately.
                    dms.set_data("Enquiry", 116, 0, 0, dmsuser.StaffName)
                    WriteEnquiryRecord()
                End If

                ' Field 5 is the assigned staff number that PickUpEnquiry fills. When it is empty
                ' and the form is writable, the user is offered the enquiry.
                If String.IsNullOrEmpty(dms.get_data("Enquiry", 5, 0, 0)) AndAlso _readOnly = False Then
                    If XtraMessageBox.Show("Assign enquiry to yourself?", "Unassigned enquiry",
                                       MessageBoxButtons.YesNo) = DialogResult.Yes Then

                        Await PickUpEnquiry()

                    End If

                End If
            End If

            Me.DmsGdpr1.RefreshGDPR()

            If dmsuser.HasPrivilege("1249") Then
                _canRaiseSO = False
            End If

            If dmsuser.HasPrivilege("1250") Then
                BtnQuote.Enabled = True
            Else
                BtnQuote.Enabled = False
            End If

            ' Sub-source lists are keyed by the source in field 4, value 1. For example, a source
            ' of WEB selects the list ENQUIRY.SUB.SOURCE.WEB. Without a source, the lookup is
            ' cleared and disabled.
            If Not String.IsNullOrEmpty(dms.get_data("Enquiry", 4, 1, 0)) Then
                LkpEnquirySubSource.LookupItemName = "ENQUIRY.SUB.SOURCE." & dms.get_data("Enquiry", 4, 1, 0)
                LkpEnquirySubSource.Enabled = True
            Else
                LkpEnquirySubSource.LookupItemName = String.Empty
                LkpEnquirySubSource.Enabled = False
            End If

            If Not String.IsNullOrEmpty(dms.get_data("Enquiry", 13, 0, 0)) Then
                Me.btnViewVehicle.Enabled = True
            End If

            ' Settlement stays editable for everyone. Customer price and SIV are editable only for
            ' managers.
            If _manager = False Then
                Me.txtCustomerPrice.Enabled = False
                Me.txtSettlement.Enabled = True
                Me.txtSiv.Enabled = False

            Else
                Me.txtCustomerPrice.Enabled = True
                Me.txtSettlement.Enabled = True
                Me.txtSiv.Enabled = True


            End If

            Me.SetVehicleType()
            Me.SetPxVehicleType()

            Dim hpiSynacor As New Hpi
            btnHpiLookup.Enabled = hpiSynacor.HpiEnabled

            If dms.RecordExists("Enquiry") Then
                If dms.get_data("Enquiry", 63, 0, 0).Length > 0 Then
                    btnAppraisal.Enabled = True

                    ' The total is only rebuilt while the label still reads "0.00". For example,
                    ' 120.5, 80 and 0 give "200.50". A blank or non-numeric entry reads as "0.00"
                    ' (datamr2), so it adds nothing.
                    If dms.get_sumdata("Enquiry", 95, 0, 0) <> 0 AndAlso lblTotRefurb.Text = "0.00" Then
                        Dim num As Double = 0

                        For n As Integer = 1 To dms.get_Dcount("Enquiry", 95, 0)
                            num += Double.Parse(dms.get_datamr2("Enquiry", 95, n, 0))
                        Next
                        lblTotRefurb.Text = num.ToString("0.00")
                    End If

                End If
                If dms.get_data("Enquiry", 65, 0, 0).Length > 0 Then
                    DmsCheckBox1.enabled = True

                End If
                PopulateMultiPx()

            End If

            dmsBtnVehicleRequiredImages.Enabled = dms.get_data("Enquiry", 13, 0, 0).Length > 0

            ' Values 1, 2 and 3 of field 95 fill the paint, mechanical and internal refurb labels,
            ' the same values summed into the total above.
            lblPaint.Text = dms.get_datamr2("Enquiry", 95, 1, 0)
            lblMech.Text = dms.get_datamr2("Enquiry", 95, 2, 0)
            lblInternal.Text = dms.get_datamr2("Enquiry", 95, 3, 0)

            If dms.hasLicence("FCACOMPLIANCE") Then
                btnCompliance.Enabled = True
            Else
                btnCompliance.Enabled = False
            End If

            If dms.hasLicence("FGAUK") Then
                ' A failure in the FGA check is only logged, so the rest of the load carries on.
                Try
                    If New DmsManufacturerInterfaces.NavigatorFga(dmsuser.BranchNo, "", "").ActiveService() Then
                        If Not String.IsNullOrEmpty(dms.get_data("Enquiry", 71, 0, 0)) Then
                            If dms.get_data("Enquiry", 97, 0, 0) <> "1" Then    ' Don't want to re-open this for the original dealer
                                Me.FgaUkActivityOpen()
                                ' Setting field 97 to "1" makes the test above skip opening the
                                ' activity on a later load, once this value has been saved.
                                dms.set_data("Enquiry", 97, 0, 0, "1")
                            End If
                        End If
                    End If
                Catch ex As Exception
                    Me.WriteDiagnostics($"Error checking for FGAUK integration: {ex.Message}")
                End Try

            End If

            If dms.hasLicence("Reef") Then
                lblReef.Visible = True
                dmsTxtReef.Visible = True
            End If

            If Not String.IsNullOrEmpty(dms.get_data("Enquiry", 66, 1, 0)) Then
                ' The caption adds one to the field 66 count, so a count of 2 shows "Part
                ' Exchange(3 vehicles)".
                tabPx.Text = $"Part Exchange({dms.get_Dcount("Enquiry", 66, 0) + 1} vehicles)"
                dmsBtnMultiPxView.Enabled = True
            End If

            SetFcaLicence()

            ' Runs after all the enabling above, so whatever it sets takes precedence.
            If _readOnly Then SetReadOnlyScreen()

            Await PopulateHistoryAsync()

            ' Lookups load last, after the vehicle type and part exchange setup.
            Await PopulateLookupsAsync()

            InitializeMotorvise()

        Catch ex As Exception
            Me.WriteDiagnostics($"frmEnquiry_Load - Error: {ex.Message}")
        End Try


    End Sub


End Class
