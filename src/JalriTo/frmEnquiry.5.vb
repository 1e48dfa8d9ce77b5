' Handlers and helpers for the sales enquiry form. They start the full vehicle appraisal, run the
' HPI registration lookup, show stock images, open customer, price list, compliance and
' recommendation dialogs, and reload the customer summary. Nearly all state passes through named
' records held by dms: "Enquiry" is the working record, and "HpiVehicle", "AppraisalRec",
' "Customer", "Compliance" and others are filled on demand and copied field by field into or out
' of it. The HPI lookup is meant to come before the appraisal, since it fills the "HpiVehicle"
' record and _vdat, which the appraisal form is built from.
Imports TalvoTia
Imports TalvoTia.clsDMS
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.ControlExtensions
Imports PrideRel
Imports MinoZa.Hpi
Imports MinoZa.VehicleIdentity
Imports DevExpress.XtraEditors
Imports Stimulsoft.Report.Design
Imports DmsObjects.CustomerObjects.Cis
Imports NodaTime
Imports Navigator.Packages.Finance.App.Model.Public
Imports DorleVo.Entities.Customer
Imports System.Drawing.Printing
Imports Stimulsoft.Report.StiExportImageExtensions
Imports DorleVo.Compliance
Imports DorleVo.Entities
Imports DorleVo.enums.Customers
Imports DorleVo.Compliance.Entities
Imports DorleVo.enums

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Plain holder for one customer vehicle; VRM, MMCode and ID start as empty strings rather than
    ''' Nothing, but Description has no initial value.
    ''' </summary>
    Private Class CustomerVehicle
        Public VRM As String = String.Empty
        Public Description As String
        Public MMCode As String = String.Empty
        Public ID As String = String.Empty

    End Class

    ''' <summary>
    ''' Saves the enquiry, opens the appraisal dialog, then copies the finished appraisal back into
    ''' the Enquiry record and the refurb labels. Each stage has its own Try, so a failure in one
    ''' stage is logged and the later stages still run.
    ''' </summary>
    Private Sub BtnAppraisal_Click(sender As Object, e As EventArgs) _
        Handles btnAppraisal.Click

        Try

            txtEnquiryNo.Focus()

            WriteEnquiryRecord()
            btnAppraisal.Enabled = DmsTextBox18.Text.Length > 0
            ' When the checkbox is ticked, field 65 is cleared before the dialog opens; after the
            ' dialog, field 65 is set from the form's AppraisalNumber.
            If DmsCheckBox1.Checked = True Then
                dms.Data("Enquiry", 65) = String.Empty
            End If
            Dim recA As New DynamicArray

            Try

                ' The HPI record is used only if a lookup has already created it; otherwise the
                ' empty DynamicArray is passed on.
                If (dms.RecordExists("HpiVehicle")) Then
                    recA = dms.Record("HpiVehicle")

                End If

            Catch ex As Exception

                WriteDiagnostics($"frmEnquiry.BtnAppraisal_Click_1 - Error: {ex.Message}")

            End Try


            If Not (IsNothing(recA)) Then
                Dim app As frmAppraisal = Nothing
                Try
                    ' The appraisal form receives the HPI, salesman, customer and enquiry records
                    ' plus _vdat. The properties below seed it with the values currently held in
                    ' the enquiry.
                    app = New frmAppraisal(recA, dms.Record("Salesman"), dms.Record("Customer"), _enquiryNo, dms.Record("Enquiry"), _vdat, False)
                    With app
                        .SalesmanagerFlag = Manager
                        .SIV = dms.Data("Enquiry", 58)
                        .Refurb = (dms.Data("Enquiry", 57, 1, 12))
                        .CustPrice = dms.Data("Enquiry", 59)
                        .Mileage = dms.Data("Enquiry", 53)
                        .VehColour = dms.Data("Enquiry", 55)
                        .MotExp = dms.Data("Enquiry", 54)
                        .RegDate = dms.Data("Enquiry", 52)
                        .UwNotes = dms.Data("Enquiry", 64)
                        .VType = dms.Data("Enquiry", 50)

                        .VehicleData = _vdat
                        .BoatName = dms.Data("Enquiry", 100)
                        ' Any vehicle type in field 50 other than 0 marks the appraisal as a
                        ' non-car.
                        If dms.Data("Enquiry", 50) <> 0 Then
                            .VehicleType = "NotCar"
                        End If

                        Try
                            ' A failure while showing the dialog is only logged, so the code below
                            ' still reads whatever Appraisal the form holds.
                            .ShowDialog()
                        Catch ex As Exception
                            WriteDiagnostics("Error showing frmAppraisal: " & ex.Message)
                        End Try

                        Try

                            ' Maps appraisal fields back onto the enquiry: 10→50, 11→51, 18→52,
                            ' 24→53, 21→54, 13→55, 205→57 and 227→125.
                            dms.CreateRecordOnly("AppraisalRec")

                            dms.Record("AppraisalRec") = app.Appraisal


                            dms.Data("Enquiry", 50) = dms.Data("AppraisalRec", 10)
                            dms.Data("Enquiry", 51) = dms.Data("AppraisalRec", 11)
                            dms.Data("Enquiry", 52) = dms.Data("AppraisalRec", 18)
                            dms.Data("Enquiry", 53) = dms.Data("AppraisalRec", 24)
                            dms.Data("Enquiry", 54) = dms.Data("AppraisalRec", 21)
                            dms.Data("Enquiry", 55) = dms.Data("AppraisalRec", 13)
                            dms.Data("Enquiry", 57) = dms.Data("AppraisalRec", 205)
                            dms.Data("Enquiry", 125) = dms.Data("AppraisalRec", 227)

                        Catch
                            WriteDiagnostics("Error 1")


                        End Try

                        ' The refurb cost displayed is the sum of the 3 refurb costs
                        Try
                            Dim x As Integer = 0
                            Try
                                ' Each refurb part is parsed on its own and stays 0 if its field
                                ' is empty or not a whole number, so one bad value does not block
                                ' the total.
                                Dim paintRef As Long = 0
                                Try
                                    paintRef = Long.Parse(dms.Data("AppraisalRec", 84))
                                Catch : End Try
                                Dim mechRef As Long = 0
                                Try
                                    mechRef = Long.Parse(dms.Data("AppraisalRec", 85))
                                Catch : End Try
                                Dim intRed As Long = 0
                                Try
                                    intRed = Long.Parse(dms.Data("AppraisalRec", 86))
                                Catch : End Try
                                ' Values are in pence. For example, paint 12000, mechanical 5000
                                ' and interior 3050 give x = 20050, shown as "200.50". A sum
                                ' beyond Integer range makes CInt throw, which the empty Catch
                                ' swallows, so the label and field 58 keep their old values.
                                x = CInt((paintRef + mechRef + intRed))

                                lblTotRefurb.Text = (x / 100).ToString("0.00")

                                ' Field 58 is set again further down from appraisal field 92, so
                                ' after this block it holds that value and not this sum.
                                dms.Data("Enquiry", 58) = x
                            Catch : End Try
                            lblPaint.Text = dms.DataMr2("AppraisalRec", 84)
                            lblMech.Text = dms.DataMr2("AppraisalRec", 85)
                            lblInternal.Text = dms.DataMr2("AppraisalRec", 86)

                            ' The three refurb parts are also kept as values 1 to 3 of enquiry
                            ' field 95.
                            dms.Data("Enquiry", 95, 1) = dms.Data("AppraisalRec", 84) 'Paint
                            dms.Data("Enquiry", 95, 2) = dms.Data("AppraisalRec", 85) 'Mechanical
                            dms.Data("Enquiry", 95, 3) = dms.Data("AppraisalRec", 86) 'Internals

                            ' Every SVM separator in the appraisal notes becomes "~" before the
                            ' notes are stored in the enquiry's underwriter notes field.
                            dms.Data("Enquiry", 64) = dms.Data("AppraisalRec", 111).Replace(SVM, "~")

                            dms.Data("Enquiry", 58) = dms.Data("AppraisalRec", 92)
                            dms.Data("Enquiry", 59) = dms.Data("AppraisalRec", 94)

                            dms.Data("Enquiry", 61) = dms.Data("AppraisalRec", 87) 'Multiplier
                            dms.Data("Enquiry", 63) = dms.Data("AppraisalRec", 12) ' reg no

                            ' Value 5 of enquiry field 33 is set to "1" only when approved; it is
                            ' never cleared here.
                            If app.Approved Then
                                dms.Data("Enquiry", 33, 5) = "1"
                            End If

                        Catch ex As Exception
                            WriteDiagnostics("Error 2:" & ex.Message)
                        End Try
                        Try

                            ' AppraisalNumber is read before Dispose, because the form must not be
                            ' used after it is disposed.
                            dms.Data("Enquiry", 65) = app.AppraisalNumber

                            app.Dispose()

                            app = Nothing
                        Catch ex As Exception
                            WriteDiagnostics("Error disposing frmAppraisal: " & ex.Message)
                        End Try

                    End With
                Catch ex As Exception
                    WriteDiagnostics("Error opening frmAppraisal: " & ex.Message)
                    ' If building or configuring the form failed, it is disposed here so the
                    ' dialog is not left open.
                    If app IsNot Nothing Then app.Dispose()
                    app = Nothing
                End Try
            Else
                WriteDiagnostics("MinoZa item")
            End If

            ' The checkbox is reset after every run, including when an error was caught.
            DmsCheckBox1.Checked = False

        Catch ex As Exception
            WriteDiagnostics("Error in Full Appraisal: " & ex.Message)
            DmsCheckBox1.Checked = False
        End Try

    End Sub
#Region "AccordionStuff"

#End Region

#Region "VehicleRequired Images"


    ''' <summary>
    ''' Sends the stock number to the WIN.VEHICLE.DETAILS host program in field 1 of "tmpargs". Both
    ''' working records are created only when missing, so repeated calls reuse them.
    ''' </summary>
    Private Sub LookForVehicleImages(stockNumber As String)
        If Not dms.RecordExists("tmpargs") Then dms.CreateRecordOnly("tmpargs")

        If Not dms.RecordExists("ReqVehicle") Then dms.CreateRecordOnly("ReqVehicle")
        Try
            dms.Data("tmpargs", 1) = stockNumber
            dms.Record("ReqVehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.Record("tmpargs"))

            ' The returned record is split on the AM separator, and the resulting fields, tied to
            ' the current customer, become the image set.
            Dim vehImages As New VehicleImages(dms.Record("ReqVehicle").StringVal.Split(CChar(AM)), stockNumber)
            Dim cust As New Customer With {.CustomerId = _customerId}
            vehImages.Customer = cust
            vehImages.AsEnquiry = True
            ' The email dialog appears only when at least one image exists; otherwise the user
            ' gets a message instead.
            If vehImages.Count > 0 Then
                Using frm As New frmEmailStockImages(vehImages)
                    frm.ShowDialog()
                End Using
                vehImages.DisposeMe()
                vehImages = Nothing
            Else
                DmsMsgbox("There are currently no images attached to this vehicle", MsgBoxStyle.Information, "No Images Found")
            End If
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub BtnChangeSalesman_Click(sender As Object, e As EventArgs) _
        Handles btnChangeSalesman.Click

        ChooseSalesmanAndClose()
    End Sub

    Private Sub DmsTextBox10_DmsUpdated() Handles _
        DmsTextBox10.DmsUpdated

        ' The images button is enabled only while the chassis/stock field 13 has text. The
        ' LostFocus handler below applies the same rule, so the button also catches edits that
        ' raise no update event.
        dmsBtnVehicleRequiredImages.Enabled = dms.Data("Enquiry", 13).Length > 0
    End Sub

    Private Sub DmsTextBox10_LostFocus(sender As Object, e As EventArgs) Handles _
        DmsTextBox10.LostFocus

        dmsBtnVehicleRequiredImages.Enabled = dms.Data("Enquiry", 13).Length > 0
    End Sub

    Private Sub dmsBtnVehicleRequiredImages_Click(sender As Object, e As EventArgs) _
        Handles dmsBtnVehicleRequiredImages.Click

        LookForVehicleImages(dms.Data("Enquiry", 13))
    End Sub

    Private Sub BtnViewCustomer_Click(sender As Object, e As EventArgs) _
        Handles btnViewCustomer.Click

        txtEnquiryNo.Focus()
        ' Type "2" in enquiry field 2 is a business customer, so the customer form opens with
        ' BusinessDetails set. Otherwise it uses the personal layout.
        If dms.Data("Enquiry", 2) = "2" Then
            Using frm As New frmCustomerMain("")
                With frm
                    .Text = "Customer [" & dms.Data("Customer", 1) & "]"
                    .CustomerId = _customerId
                    .BusinessDetails = True
                    .ShowDialog()
                End With
            End Using
        Else
            Using frm As New frmCustomerMain("")
                With frm
                    .Text = "Customer [" & dms.Data("Customer", 1) & "]"
                    .CustomerId = _customerId
                    .ShowDialog()
                End With
            End Using
        End If


        ' Re-reads the customer afterwards so that edits made in the dialog show up on this form.
        ReadCustomerRecord()
    End Sub


    Private Sub DmsLookup2_DmsChanged() Handles _
        DmsLookup2.DmsChanged

        ReadCustomerRecord()
    End Sub


    Private Sub TxtSiv_DmsUpdated() Handles _
        txtSiv.DmsUpdated

        ' Whenever the SIV price field changes, the retail price in field 59 is overwritten with
        ' the same value.
        dms.Data("Enquiry", 59) = dms.Data("Enquiry", 58) 'Retail = Unit Price
    End Sub


    Private Sub LkpVehicleType1_DmsChanged() Handles _
        LkpVehicleType1.DmsChanged

        ' The boat name controls show only when the selected text is exactly "Boat".
        If LkpVehicleType1.SelectedText = "Boat" Then
            dmsTxtBoatName.Visible = True
            lblBoatName.Visible = True
        Else
            dmsTxtBoatName.Visible = False
            lblBoatName.Visible = False
        End If
        SetVehicleType()
    End Sub

    Private Sub LkpVehicleType2_DmsChanged() Handles _
        LkpVehicleType2.DmsChanged
        ' px Vehicle Type
        SetPxVehicleType()

    End Sub


    Private Sub BtnPriceList_Click(sender As Object, e As EventArgs) Handles _
        btnPriceList.Click
        Try
            Using pl As New DorleVo.VehiclePriceList
                pl.VehicleType = dms.Data("Enquiry", 10)

                ' Only on OK does the chosen model code go into field 11. Chassis, make and model
                ' fields are then cleared so they cannot conflict with the new model.
                If pl.ShowDialog() = DialogResult.OK Then
                    dms.Data("Enquiry", 11) = pl.ModelCode
                    dms.Data("Enquiry", 13) = String.Empty 'Chassis No
                    dms.Data("Enquiry", 15) = String.Empty 'Make Code
                    dms.Data("Enquiry", 21) = String.Empty 'Model Code
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("Error loading price list: " & ex.Message)
        End Try
    End Sub


    Private Sub BtnHpiLookup_Click(sender As Object, e As EventArgs)

        ' The lookup needs a registration in field 63; without one it stops before calling HPI.
        If dms.Data("Enquiry", 63).IsNullOrEmpty() Then
            DmsMsgbox("Enter Reg No before clicking Lookup button", MsgBoxStyle.Information, "HPI Check")
            Exit Sub
        End If

        Dim dh As New MinoZa.Hpi
        Try


            dh.DescriptiveCheck(dms.Data("Enquiry", 63), True, True)
            dms.CreateRecordOnly("HpiVehicle")

            ' The result record is built under a key made from "tmp" plus the machine name, then
            ' replaces any earlier "HpiVehicle" record.
            dms.Record("HpiVehicle") = dh.BuildCustomerRecord("tmp" & System.Environment.MachineName)
            ' Joins the first eight values of HPI field 1 with dots. Empty parts still keep their
            ' separators, so an HPI field with only two parts, "A" and "B", gives "A.B......".
            dms.Data("Enquiry", 51) = dms.Data("HpiVehicle", 1, 1) & "." & dms.Data("HpiVehicle", 1, 2) & "." & dms.Data("HpiVehicle", 1, 3) & "." & dms.Data("HpiVehicle", 1, 4) & "." & dms.Data("HpiVehicle", 1, 5) & "." & dms.Data("HpiVehicle", 1, 6) & "." & dms.Data("HpiVehicle", 1, 7) & "." & dms.Data("HpiVehicle", 1, 8)

            dms.Data("Enquiry", 55) = dms.Data("HpiVehicle", 3)
            dms.Data("Enquiry", 67) = dms.Data("HpiVehicle", 7, 1)
            dms.Data("Enquiry", 68) = dms.Data("HpiVehicle", 9, 1)

            dms.Data("Enquiry", 52) = dms.Data("HpiVehicle", 13, 2)

            ' _vdat is either replaced or cleared, so an appraisal never uses vehicle data left
            ' over from an earlier registration.
            If Not IsNothing(dh.QualaVelData) Then
                _vdat = dh.QualaVelData
            Else
                _vdat = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("Error in HPI Vehicle Lookup: " & ex.Message)
        End Try
        ' The appraisal button state is recalculated even when the lookup failed.
        btnAppraisal.Enabled = ToggleFullAppraisal()

    End Sub

    Private Sub DmsModel2_Changed()
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub


    Private Sub QualaVelType2_Changed()
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub


    ''' <summary>
    ''' Every key, focus and update event on this text box re-evaluates whether the full appraisal
    ''' may be started.
    ''' </summary>
    Private Sub DmsTextBox18_KeyDown(sender As Object, e As KeyEventArgs)
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub DmsTextBox18_DmsUpdated()
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub DmsTextBox18_LostFocus(sender As Object, e As EventArgs)
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub DmsTextBox18_KeyPress(sender As Object, e As KeyPressEventArgs)
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub DmsTextBox18_Enter(sender As Object, e As EventArgs)
        btnAppraisal.Enabled = ToggleFullAppraisal()
    End Sub

    Private Sub dmsBtnAddnlPxs_Click(sender As Object, e As EventArgs)
        ManageAdditionalPX()
    End Sub


    ''' <summary>
    ''' A non-empty recommendationId argument takes precedence over the id stored in enquiry field
    ''' 124.
    ''' </summary>
    Private Sub ShowCustomerRecommandationForm(Optional recommendationId As String = "")
        Dim recommendation As String = dms.Data("Enquiry", 124)


        If recommendationId <> String.Empty Then
            recommendation = recommendationId
        End If
        ' The progress panel stays up while the modal recommendation form is open and is closed
        ' once the form returns.
        Me.ShowProgressPanel()
        Using frm As New FrmEnquiryRecommendationForm
            frm.EnquiryId = EnquiryNo
            frm.CustomerId = _customerId
            frm.RecommendationId = recommendation
            frm.CisId = dms.Data("Enquiry", 123)
            frm.ShowDialog()
        End Using
        Me.CloseProgressPanel()
    End Sub


    Private Sub btnCompliance_Click(sender As Object, e As EventArgs) Handles btnCompliance.Click
        FcaCompliancePop()
    End Sub


    ''' <summary>
    ''' Sends the enquiry number, the user's staff number and the user's branch to the WIN.FCA.POPUP
    ''' host program.
    ''' </summary>
    Private Sub FcaCompliancePop()


        dms.CreateRecordOnly("Compliance")
        dms.Data("Compliance", 1) = EnquiryNo ' Enquiry No.
        dms.Data("Compliance", 2) = dmsUser.StaffNo ' Salesperson Code
        dms.Data("Compliance", 3) = dmsUser.BranchNo ' Salesperson Branch

        dms.CreateRecordOnly("ComplianceResult")
        dms.Record("ComplianceResult") = dms.CallProg("WIN.FCA.POPUP", dms.Record("Compliance"))

        ' A 0 in result field 1 means failure, and field 2 then holds the message to show.
        If dms.Data("ComplianceResult", 1) = 0 Then
            DmsMsgbox("Error: " & dms.Data("ComplianceResult", 2), MsgBoxStyle.Critical, "Compliance System Error!")
            Exit Sub
        End If

        ' A non-empty field 3 is handed to Process.Start, so the shell opens whatever it names.
        If dms.Data("ComplianceResult", 3) <> "" Then
            Process.Start(dms.Data("ComplianceResult", 3))
        End If

    End Sub

    Private Sub DmsCheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox3.CheckedChanged

    End Sub

    Private Sub DmsCheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox4.CheckedChanged


    End Sub

    ''' <summary>
    ''' Fills Customer fields 1 to 5 from either the business or the personal record, then loads the
    ''' address and sets the window title.
    ''' </summary>
    Private Async Function ReadCustomerRecordAsync() As Task
        Dim addressId As String
        If dms.Data("Enquiry", 2) = "2" Then
            Await dms.ReadRecordAsync("BusinessRec", "CUSTOMERS.BUSINESS", _customerId)
            dms.Data("Customer", 1) = dms.Data("BusinessRec", 1)
            ' Field 2 is built from values 1 and 2 of attribute 4; fields 3, 4 and 5 come from the
            ' same attribute, and the address id from field 2.
            dms.Data("Customer", 2) = dms.Data("BusinessRec", 4, 1, 1) & " " & dms.Data("BusinessRec", 4, 1, 2)
            dms.Data("Customer", 3) = dms.Data("BusinessRec", 4, 5, 1)
            dms.Data("Customer", 4) = dms.Data("BusinessRec", 4, 3, 1)
            dms.Data("Customer", 5) = dms.Data("BusinessRec", 4, 3, 2)
            addressId = dms.Data("BusinessRec", 2, 1, 1)
        Else
            Await dms.ReadRecordAsync("PersonalRec", "CUSTOMERS", _customerId)
            dms.Data("Customer", 1) = $"{dms.Data("PersonalRec", 1, 1)} {dms.Data("PersonalRec", 1, 2)} {dms.Data("PersonalRec", 1, 3)}"
            ' Joining three empty name parts gives only spaces, so stripping the spaces detects a
            ' personal record with no name. The enquiry is then switched to type "2" and the
            ' business record is read.
            If dms.Data("Customer", 1).Replace(" ", String.Empty) = String.Empty Then
                dms.Data("Enquiry", 2) = "2"
                Await dms.ReadRecordAsync("BusinessRec", "CUSTOMERS.BUSINESS", _customerId)
                dms.Data("Customer", 1) = dms.Data("BusinessRec", 1)
                dms.Data("Customer", 2) = $"{dms.Data("BusinessRec", 4, 1, 1)} {dms.Data("BusinessRec", 4, 1, 2)}"
                dms.Data("Customer", 3) = dms.Data("BusinessRec", 4, 5, 1)
                dms.Data("Customer", 4) = dms.Data("BusinessRec", 4, 3, 1)
                dms.Data("Customer", 5) = dms.Data("BusinessRec", 4, 3, 2)
                addressId = dms.Data("BusinessRec", 2, 1, 1)
            Else
                dms.Data("Customer", 2) = $"{dms.Data("PersonalRec", 4, 1, 1)} {dms.Data("PersonalRec", 4, 1, 2)}"
                dms.Data("Customer", 3) = dms.Data("PersonalRec", 4, 5, 1)
                dms.Data("Customer", 4) = dms.Data("PersonalRec", 4, 3, 1)
                dms.Data("Customer", 5) = dms.Data("PersonalRec", 4, 3, 2)
                addressId = dms.Data("PersonalRec", 2, 1, 1)
            End If
        End If

        ' The address read waits until the address id is known from whichever record was used.
        Await ReadCustomerAddressRecordAsync(addressId)
        Text = "Sales Enquiry - [" & dms.Data("Customer", 1) & "]"
    End Function

End Class
