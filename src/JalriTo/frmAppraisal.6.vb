' Drives the appraisal form's load, save, close and tab behaviour around the shared "Appraisal"
' record held in dms. On load, Init either creates a new appraisal or reads an existing one
' through server programs and then reads the linked customer. Load then fills the screens, copies
' form values into Appraisal fields and applies privilege and licence rules before showing
' provenance. AppraisalNumber must be set by Init before anything that reads it, and _saved
' decides whether closing writes the record.
Imports System.ComponentModel
Imports System.Threading.Tasks
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraReports.Parameters
Imports TalvoTia
Imports DorleVo
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports PrideRel
Imports PrideRel.PrideRel
Imports Extensions
Imports Stimulsoft.Report.Dictionary

Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Refreshes the attachment list on the vehicle details tab and shows btnProv only on the
    ''' provenance tab. This overlaps with SelectedPageChanged, which also handles these tabs.
    ''' </summary>
    Private Sub tabAppraisal_Click(sender As Object, e As EventArgs) Handles tabAppraisal.Click
        If tabAppraisal.SelectedTabPage.Name = tpVehDetsCont.Name Then
            DmsNewFileLibrary1.refershList(AppraisalNumber)
        End If
        If tabAppraisal.SelectedTabPage.Name = tabProvenance.Name Then
            btnProv.Visible = True
        Else
            btnProv.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' _attachmentsLoaded makes the list refresh once more when leaving the vehicle details tab.
    ''' For example, VehDets then Provenance then another tab refreshes on VehDets, skips Provenance
    ''' (the flag stays set) and refreshes on the other tab, clearing the flag.
    ''' </summary>
    Private Sub tabAppraisal_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabAppraisal.SelectedPageChanged
        Select Case tabAppraisal.SelectedTabPage.Name
            Case tpVehDetsCont.Name
                DmsNewFileLibrary1.FileContext = DmsNewFileLibrary.NavigatorFile.Appraisal
                DmsNewFileLibrary1.refershList(AppraisalNumber)
                _attachmentsLoaded = True
            Case tabProvenance.Name
                btnProv.Visible = True
            Case Else
                btnProv.Visible = False
                If _attachmentsLoaded Then
                    DmsNewFileLibrary1.FileContext = DmsNewFileLibrary.NavigatorFile.Appraisal
                    DmsNewFileLibrary1.refershList(AppraisalNumber)
                    _attachmentsLoaded = False
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Writes the record on close unless _saved is set. Load sets _saved only when its population
    ''' block failed, so a failed load does not write.
    ''' </summary>
    Private Sub frmAppraisal_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        If Not _saved Then
            WriteAppraisalRecord()
        End If
    End Sub

    Private Sub btnProvRefr_Click(sender As Object, e As EventArgs)
        ' Passes Appraisal fields 12 and 24 with an empty middle argument; after load, field 24
        ' holds Mileage. Provenance is redisplayed only when the check returns True.
        If New Hpi().HpiCheck(dms.data("Appraisal", 12), "", dms.data("Appraisal", 24)) Then
            DisplayProvence()
        End If

    End Sub

    Private Sub btnProv_Click(sender As Object, e As EventArgs) Handles btnProv.Click
        ' Same as the refresh handler except that _newProvCheck is set before the check.
        _newProvCheck = True
        If New Hpi().HpiCheck(dms.data("Appraisal", 12), "", dms.data("Appraisal", 24)) Then
            DisplayProvence()
        End If
    End Sub
    ''' <summary>
    ''' A failed save is logged to diagnostics and the user is shown the error.
    ''' </summary>
    Private Sub btnSaveNotClose_Click(sender As Object, e As EventArgs) Handles btnSaveNotClose.Click

        Try
            WriteAppraisalRecord()
        Catch ex As Exception
            WriteDiagnostics("Error frmAppraisal_btnSaveNotClose_Click: " & ex.Message)
            ShowError(ex.Message)
        End Try

    End Sub
    Private Sub DmsTextBox11_DmsUpdated() Handles DmsTextBox11.DmsUpdated
        ' Any update to this text box marks the valuation as changed.
        HasValuationChanged = True
    End Sub

    Private Sub LkpVehicleSecondaryType_DmsChanged() Handles LkpVehicleSecondaryType.DmsChanged

        ' A new secondary vehicle type triggers SetUpGraphics.
        SetUpGraphics()

    End Sub

    Private Sub GroupBox1_Paint(sender As Object, e As PaintEventArgs) Handles GroupBox1.Paint

    End Sub

    Private Sub GroupBox8_Paint(sender As Object, e As PaintEventArgs) Handles GroupBox8.Paint

    End Sub

    Private Async Sub FrmAppraisal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Layout stays suspended until one of the ResumeLayout calls further down.
            Me.SuspendLayout()

            ' Init must finish first, because creating a new appraisal is what sets
            ' AppraisalNumber, which later steps read.
            Await Init()

            ' Errors in this block are logged and shown so the form still becomes visible and the
            ' valuation button rules below still run; closing then does not write the record.
            Dim loadFailed As Boolean = False
            Try
                ' Creates the "HpiParam" record from PARAMETERS with read action READ before the
                ' screens are populated.
                dms.createrecord("HpiParam", "PARAMETERS", "EXPERIAN.CDC", clsDmsData.ReadAction.READ)
                ResetStaticComponents()
                PopulateMainScreen()
                PopulateFeatures()

                ' Privilege 13202 acts as a restriction here: the button is enabled and
                ' populateCapVal runs only for users who lack it.
                Me.BtnCapValuation.Enabled = False
                If Not dmsuser.HasPrivilege("13202") Then
                    Me.BtnCapValuation.Enabled = True
                    populateCapVal()
                End If


                dmsTxtOfferPr.Enabled = dmsuser.HasPrivilege("12001")

                ' Appraisal field 5 equal to "1" locks the group boxes.
                If dms.data("Appraisal", 5) = "1" Then
                    LockDownGroupBoxes()
                End If

                ' Only existing appraisals load from the dataset; CreateAppraisalRecord sets
                ' _newAppraisal for new ones.
                If Not _newAppraisal Then
                    LoadFromDataSet()
                    WriteDiagnostics("Existing Appraisal loaded, ref: " & AppraisalNumber)
                End If

                dms.data("Appraisal", 94) = CustPrice
                dms.data("Appraisal", 92) = SIV
                dms.data("Appraisal", 24) = Mileage
                dms.data("Appraisal", 13) = VehColour
                dms.data("Appraisal", 21) = MotExp
                dms.data("Appraisal", 18) = RegDate
                ' "~" in the notes is turned into the subvalue mark, so each tilde-separated part
                ' becomes its own subvalue.
                dms.data("Appraisal", 111) = UwNotes.Replace("~", clsDmsData.SVM)
                dms.data("Appraisal", 10) = VType

                ' Falls back to SIV when the customer price is empty, for example CustPrice "" and
                ' SIV "4500" gives field 94 "4500".
                If dms.data("Appraisal", 94) = "" And dms.data("Appraisal", 92) <> "" Then dms.data("Appraisal", 94) = dms.data("Appraisal", 92)

                ' Enquiry field 95, values 1 to 3, overwrite Appraisal fields 84 to 86 only when
                ' non-empty, so existing values are kept otherwise.
                If dms.data("Enquiry", 95, 1) <> "" Then dms.data("Appraisal", 84) = dms.data("Enquiry", 95, 1)
                If dms.data("Enquiry", 95, 2) <> "" Then dms.data("Appraisal", 85) = dms.data("Enquiry", 95, 2)
                If dms.data("Enquiry", 95, 3) <> "" Then dms.data("Appraisal", 86) = dms.data("Enquiry", 95, 3)

                If dms.hasLicence("VM.SHOW.SECONDARY.VEHICLE.TYPE") Then
                    _showSecondayVehicleType = True
                    LblVehicleSecondaryType.Visible = True
                    LkpVehicleSecondaryType.Visible = True
                End If

                dms.RefreshControls()
            Catch loadEx As Exception
                loadFailed = True
                LogException(New DmsNavigatorException(loadEx.Message, loadEx, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
                ShowError(loadEx.Message)
            End Try


            ' The form becomes visible even when population failed.
            Me.Visible = True

            If IsReadOnly Then LockDown()

            ' Unlike the earlier enable, this one also needs a CAP or EXPERIAN.CAP licence; both
            ' still depend on the user lacking 13202.
            If (dms.hasLicence("CAP") Or dms.hasLicence("EXPERIAN.CAP")) And Not dmsuser.HasPrivilege("13202") Then
                Me.BtnCapValuation.Enabled = True
            End If


            SetStaticComponents()

            ' True only after a failed load, which stops the closing handler from writing.
            _saved = loadFailed
        Catch ex As Exception
            ' An outer failure shows no message; it only logs, resumes layout and hides the
            ' loading panel.
            Me.ResumeLayout()
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Me.pnlLoading.Visible = False
            Me.ResumeLayout()
        End Try

        Try
            ' Provenance is displayed even after either load failure, with errors reported through
            ' Err.Description and the please-wait cleared.
            DisplayProvence()
        Catch
            clsDmsData.DmsMsgbox("Err: " & Err.Description)
            dms.PleaseWaitClear()
        End Try

        Me.pnlLoading.Visible = False
        Me.ResumeLayout()
    End Sub
    Private Async Function ReadCustomerRecord() As Task
        ' The customer is read only when CustomerNumber is empty and Appraisal field 33 has one.
        ' The business file is tried when the personal read leaves value 3 of field 1 empty.
        If CustomerNumber.IsNullOrEmpty() AndAlso Not dms.data("Appraisal", 33).IsNullOrEmpty() Then
            CustomerNumber = dms.data("Appraisal", 33)
            Await dms.ReadRecordAsync("Customer", "CUSTOMERS", CustomerNumber)
            If dms.data("Customer", 1, 3).IsNullOrEmpty() Then Await dms.ReadRecordAsync("Customer", "CUSTOMERS.BUSINESS", CustomerNumber)
        End If

        ' The labels are always refreshed from whatever the Customer record currently holds,
        ' including when no read happened.
        lblCustName.Text = String.Format("{0} {1} {2}", dms.data("Customer", 1, 1), dms.data("Customer", 1, 2), dms.data("Customer", 1, 3))
        lblCustTel.Text = dms.data("Customer", 4, 1)
        lblCustMob.Text = dms.data("Customer", 4, 5, 1)
        lblCustEmail.Text = dms.data("Customer", 4, 3, 1)
    End Function
    Private Async Function ReadAppraisalRecord() As Task
        ' Sends the appraisal number and staff number in a "tmp" record; the server result
        ' replaces the whole Appraisal record.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = AppraisalNumber
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.record("Appraisal") = Await dms.CallProgAsync("WIN.CUSTOMER.APPRAISAL.READ", dms.record("tmp"))
    End Function
    Private Async Function CreateAppraisalRecord() As Task
        ' Sends customer, staff, branch and enquiry numbers. The new number is taken from field 32
        ' of the returned record.
        _newAppraisal = True
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = CustomerNumber
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.data("tmp", 3) = dmsuser.BranchNo
        dms.data("tmp", 4) = EnquiryNumber
        dms.record("Appraisal") = Await dms.CallProgAsync("WIN.CUSTOMER.APPRAISAL.CREATE", dms.record("tmp"))
        AppraisalNumber = dms.data("Appraisal", 32)

        SetVehicleInfo()

    End Function

#Region "New & Save"
    Private Async Function Init() As Task
        Try
            ' Starts from an empty Appraisal record before create or read fills it.
            dms.CreateRecordOnly("Appraisal")

            If AppraisalNumber.IsNullOrEmpty() Then
                Await CreateAppraisalRecord()
            Else
                Await ReadAppraisalRecord()
            End If

            ' Links the enquiry to this appraisal through Enquiry field 65; Enquiry field 50 equal
            ' to "6" shows the boat name fields.
            dms.data("Enquiry", 65) = AppraisalNumber
            If dms.data("Enquiry", 50) = "6" Then
                lblBoatName.Visible = True
                dmsTxtBoatName.Visible = True
            Else
                lblBoatName.Visible = False
                dmsTxtBoatName.Visible = False
            End If

            Await ReadCustomerRecord()
        Catch ex As Exception
            ' Errors are logged and shown but not rethrown, so Load carries on with whatever state
            ' was reached.
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try

    End Function

#End Region
End Class
