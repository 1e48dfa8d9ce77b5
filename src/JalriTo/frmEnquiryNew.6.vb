' Runs the enquiry form's follow-on actions. These are the vehicle appraisal, stock images, HPI
' lookup and provenance, the compliance popup, the payment request email and the price list, and
' it also keeps the tab control and ribbon pages in step. Every record read and write here goes
' through the private wrappers at the end. They address a named record held by the form's dms
' object by attribute, value and subvalue position. Server work follows one pattern: create a
' scratch record, fill its positions, pass it to CallProg, store the returned array in another
' named record, and test its position 1. The appraisal writes the screen to the Enquiry record,
' then reads it back around each dialog, so values the dialog changed appear on screen.
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DevExpress.XtraBars

Imports JalriTo.PrideRel
Imports DevExpress.XtraGrid
Imports MinoZa
Imports Navigator.Core.Common
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports System.Drawing
Imports Navigator.Packages.Authentication.Jwt.Helpers

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry
    ''' <summary>
    ''' Starts an appraisal for the enquiry. Writing then re-reading the Enquiry record first gives
    ''' the dialogs the values currently on screen. With the NewAppraisal licence, frmAppraisalNew
    ''' handles both the new case and the reopen-existing case and returns early. In every other
    ''' case control falls through to frmAppraisal, whose results are mapped position by position
    ''' back into Enquiry.
    ''' </summary>
    Private Sub appraisal()

        txtEnquiryNo.Focus()
        WriteEnquiryRecord()
        ReadEnquiryRecord()
        ' The ribbon button's enabled state is refreshed here from whether DmsTextBox18 holds any
        ' text after the re-read.
        Me.btnRibbonAppraisal.Enabled = Me.DmsTextBox18.Text.Length > 0
        If hasLicence("NewAppraisal") Then
            ' An empty field 65 means no appraisal exists yet. After that dialog the record is
            ' read back and the frmAppraisal flow below does not run.
            If get_data("Enquiry", 65, 0, 0) = "" Then 'New Appraisal
                Using newappraisal As New frmAppraisalNew
                    newappraisal.ShowDialog()
                    newappraisal.Dispose()
                End Using
                ReadEnquiryRecord()
                Exit Sub
            ElseIf get_data("Enquiry", 65, 2, 0) = "1" Then
                Using newappraisal As New frmAppraisalNew(get_data("Enquiry", 65, 1, 0))
                    newappraisal.ShowDialog()
                    newappraisal.Dispose()
                    ReadEnquiryRecord()
                End Using
                Exit Sub
            End If
            ' Reached when position 65 holds something but value 2 is not "1": the record is
            ' re-read and the frmAppraisal flow below runs as well.
            ReadEnquiryRecord()
        End If

        Try
            ' A ticked DmsCheckBox1 clears the stored appraisal number before the Enquiry record
            ' is handed to frmAppraisal; the box is unticked again at the end whether or not an
            ' error occurs.
            If Me.DmsCheckBox1.Checked = True Then
                set_data("Enquiry", 65, 0, 0, String.Empty)
            End If

            ' Starts as an empty array, so frmAppraisal still opens when no HPI lookup has stored
            ' an HpiVehicle record; the check below only fails if get_record returns Nothing.
            Dim HpiVehicle As New PrideRel.DynamicArray

            Try


                If RecordExists("HpiVehicle") Then
                    HpiVehicle = get_record("HpiVehicle")
                End If
            Catch ex As Exception
                WriteDiagnostics($"frmEnquiry.btnribbonappraisal_Click_1 - Error: {ex.Message}")
            End Try

            If Not IsNothing(HpiVehicle) Then
                Dim appraisalForm As frmAppraisal = Nothing

                Try

                    ' The dialog is seeded from Enquiry positions: 58 SIV, value 1 subvalue 12 of
                    ' 57 refurb, 59 customer price, 53 mileage, 55 colour, 54 MOT expiry, 52
                    ' registration date, 64 notes, 50 vehicle type and 100 boat name, plus the HPI
                    ' data kept in _vdat.
                    appraisalForm = New frmAppraisal(HpiVehicle, get_record("Salesman"), get_record("Customer"), _enquiryNo, get_record("Enquiry"), _vdat, False) With {
                        .SalesmanagerFlag = Manager,
                        .SIV = get_data("Enquiry", 58, 0, 0),
                        .Refurb = get_data("Enquiry", 57, 1, 12),
                        .CustPrice = get_data("Enquiry", 59, 0, 0),
                        .Mileage = get_data("Enquiry", 53, 0, 0),
                        .VehColour = get_data("Enquiry", 55, 0, 0),
                        .MotExp = get_data("Enquiry", 54, 0, 0),
                        .RegDate = get_data("Enquiry", 52, 0, 0),
                        .UwNotes = get_data("Enquiry", 64, 0, 0),
                        .VType = get_data("Enquiry", 50, 0, 0),
                        .VehicleData = _vdat,
                        .BoatName = get_data("Enquiry", 100, 0, 0)
                    }

                    ' Position 50 is compared as a number; any non-zero vehicle type marks the
                    ' dialog as not a car.
                    If get_data("Enquiry", 50, 0, 0) <> 0 Then appraisalForm.VehicleType = "NotCar"

                    Try
                        ' A failure while the dialog is shown is only logged; its Appraisal is
                        ' still read back below.
                        appraisalForm.ShowDialog()
                    Catch exf As Exception
                        WriteDiagnostics("Error showing frmAppraisal: " & exf.Message)
                    End Try

                    Try

                        ' Copies the dialog's appraisal into AppraisalRec, then maps it into
                        ' Enquiry: 10→50, 11→51, 18→52, 24→53, 21→54, 13→55, 205→57, 227→125, and
                        ' values 1 to 3 of 89 into value 1 of 153, 154 and 155.
                        CreateRecordOnly("AppraisalRec")
                        set_record("AppraisalRec", appraisalForm.Appraisal)

                        set_data("Enquiry", 50, 0, 0, get_data("AppraisalRec", 10, 0, 0))
                        set_data("Enquiry", 51, 0, 0, get_data("AppraisalRec", 11, 0, 0))
                        set_data("Enquiry", 52, 0, 0, get_data("AppraisalRec", 18, 0, 0))
                        set_data("Enquiry", 53, 0, 0, get_data("AppraisalRec", 24, 0, 0))
                        set_data("Enquiry", 54, 0, 0, get_data("AppraisalRec", 21, 0, 0))
                        set_data("Enquiry", 55, 0, 0, get_data("AppraisalRec", 13, 0, 0))
                        set_data("Enquiry", 57, 0, 0, get_data("AppraisalRec", 205, 0, 0))

                        set_data("Enquiry", 125, 0, 0, get_data("AppraisalRec", 227, 0, 0))

                        set_data("Enquiry", 153, 1, 0, get_data("AppraisalRec", 89, 1, 0))
                        set_data("Enquiry", 154, 1, 0, get_data("AppraisalRec", 89, 2, 0))
                        set_data("Enquiry", 155, 1, 0, get_data("AppraisalRec", 89, 3, 0))
                    Catch ex As Exception
                        WriteDiagnostics("Error 1")
                    End Try


                    Try
                        Dim totrefurb As Integer = 0
                        Try


                            ' Three refurb amounts from AppraisalRec positions 84 to 86. Each one
                            ' that fails to parse stays 0, so one bad field does not lose the
                            ' others. For example "12050", "3000" and "" give 15050.
                            Dim A1, A2, A3 As Long
                            A1 = 0
                            A2 = 0
                            A3 = 0
                            Try
                                A1 = Long.Parse(get_data("AppraisalRec", 84, 0, 0))
                            Catch
                            End Try
                            Try
                                A2 = Long.Parse(get_data("AppraisalRec", 85, 0, 0))
                            Catch
                            End Try
                            Try
                                A3 = Long.Parse(get_data("AppraisalRec", 86, 0, 0))
                            Catch
                            End Try

                            ' The sum is assigned to an Integer. A total beyond Integer range
                            ' throws, the empty Catch swallows it, and the label and position 58
                            ' are left unchanged.
                            totrefurb = A1 + A2 + A3
                            ' Amounts are held in hundredths, so 15050 shows as "150.50".
                            Me.lblTotRefurb.Text = (totrefurb / 100).ToString("0.00")
                            set_data("Enquiry", 58, 0, 0, totrefurb)
                        Catch
                        End Try

                        ' The raw strings, including any that did not parse, go to values 1 to 3
                        ' of Enquiry position 95.
                        set_data("Enquiry", 95, 1, 0, get_data("AppraisalRec", 84, 0, 0))
                        set_data("Enquiry", 95, 2, 0, get_data("AppraisalRec", 85, 0, 0))
                        set_data("Enquiry", 95, 3, 0, get_data("AppraisalRec", 86, 0, 0))

                        ' Subvalue marks in the appraisal notes become "~", which flattens them
                        ' into the single notes field at position 64.
                        set_data("Enquiry", 64, 0, 0, get_data("AppraisalRec", 111, 0, 0).Replace(clsDmsData.SVM, "~"))
                        ' Position 58 is written again here. After this block it holds
                        ' AppraisalRec position 92, and the refurb total from above remains only
                        ' in lblTotRefurb.
                        set_data("Enquiry", 58, 0, 0, get_data("AppraisalRec", 92, 0, 0))
                        set_data("Enquiry", 59, 0, 0, get_data("AppraisalRec", 94, 0, 0))
                        set_data("Enquiry", 61, 0, 0, get_data("AppraisalRec", 87, 0, 0))
                        set_data("Enquiry", 63, 0, 0, get_data("AppraisalRec", 12, 0, 0))

                        ' Approval sets value 5 of position 33 to "1". A non-approved result
                        ' leaves any earlier value in place.
                        If appraisalForm.Approved = True Then
                            set_data("Enquiry", 33, 5, 0, "1")
                        End If
                    Catch exft As Exception
                        WriteDiagnostics("Error 2:" & exft.Message)
                    End Try


                    Try

                        ' Storing the appraisal number in position 65 is what the licensed path
                        ' above tests the next time an appraisal is started.
                        set_data("Enquiry", 65, 0, 0, appraisalForm.AppraisalNumber)
                        appraisalForm.Dispose()
                        appraisalForm = Nothing
                    Catch ex As Exception
                        WriteDiagnostics("Error disposing frmAppraisal: " & ex.Message)
                    End Try

                Catch ex As Exception
                    WriteDiagnostics("Error opening frmAppraisal: " & ex.Message)
                    If appraisalForm IsNot Nothing Then appraisalForm.Dispose()
                    appraisalForm = Nothing
                End Try
            Else
                ' Only reached when get_record returned Nothing for HpiVehicle.
                WriteDiagnostics("MinoZa item")
            End If

            DmsCheckBox1.Checked = False
        Catch ex As Exception
            WriteDiagnostics("Error in Full Appraisal: " & ex.Message)
            Me.dmsCheckBox1.Checked = False
        End Try
    End Sub
    ''' <summary>
    ''' Asks the server program WIN.VEHICLE.DETAILS for the stock number's details and splits the
    ''' reply on attribute marks for VehicleImages. The image dialog opens only when at least one
    ''' image is found; otherwise the user is told there are none. Any failure is logged.
    ''' </summary>
    Private Sub LookForVehicleImages(stockNumber As String)
        ' Both scratch records are created only when absent, so repeated calls reuse them.
        If Not RecordExists("tmpargs") Then CreateRecordOnly("tmpargs")
        If Not RecordExists("ReqVehicle") Then CreateRecordOnly("ReqVehicle")
        Try
            set_data("tmpargs", 1, 0, 0, stockNumber)
            set_record("ReqVehicle", CallProg("WIN.VEHICLE.DETAILS", get_record("tmpargs")))

            Dim _ImageManager As New VehicleImages(get_record("ReqVehicle").StringVal.Split(clsDmsData.AM),
                                                   stockNumber)
            Dim _Customer As New Customer With {
                .CustomerId = _customerId
            }
            ' Linking the enquiry's customer and marking the manager as an enquiry gives the email
            ' dialog the customer context.
            _ImageManager.Customer = _Customer
            _ImageManager.AsEnquiry = True

            If _ImageManager.Count > 0 Then
                Using Imgfrm As New frmEmailStockImages(_ImageManager)
                    Imgfrm.ShowDialog()
                End Using

                _ImageManager.DisposeMe()
                _ImageManager = Nothing

            Else

                DmsMsgbox("There are currently no images attached to this vehicle",
                    MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
                    "No Images Found"
                    )
            End If

        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}")
        End Try

    End Sub
    Private Sub BtnChangeSalesman_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The images button is usable only while the stock number at Enquiry position 13 is non-empty;
    ''' it is re-checked on both update and focus loss.
    ''' </summary>
    Private Sub DmsTextBox10_DmsUpdated() Handles DmsTextBox10.DmsUpdated
        Me.dmsBtnVehicleRequiredImages.Enabled = get_data("Enquiry", 13, 0, 0).Length > 0
    End Sub

    Private Sub DmsTextBox10_LostFocus(sender As System.Object, e As System.EventArgs) Handles DmsTextBox10.LostFocus
        Me.dmsBtnVehicleRequiredImages.Enabled = get_data("Enquiry", 13, 0, 0).Length > 0
    End Sub
    Private Sub dmsBtnVehicleRequiredImages_Click(sender As System.Object, e As System.EventArgs) Handles dmsBtnVehicleRequiredImages.Click
        LookForVehicleImages(get_data("Enquiry", 13, 0, 0))
    End Sub

    ''' <summary>
    ''' Position 2 equal to "2" opens the customer with business details shown. The customer record
    ''' is re-read after either dialog so edits made there appear on this form.
    ''' </summary>
    Private Sub BtnViewCustomer_Click(sender As System.Object, e As System.EventArgs)
        txtEnquiryNo.Focus()
        If get_data("Enquiry", 2, 0, 0) = "2" Then

            Using frm As New frmCustomerMain("")
                frm.Text = $"Customer [{get_data("Customer", 1, 0, 0)}]"
                frm.CustomerId = _customerId
                frm.BusinessDetails = True
                frm.ShowDialog()
            End Using

        Else
            Using frm As New frmCustomerMain("")
                frm.Text = $"Customer [{get_data("Customer", 1, 0, 0)}]"
                frm.CustomerId = _customerId
                frm.ShowDialog()
            End Using

        End If
        ReadCustomerRecord()

    End Sub
    Private Sub DmsLookup2_DmsChanged()
        ReadCustomerRecord()
    End Sub
    ''' <summary>
    ''' Whenever SIV changes, the customer price at position 59 is reset to the SIV at position 58,
    ''' replacing any price typed earlier.
    ''' </summary>
    Private Sub TxtSiv_DmsUpdated() Handles txtSiv.DmsUpdated
        set_data("Enquiry", 59, 0, 0, get_data("Enquiry", 58, 0, 0))
    End Sub

    ''' <summary>
    ''' The boat name field and label are shown only when the selected text is exactly "Boat".
    ''' </summary>
    Private Sub LkpVehicleType1_DmsChanged() Handles LkpVehicleType1.DmsChanged
        If LkpVehicleType1.SelectedText = "Boat" Then
            Me.dmsTxtBoatName.Visible = True
            lblBoatName.Visible = True
        Else
            Me.dmsTxtBoatName.Visible = False
            lblBoatName.Visible = False
        End If
        SetVehicleType()
    End Sub
    Private Sub LkpVehicleType2_DmsChanged() Handles LkpVehicleType2.DmsChanged
        SetPxVehicleType()
    End Sub
    ''' <summary>
    ''' Opens the price list filtered by the vehicle type at position 10. Only an OK result stores
    ''' the chosen model code in position 11 and clears positions 13 (stock number), 15 and 21.
    ''' </summary>
    Private Sub BtnPriceList_Click(sender As System.Object, e As System.EventArgs) Handles btnPriceList.Click

        Try


            Using _ListForm As New VehiclePriceList

                _ListForm.VehicleType = get_data("Enquiry", 10, 0, 0)
                If _ListForm.ShowDialog = DialogResult.OK Then
                    set_data("Enquiry", 11, 0, 0, _ListForm.ModelCode)
                    set_data("Enquiry", 13, 0, 0, String.Empty)
                    set_data("Enquiry", 15, 0, 0, String.Empty)
                    set_data("Enquiry", 21, 0, 0, String.Empty)
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics($"Error loading price list: {ex.Message}")
        End Try


    End Sub

    Private Sub BtnHpiLookup_Click(sender As System.Object, e As System.EventArgs)
        ' A registration number at position 63 is required before any lookup is attempted.
        If get_data("Enquiry", 63, 0, 0).IsNullOrEmpty Then
            DmsMsgbox("Enter Reg No before clicking Lookup button",
            MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
            "HPI Check"
            )

        Else
            Dim hpiLookup As New Hpi
            Try
                hpiLookup.DescriptiveCheck(get_data("Enquiry", 63, 0, 0), True, True)

                CreateRecordOnly("HpiVehicle")
                ' The lookup result is stored as HpiVehicle, the record the appraisal passes to
                ' frmAppraisal.
                set_record("HpiVehicle", hpiLookup.BuildCustomerRecord($"tmp{Environment.MachineName}"))
                ' Position 51 joins values 1 to 8 of HpiVehicle position 1 with dots. For example,
                ' values A to H give "A.B.C.D.E.F.G.H", and empty values leave adjacent dots.
                set_data("Enquiry", 51, 0, 0, $"{get_data("HpiVehicle", 1, 1, 0)}.{get_data("HpiVehicle", 1, 2, 0)}.{get_data("HpiVehicle", 1, 3, 0)}.{get_data("HpiVehicle", 1, 4, 0)}.{get_data("HpiVehicle", 1, 5, 0)}.{get_data("HpiVehicle", 1, 6, 0)}.{get_data("HpiVehicle", 1, 7, 0)}.{get_data("HpiVehicle", 1, 8, 0)}")
                set_data("Enquiry", 55, 0, 0, get_data("HpiVehicle", 3, 0, 0))
                set_data("Enquiry", 67, 0, 0, get_data("HpiVehicle", 7, 1, 0))
                set_data("Enquiry", 68, 0, 0, get_data("HpiVehicle", 9, 1, 0))
                set_data("Enquiry", 52, 0, 0, get_data("HpiVehicle", 13, 2, 0))
                ' _vdat is replaced on every successful lookup, so the appraisal never uses data
                ' left from an earlier registration.
                If Not IsNothing(hpiLookup.QualaVelData) Then
                    _vdat = hpiLookup.QualaVelData
                Else
                    _vdat = Nothing
                End If

            Catch ex As Exception

                WriteDiagnostics($"Error in HPI Vehicle Lookup: {ex.Message}")
            End Try

            ' The appraisal button is re-evaluated even when the lookup failed.
            Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
        End If
    End Sub
    ''' <summary>
    ''' These handlers all recompute the appraisal button's state through ToggleFullAppraisal, so it
    ''' tracks model, type and DmsTextBox18 edits as they happen.
    ''' </summary>
    Private Sub DmsModel2_Changed()
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub QualaVelType2_Changed()
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub DmsTextBox18_KeyDown(sender As Object, e As KeyEventArgs)
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub DmsTextBox18_DmsUpdated()
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub DmsTextBox18_LostFocus(sender As Object, e As EventArgs)
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub DmsTextBox18_KeyPress(sender As Object, e As KeyPressEventArgs)
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub DmsTextBox18_Enter(sender As Object, e As EventArgs)
        Me.btnRibbonAppraisal.Enabled = ToggleFullAppraisal()
    End Sub
    Private Sub dmsBtnAddnlPxs_Click(sender As System.Object, e As System.EventArgs)
        ManageAdditionalPX()
    End Sub
    ''' <summary>
    ''' A non-empty recommendationId argument takes precedence over the identifier stored at Enquiry
    ''' position 124. The progress panel stays up while the dialog is open.
    ''' </summary>
    Private Sub ShowCustomerRecommandationForm(Optional recommendationId As String = "")
        Dim recommandationId As String = get_data("Enquiry", 124, 0, 0)

        If recommendationId <> String.Empty Then
            recommandationId = recommendationId
        End If

        Me.ShowProgressPanel()
        Using CustomerRecommandationFrm As New FrmEnquiryRecommendationForm
            CustomerRecommandationFrm.EnquiryId = EnquiryNo
            CustomerRecommandationFrm.CustomerId = _customerId
            CustomerRecommandationFrm.RecommendationId = recommandationId
            CustomerRecommandationFrm.CisId = get_data("Enquiry", 123, 0, 0)
            CustomerRecommandationFrm.ShowDialog()
        End Using
        Me.CloseProgressPanel()

    End Sub

    Private Sub btnCompliance_Click(sender As Object, e As EventArgs)
        FcaCompliancePop()
    End Sub

    ''' <summary>
    ''' Sends the enquiry number, staff number and branch number to WIN.FCA.POPUP. A result of 0 in
    ''' position 1 is an error, with its message in position 2. Otherwise an address in position 3,
    ''' when present, is opened in the browser.
    ''' </summary>
    Private Sub FcaCompliancePop()
        CreateRecordOnly("Compliance")
        set_data("Compliance", 1, 0, 0, EnquiryNo)
        set_data("Compliance", 2, 0, 0, dmsuser.StaffNo)
        set_data("Compliance", 3, 0, 0, dmsuser.BranchNo)
        CreateRecordOnly("ComplianceResult")
        set_record("ComplianceResult", CallProg("WIN.FCA.POPUP", get_record("Compliance")))
        If get_data("ComplianceResult", 1, 0, 0) = 0 Then
            DmsMsgbox("Error: " & get_data("ComplianceResult", 2, 0, 0), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly,
            "Compliance System Error!")

        Else
            If get_data("ComplianceResult", 3, 0, 0) <> "" Then
                dms.DisplayWebBrowser(get_data("ComplianceResult", 3, 0, 0))
            End If
        End If
    End Sub

    Private Sub DmsCheckBox3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub DmsCheckBox4_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabControl2_Click(sender As Object, e As EventArgs) Handles TabControl2.Click
        ' Each tab maps to its own ribbon page. Keep this list in step with the reverse mapping in
        ' RibbonControl2_SelectedPageChanged.
        If TabControl2.SelectedTabPage Is tabCustomer Then Me.RibbonControl2.SelectedPage = ribbonCustomer
        If TabControl2.SelectedTabPage Is tabVehicleRequired Then Me.RibbonControl2.SelectedPage = ribbonVehicleRequired
        If TabControl2.SelectedTabPage Is tabPx Then Me.RibbonControl2.SelectedPage = ribbonPx
        If TabControl2.SelectedTabPage Is tbHistory Then Me.RibbonControl2.SelectedPage = ribbonActivity
        If TabControl2.SelectedTabPage Is tbpFinance Then Me.RibbonControl2.SelectedPage = ribbonFinance
        If TabControl2.SelectedTabPage Is tabInformation Then Me.RibbonControl2.SelectedPage = ribbonInformation

        If TabControl2.SelectedTabPage Is tabCallHistory Then Me.RibbonControl2.SelectedPage = ribbonCallHistory
        If TabControl2.SelectedTabPage Is TabNotes Then Me.RibbonControl2.SelectedPage = ribbonNotes
        If TabControl2.SelectedTabPage Is tabSalesProcessing Then Me.RibbonControl2.SelectedPage = ribbonSalesProcessing


    End Sub

    ''' <summary>
    ''' Choosing a ribbon page selects the matching tab. Pages not listed here leave the current tab
    ''' unchanged.
    ''' </summary>
    Private Sub RibbonControl2_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl2.SelectedPageChanged
        If Me.RibbonControl2.SelectedPage Is ribbonCustomer Then TabControl2.SelectedTabPage = tabCustomer
        If Me.RibbonControl2.SelectedPage Is ribbonVehicleRequired Then TabControl2.SelectedTabPage = tabVehicleRequired
        If Me.RibbonControl2.SelectedPage Is ribbonPx Then TabControl2.SelectedTabPage = tabPx
        If Me.RibbonControl2.SelectedPage Is ribbonActivity Then TabControl2.SelectedTabPage = tbHistory
        If Me.RibbonControl2.SelectedPage Is ribbonFinance Then TabControl2.SelectedTabPage = tbpFinance
        If Me.RibbonControl2.SelectedPage Is ribbonInformation Then TabControl2.SelectedTabPage = tabInformation

        If Me.RibbonControl2.SelectedPage Is ribbonCallHistory Then TabControl2.SelectedTabPage = tabCallHistory
        If Me.RibbonControl2.SelectedPage Is ribbonNotes Then TabControl2.SelectedTabPage = TabNotes
        If Me.RibbonControl2.SelectedPage Is ribbonSalesProcessing Then TabControl2.SelectedTabPage = tabSalesProcessing

    End Sub

#Region "iEnquiry"

    ''' <summary>
    ''' The iEnquiry members forward to the form's own Show, ShowDialog and Dispose, so callers that
    ''' hold only the interface can display and release it.
    ''' </summary>
    Private Sub iEnquiry_Show() Implements iEnquiry.Show
        Show()
    End Sub
    Private Sub iEnquiry_ShowDialog() Implements iEnquiry.ShowDialog
        ShowDialog()

    End Sub
    Private Sub iEnquiry_Dispose() Implements iEnquiry.Dispose
        Dispose()

    End Sub

#End Region
    Private Sub btnribbonSendSMS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnribbonSendSMS.ItemClick
        sendSMS()
    End Sub

    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub btnViewCustomer_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub RibbonControl2_Click(sender As Object, e As EventArgs) Handles RibbonControl2.Click

    End Sub

    Private Sub DmsLabel22_Click(sender As Object, e As EventArgs) Handles DmsLabel22.Click

    End Sub

    Private Sub btnRibbonAppraisal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRibbonAppraisal.ItemClick
        appraisal()
    End Sub

    Private Sub btnAddPx_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddPx.ItemClick
        txtEnquiryNo.Focus()
        ManageAdditionalPX()

    End Sub

    Private Sub DmsLabel23_Click(sender As Object, e As EventArgs) Handles DmsLabel23.Click

    End Sub

    Private Sub DmsLabel25_Click(sender As Object, e As EventArgs) Handles DmsLabel25.Click

    End Sub

    Private Sub tbHistory_Paint(sender As Object, e As PaintEventArgs) Handles tbHistory.Paint

    End Sub

    Private Sub gridEnquiryHistory_Click(sender As Object, e As EventArgs) Handles gridEnquiryHistory.Click

    End Sub
    Private Sub CardView1_CustomDrawCardField(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        If e.Column.FieldName = "presentation" Then
            Try
                If e.CellValue = False Then
                    e.Appearance.Font = New Font(e.Appearance.Font.FontFamily, 0)
                    e.Handled = True
                End If
            Catch ex As Exception
                ' Just in case...
            End Try
        End If
    End Sub

    Private Sub btnCreateFollowup_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateFollowup.ItemClick
        createFollowUp()
    End Sub

    ''' <summary>
    ''' The wait message is cleared as soon as Hpi is constructed, before HpiCheck runs with the
    ''' registration at position 63 and the mileage at position 53. The provenance result is shown
    ''' only when the check returns True.
    ''' </summary>
    Private Sub btnCreateProvenanceCheck_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateProvenanceCheck.ItemClick

        dms.PleaseWait("Updating Provenence Check...")
        Dim _f As New Hpi()
        dms.PleaseWaitClear()

        If _f.HpiCheck(get_data("Enquiry", 63, 0, 0), "", get_data("Enquiry", 53, 0, 0)) = True Then
            DisplayProvence()
        End If
    End Sub


    ''' <summary>
    ''' Does nothing when no registration number is stored at position 63.
    ''' </summary>
    Private Sub DisplayProvence()
        If Not get_data("Enquiry", 63, 0, 0) = "" Then
            dms.PleaseWait("Please Wait - Provenance Check in Progress")
            Dim _f As New Hpi()
            dms.PleaseWaitClear()
            _f.DisplayHpi(get_data("Enquiry", 63, 0, 0))
        End If
    End Sub

    Private Sub btnViewProvenance_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewProvenance.ItemClick
        DisplayProvence()
    End Sub

    Private Sub DmsLookup1_DmsChanged_1() Handles DmsLookup1.DmsChanged
        ' The stage lookup list is chosen from value 4 of position 4. For example, "NEW" gives
        ' "DMS.SALES360.PIPELINE.NEW". Value 5 is then set to 1.
        lookupStage.LookupItemName = String.Format("DMS.SALES360.PIPELINE.{0}", get_data("Enquiry", 4, 4, 0))
        set_data("Enquiry", 4, 5, 0, 1)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnChangeSalesExec.ItemClick
        ChooseSalesmanAndClose()

    End Sub

    ''' <summary>
    ''' Unlike iEnquiry_ShowDialog, this returns the dialog result to the caller.
    ''' </summary>
    Public Function ShowDialog2() As DialogResult

        Return ShowDialog()
    End Function

    ''' <summary>
    ''' Sends the stock number and staff number to WIN.VEHICLES.PAYMENT.EMAIL. Only "1" in result
    ''' position 1 counts as sent; any other value shows the message from position 2.
    ''' </summary>
    Private Sub btnPaymentRequest_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPaymentRequest.ItemClick
        CreateRecordOnly("tmp")
        set_data("tmp", 1, 0, 0, get_data("Enquiry", 13, 0, 0))   'stock number 
        set_data("tmp", 3, 0, 0, dmsuser.StaffNo)   'salesExec 
        CreateRecordOnly("Result")
        set_record("Result", CallProg("WIN.VEHICLES.PAYMENT.EMAIL", get_record("tmp")))
        If get_data("Result", 1, 0, 0) = "1" Then
            DmsMsgbox("Payment Request sent",
            MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
            "Payment Link Email"
            )


        Else
            DmsMsgbox("Error: " & get_data("Result", 2, 0, 0),
            MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly,
            "Payment Link Email"
            )
        End If
    End Sub
    ' This piece of the form calls the data object's members without naming it (as a With dms
    ' block would); these hand each call to the form's dms.
    Private Function get_data(RecordName As String, Amc As Integer, Vmc As Integer, Svmc As Integer) As String
        Return dms.get_data(RecordName, Amc, Vmc, Svmc)
    End Function
    Private Sub set_data(RecordName As String, Amc As Integer, Vmc As Integer, Svmc As Integer, Value As String)
        dms.set_data(RecordName, Amc, Vmc, Svmc, Value)
    End Sub
    Private Function get_record(RecordName As String) As PrideRel.DynamicArray
        Return dms.get_record(RecordName)
    End Function
    Private Sub set_record(RecordName As String, Value As PrideRel.DynamicArray)
        dms.set_record(RecordName, Value)
    End Sub
    Private Function RecordExists(RecordName As String) As Boolean
        Return dms.RecordExists(RecordName)
    End Function
    Private Sub CreateRecordOnly(RecordName As String)
        dms.CreateRecordOnly(RecordName)
    End Sub
    Private Function hasLicence(LicenceCode As String) As Boolean
        Return dms.hasLicence(LicenceCode)
    End Function
    ''' <summary>
    ''' Callers store the returned array in a named record before reading positions from it.
    ''' </summary>
    Private Function CallProg(ProgName As String, Parameters As PrideRel.DynamicArray) As PrideRel.DynamicArray
        Return dms.CallProg(ProgName, Parameters)
    End Function
End Class
