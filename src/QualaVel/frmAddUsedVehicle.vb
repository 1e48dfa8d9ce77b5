' Collects the details of a used vehicle being added to stock and checks them before the dialog
' closes with OK. Every entered value lives in the shared "tmpVehicle" record. The constructor
' creates that record, and the load handler seeds it with the default vehicle type. The read-only
' properties expose its fields to whoever opened the form. Leaving the registration box runs a
' duplicate check and a descriptive lookup that fill model, colour, chassis, engine and
' registration date, and the lookup button adds an async valuation that stores a Cap ID. A
' document import sends the file as base64 to a server program and copies the returned fields back
' into the record.
Imports System.IO
Imports DorleVo
Imports Plugins.Master.CAP_HPI
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports Plugins.Master.Common

Partial Public Class frmAddUsedVehicle
    ''' <summary>
    ''' Vehicle passed in by the caller; only its ModelCode is written, by txtModel_Changed.
    ''' </summary>
    Private _vehicle As Vehicle
    ''' <summary>
    ''' _Chassis, _Engine and _RegDate are set only by VRMCheck and stay Nothing until a lookup
    ''' succeeds, so CapLookupValid rejects a form whose registration was never looked up.
    ''' </summary>
    Private _Chassis As String
    Private _Engine As String
    Private _RegDate As String
    Private HPI As New MinoZa.Hpi
    ''' <summary>
    ''' Set only by SetupValuationService when the licence is present; otherwise it stays Nothing,
    ''' so the "&lt;&gt; CAP" tests in CapLookupValid hold and Cap ID and class code become
    ''' required.
    ''' </summary>
    Dim _valuationServiceType As String
    ''' <summary>
    ''' Receives the stock number picked in the duplicate dialog; stays empty unless the user chose
    ''' to view duplicates.
    ''' </summary>
    Public existingStockNumber As String = String.Empty

    Public Sub New(ByVal Vehicle As Vehicle)
        MyBase.New()

        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        _vehicle = Vehicle

        ' Field 12 holds the vehicle type; it starts as "0" here and is overwritten from the
        ' VehicleType parameter in the load handler.
        dms.createrecord("tmpVehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.DMS_SHARED_WRITE)
        dms.data("tmpVehicle", 12, 0, 0) = "0"

    End Sub

    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreate.Click
        Try
            ' The caller sees DialogResult.OK only after every check in OkToClose passes, and then
            ' reads the properties below.
            If OkToClose() = True Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.btnCreate_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Function CapLookupValid() As Boolean

        ' Checks run in order and the first failure shows its message and skips the rest, so the
        ' user sees at most one message per attempt.
        If String.IsNullOrWhiteSpace(dms.data("tmpVehicle", 14)) And _valuationServiceType <> "CAP" Then
            clsDmsData.DmsMsgbox("Unable to perform caplookup, missing - Cap ID", MsgBoxStyle.Exclamation, "Add Used Vehicle")
        ElseIf String.IsNullOrEmpty(dms.data("tmpVehicle", 16)) Then
            clsDmsData.DmsMsgbox("Unable to perform caplookup, missing - Mileage", MsgBoxStyle.Exclamation, "Add Used Vehicle")
        ElseIf String.IsNullOrEmpty(dms.data("tmpVehicle", 18)) And _valuationServiceType <> "CAP" Then
            clsDmsData.DmsMsgbox("Unable to perform caplookup, missing - Class Code", MsgBoxStyle.Exclamation, "Add Used Vehicle")
        ElseIf String.IsNullOrEmpty(dms.data("tmpVehicle", 1, 0, 0)) Then
            clsDmsData.DmsMsgbox("Unable to perform caplookup, missing - Reg No", MsgBoxStyle.Exclamation, "Add Used Vehicle")
        ElseIf String.IsNullOrEmpty(RegDate) Then
            clsDmsData.DmsMsgbox("Unable to perform caplookup, missing - Reg Date", MsgBoxStyle.Exclamation, "Add Used Vehicle")
        Else
            Return True
        End If

        Return False

    End Function

    Private Function OkToClose() As Boolean
        Try
            ' Registration may be left blank only for a caravan model or vehicle type 2.
            If dms.data("tmpVehicle", 1) = "" And txtModel.Caravan = False And Not (dms.data("tmpVehicle", 12) = 2) Then
                clsDmsData.DmsMsgbox("No Registration No Selected!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            If dms.data("tmpVehicle", 4) = "" Then
                clsDmsData.DmsMsgbox("No Colour Selected!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            If dms.data("tmpVehicle", 6) = "" Then
                clsDmsData.DmsMsgbox("No Supplier Selected!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            ' This is the only soft check: Yes lets the remaining checks run with no date.
            If dms.data("tmpVehicle", 7) = "" Then
                If clsDmsData.DmsMsgbox("No Estimated Date in Stock! Continue?", MsgBoxStyle.YesNo, "Add Used Vehicle") = MsgBoxResult.No Then
                    Return False
                End If
            End If

            ' Either field 8 or field 15 satisfies this; PurchasePrice prefers field 15 when both
            ' are set.
            If dms.data("tmpVehicle", 8) = "" And dms.data("tmpVehicle", 15) = "" Then
                clsDmsData.DmsMsgbox("No Purchase Price Entered", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            If dms.data("tmpVehicle", 10) = "" Then
                clsDmsData.DmsMsgbox("No Sale Price Entered!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            ' Field 14 doubles as the boat name, CapCode and the Cap ID that CapLookupValid
            ' checks, so these values share one slot.
            If dms.data("tmpVehicle", 12) = 6 AndAlso dms.data("tmpVehicle", 14) = "" Then
                clsDmsData.DmsMsgbox("No Boat Name Entered!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Add Used Vehicle")
                Return False
            End If

            ' And and AndAlso share precedence, so CapLookupValid and its messages run only when
            ' field 19 is "1" and the model is not a caravan.
            If AutoCapLookup = True And txtModel.Caravan = False AndAlso CapLookupValid() = False Then
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Any exception keeps the form open by reporting not ready.
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.OkToClose - Error: " & ex.Message)
            Return False
        End Try

    End Function

    Private Sub txtModel_Changed() Handles txtModel.Changed

        Try
            ' Errors are logged rather than raised, so a model change never interrupts the form.
            _vehicle.ModelCode = dms.data("tmpVehicle", 1)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.txtModel_Changed - Error: " & ex.Message)
        End Try

    End Sub

    Public ReadOnly Property RegNo() As String
        Get
            RegNo = dms.data("tmpVehicle", 1)
        End Get
    End Property

    Public ReadOnly Property BoatName() As String
        Get
            BoatName = dms.data("tmpVehicle", 14)
        End Get
    End Property

    Public ReadOnly Property ModelCode() As String
        Get
            ModelCode = dms.data("tmpVehicle", 2)
        End Get
    End Property

    Public ReadOnly Property Specification() As String
        Get
            Specification = dms.data("tmpVehicle", 3)
        End Get
    End Property

    Public ReadOnly Property Colour() As String
        Get
            Colour = dms.data("tmpVehicle", 4)
        End Get
    End Property

    Public ReadOnly Property PurchasedBy() As String
        Get
            PurchasedBy = dms.data("tmpVehicle", 5)
        End Get
    End Property

    Public ReadOnly Property Supplier() As String
        Get
            Supplier = dms.data("tmpVehicle", 6)
        End Get
    End Property

    Public ReadOnly Property SupplierName() As String
        Get
            ' Taken from the account list control rather than tmpVehicle, so it reflects whatever
            ' description the control currently shows.
            SupplierName = DmsAccountList1.Description
        End Get
    End Property

    Public ReadOnly Property DateDue() As String
        Get
            DateDue = dms.data("tmpVehicle", 7)
        End Get
    End Property

    Public ReadOnly Property Chassis As String 'should come from hpi data areas.
        Get
            Chassis = _Chassis
        End Get
    End Property

    Public ReadOnly Property AutoCapLookup() As Boolean
        Get

            ' Field 19 is set to "1" by SetupValuationService when the valuation licence is
            ' present.
            If dms.data("tmpVehicle", 19) = "1" Then
                AutoCapLookup = True
            Else
                AutoCapLookup = False
            End If

        End Get
    End Property

    Public ReadOnly Property AutotraderPublish() As Boolean
        Get

            ' Reads field 1 of the separate "autotrader" record; only "1" gives True.
            If dms.data("autotrader", 1) = "1" Then
                AutotraderPublish = True
            Else
                AutotraderPublish = False
            End If

        End Get
    End Property

    Public ReadOnly Property ClassCode() As String
        Get
            ClassCode = dms.data("tmpVehicle", 18)
        End Get
    End Property

    Public ReadOnly Property Engine As String
        Get
            Engine = _Engine
        End Get
    End Property

    Public ReadOnly Property RegDate As String
        Get
            RegDate = _RegDate
        End Get
    End Property

    Public ReadOnly Property PurchasePrice() As String
        Get
            ' With field 15 set and VAT status not "1", the value has (1 + standard VAT rate)
            ' divided out and is then divided by 100. For example, 12000 at a rate of 0.2 gives
            ' 12000 / 1.2 = 10000, then "100".
            If dms.data("tmpVehicle", 15) <> "" Then
                If dms.data("tmpVehicle", 9) <> "1" Then
                    PurchasePrice = CStr(dms.datanumeric("tmpVehicle", 15) / (1 + CDec(dmsuser.Parameter("StandardVatRate"))) / 100)
                Else
                    PurchasePrice = dms.datamr2("tmpVehicle", 15)
                End If
            Else
                ' With no field 15, field 8 is returned through datamr2 with no VAT adjustment.
                PurchasePrice = dms.datamr2("tmpVehicle", 8)
            End If
        End Get
    End Property

    Public ReadOnly Property VatStatus() As String
        Get
            VatStatus = dms.data("tmpVehicle", 9)
        End Get
    End Property

    Public ReadOnly Property VehicleType() As String
        Get
            VehicleType = dms.data("tmpVehicle", 12)
        End Get
    End Property

    Public ReadOnly Property RetailPrice() As String
        Get
            Try
                ' Only status "2" has VAT removed; every other status returns field 10 as
                ' formatted by datamr2.
                If VatStatus = "2" Then 'QUALIFYING
                    ' The VatRate record is built once per session: the company-specific rates are
                    ' tried first, and the general rates are used when that record's field 1 is
                    ' blank.
                    If dms.RecordExists("VatRate") = False Then
                        dms.createrecord("VatRate", "PARAMETERS", "VAT.RATES." & dmsuser.CompanyNo)
                        If dms.data("VatRate", 1) = "" Then
                            dms.createrecord("VatRate", "PARAMETERS", "VAT.RATES")
                        End If
                    End If
                    ' Adding 0.5 before CInt rounds the ex-VAT amount up at the half. For example,
                    ' 12345 at a rate of 0.2 gives 10287.5 + 0.5 = 10288, then "102.88".
                    RetailPrice = CStr(CInt((dms.datanumeric("tmpVehicle", 10) * (1 / (1 + CDbl(dms.data("VatRate", 2, 1))))) + 0.5) / 100)
                Else
                    RetailPrice = dms.datamr2("tmpVehicle", 10)
                End If
            Catch Ex As Exception
                WriteDiagnostics("QualaVel.frmAddUsedVehicle.RetailPrice - Error: " & Ex.Message)
                ' On any failure the unadjusted field 10 value is returned, so the caller still
                ' gets a price.
                RetailPrice = dms.datamr2("tmpVehicle", 10)
            End Try
        End Get
    End Property

    Public ReadOnly Property WebSite() As String
        Get
            ' Any numeric value other than 1, including blank, gives "0".
            If dms.datanumeric("tmpVehicle", 13) = 1 Then
                WebSite = "1"
            Else
                WebSite = "0"
            End If
        End Get
    End Property

    Public ReadOnly Property displayRecord() As Boolean
        Get
            If dms.data("tmpVehicle", 11) = "1" Then
                displayRecord = True
            Else
                displayRecord = False
            End If
        End Get
    End Property

    Public Property CapCode() As String
        Get
            Return dms.data("tmpVehicle", 14)
        End Get
        Set(ByVal value As String)
            dms.data("tmpVehicle", 14) = value
        End Set
    End Property

    Public ReadOnly Property ExtendedData() As String
        Get
            ' Fields 75 to 77 come from the HpiVehicle record, which exists only after VRMCheck
            ' has built it.
            Return dms.data("HpiVehicle", 75)
        End Get
    End Property

    Public ReadOnly Property GlassCodes() As String
        Get
            Return dms.data("HpiVehicle", 76)
        End Get
    End Property

    Public ReadOnly Property CapCodes() As String
        Get
            Return dms.data("HpiVehicle", 77)
        End Get
    End Property

    Public ReadOnly Property Mileage() As String
        Get
            Return dms.data("tmpVehicle", 16)
        End Get
    End Property

    Public ReadOnly Property SourceofSupply() As String
        Get
            Return dms.data("tmpVehicle", 17)
        End Get
    End Property

    Private Sub frmAddUsedVehicle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        Try
            If HPI.HpiEnabled Then
                btnHpi.Visible = True
            Else
                btnHpi.Visible = False
            End If

            ' The import button is only ever shown here, never hidden, so without the licence it
            ' keeps its designer visibility.
            If CBool(dms.hasLicence("AI")) Then
                btnImportFromDocument.Visible = True
            End If

            ' The default type is stored before SetupValuationService and the change handler run,
            ' so the handler lays out controls for it. A non-numeric parameter throws here and
            ' skips both calls.
            dms.datanumeric("tmpVehicle", 12) = CLng(dmsuser.Parameter("VehicleType"))
            SetupValuationService()
            Call DmsLookup3_DmsChanged()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.frmAddUsedVehicle_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub SetupValuationService()
        ' Without the licence, field 19 and the service type are left untouched.
        If CBool(dms.hasLicence("CAP")) Then
            dms.data("tmpVehicle", 19) = "1"
            dms.createrecord("capSettings", "PARAMETERS", "CAP.TYPE", clsDmsData.ReadAction.DMS_SHARED)
            ' A blank setting is written back as "CAP", so later reads find a value.
            If dms.data("capSettings", 1) = "" Then
                dms.data("capSettings", 1) = "CAP"
            End If
            _valuationServiceType = dms.data("capSettings", 1)
        End If
    End Sub

    Private Sub VRMCheck()
        Try
            If dms.data("tmpVehicle", 1) = "" Then
                clsDmsData.DmsMsgbox("Enter Reg No before clicking VRM button", MsgBoxStyle.Information, "HPI Check")
                Exit Sub
            End If

            ' When the user discontinues at the duplicate check, or the check fails, the
            ' registration is cleared and no lookup is made.
            If CheckDuplicateVrm(dms.data("tmpVehicle", 1)) = False Then
                dms.data("tmpVehicle", 1) = ""
                dms.RefreshControls()
                Exit Sub
            End If

            HPI.DescriptiveCheck(dms.data("tmpVehicle", 1), True, True)

            dms.CreateRecordOnly("HpiVehicle")
            ' The lookup result is read back as a record keyed "tmp" plus the machine name and
            ' becomes HpiVehicle, which the later reads and the ExtendedData, GlassCodes and
            ' CapCodes properties use.
            dms.record("HpiVehicle") = HPI.BuildCustomerRecord("tmp" & Environment.MachineName)

            ' Joins the eight sub-values of field 1 with dots, keeping empty ones. For example,
            ' "AB", "CD" and six blanks give "AB.CD......".
            dms.data("tmpVehicle", 2) = dms.data("HpiVehicle", 1, 1) & "." & dms.data("HpiVehicle", 1, 2) & "." & dms.data("HpiVehicle", 1, 3) & "." & dms.data("HpiVehicle", 1, 4) & "." & dms.data("HpiVehicle", 1, 5) & "." & dms.data("HpiVehicle", 1, 6) & "." & dms.data("HpiVehicle", 1, 7) & "." & dms.data("HpiVehicle", 1, 8)
            dms.data("tmpVehicle", 4) = dms.data("HpiVehicle", 3)
            _Chassis = dms.data("HpiVehicle", 7, 1)
            _Engine = dms.data("HpiVehicle", 9, 1)
            Dim s As String = dms.record("HpiVehicle").StringVal
            ' Filling _RegDate here is what lets CapLookupValid pass its registration date check.
            _RegDate = dms.data("HpiVehicle", 13, 2)
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.btnHpi_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Function CheckDuplicateVrm(ByVal regNo As String) As Boolean
        Try
            Dim Discontinue As Boolean = False
            dms.CreateRecordOnly("vrmcheck")
            dms.CreateRecordOnly("vrmcheckresult")
            dms.data("vrmcheck", 1, 0, 0) = regNo
            ' The server program receives the registration in field 1 and returns a record whose
            ' field 1 is the duplicate count.
            dms.record("vrmcheckresult") = dms.CallProg("WIN.CHECKVRM", dms.record("vrmcheck"))

            Dim duplicateCount As Long = dms.datanumeric("vrmcheckresult", 1, 0, 0)

            ' With zero duplicates the check passes silently.
            If duplicateCount > 0 Then
                Dim Message As String = String.Empty
                ' A count of 3 gives "There are 3 duplicate records for ... found in stock."
                If duplicateCount = 1 Then
                    Message = String.Format("One duplicate record for {0} found in stock. Would you like to view this record before continuing?", regNo)
                Else
                    Message = String.Format("There are {0} duplicate records for {1} found in stock. Would you like to view these records before continuing?", duplicateCount, regNo)
                End If

                ' True means carry on; answering No continues without viewing the records.
                If clsDmsData.DmsMsgbox(Message, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Duplicate Vrm") = MsgBoxResult.No Then
                    Return True
                Else
                    'Will open the existing stock record here
                    Using form As New frmDuplicateVrms
                        form.RegNo = regNo
                        form.ShowDialog()
                        existingStockNumber = form.StockNo
                        Discontinue = form.Discontinue
                    End Using
                    ' Continues unless the dialog set Discontinue; existingStockNumber keeps the
                    ' dialog's StockNo either way.
                    Return Not Discontinue
                End If
            Else
                Return True
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.CheckVrm - Error: " & ex.Message)
            ' On failure it returns False, which VRMCheck treats as discontinue, so the
            ' registration is cleared.
            Return False
        End Try
    End Function

    Private Sub DmsLookup3_DmsChanged() Handles QualaVelType1.DmsChanged

        Try
            ' Only vehicle type 6 shows the boat name, which OkToClose then requires.
            If dms.data("tmpVehicle", 12) = 6 Then
                dmsTxtBoatName.Visible = True
                lblBoatName.Visible = True
            Else
                dmsTxtBoatName.Visible = False
                lblBoatName.Visible = False
            End If

            ' Types 0 and 2 pass the type to the model control without changing the caravan flag
            ' or the registration box.
            If dms.data("tmpVehicle", 12) = 0 Then
                txtModel.VehicleType = dms.data("tmpVehicle", 12)
            End If

            If dms.data("tmpVehicle", 12) = 2 Then
                txtModel.VehicleType = dms.data("tmpVehicle", 12)
            End If

            If dms.data("tmpVehicle", 12) = 3 Or dms.data("tmpVehicle", 12) = 4 Then
                txtRegNo.Enabled = True
                txtModel.Caravan = False
                txtModel.VehicleType = dms.data("tmpVehicle", 12)
            End If

            ' Type 5 clears and locks the registration and marks the model as a caravan, which
            ' makes OkToClose skip both the registration and the valuation checks.
            If dms.data("tmpVehicle", 12) = 5 Then
                txtRegNo.Enabled = False
                dms.data("tmpVehicle", 1) = ""
                txtModel.Caravan = True
            End If

            If dms.data("tmpVehicle", 1) = "1" Then
                dms.data("tmpVehicle", 9) = "1"
                txtVatStatus.Enabled = False
            Else
                txtVatStatus.Enabled = True
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.DmsLookup3_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtVatStatus_DmsChanged() Handles txtVatStatus.DmsChanged

        Try

            ' Only statuses "1", "2" and "3" change the label; any other value leaves the previous
            ' text.
            If dms.data("tmpVehicle", 9) = "1" Then
                Label12.Text = "(On the road price)"
            End If

            If dms.data("tmpVehicle", 9) = "2" Then
                Label12.Text = "(On the road price inc. of VAT)"
            End If

            If dms.data("tmpVehicle", 9) = "3" Then
                Label12.Text = "(On the road price pre-vat)"
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.txtVatStatus_DmsChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtRegNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRegNo.Validating
        ' e.Cancel is never set, so focus leaves the box whatever the lookup outcome.
        If txtRegNo.Text <> "" Then
            VRMCheck()
        End If
    End Sub

    Private Sub btnImportFromDocument_Click(sender As Object, e As EventArgs) Handles btnImportFromDocument.Click
        Try
            ' Request fields: 1 is the branch, 2 the file path, 3 the base64 content. The response
            ' from the server program replaces the whole record.
            dms.CreateRecordOnly("DocImport")

            dms.data("DocImport", 1) = CStr(dmsuser.BranchNo)
            Dim fileDialog As New OpenFileDialog
            If fileDialog.ShowDialog() = DialogResult.OK Then
                dms.data("DocImport", 2) = fileDialog.FileName
            Else
                ' Cancelling the file dialog sends nothing.
                Exit Sub
            End If
            Dim base64 = ConvertPdfToBase64(fileDialog.FileName)
            dms.data("DocImport", 3) = base64
            dms.record("DocImport") = dms.CallProg("WIN.VEHICLES.AI.IMPORT.USED.VEHICLE", dms.record("DocImport"))

            ' Response field 1 "1" means success, and field 2 then holds the registration;
            ' otherwise field 2 carries the error text shown below.
            If dms.data("DocImport", 1) = "1" Then
                If dms.data("DocImport", 4) <> "" Then
                    ' Mileage is copied before the lookup is triggered, so the valuation's mileage
                    ' check sees the imported value.
                    dms.data("tmpVehicle", 16) = dms.data("DocImport", 4)
                End If

                If dms.data("DocImport", 2) <> "" Then
                    dms.data("tmpVehicle", 1) = dms.data("DocImport", 2)
                    ' PerformClick runs btnHpi_Click only up to its first Await, so the VRM check
                    ' finishes here while the valuation may complete after this handler returns.
                    btnHpi.PerformClick()
                End If

                If dms.data("DocImport", 5) <> "" Then
                    dms.data("tmpVehicle", 6) = dms.data("DocImport", 5)
                    ' The first four characters of the supplier value become the search text for
                    ' the account list.
                    DmsAccountList1.AssignText(dms.data("DocImport", 5).Substring(0, 4))
                    DmsAccountList1.ButtonSearch()
                End If

                If dms.data("DocImport", 8) <> "" Then
                    dms.data("tmpVehicle", 8) = dms.data("DocImport", 8)
                End If

                If dms.data("DocImport", 9) <> "" Then
                    dms.data("tmpVehicle", 15) = dms.data("DocImport", 9)
                End If

                If dms.data("DocImport", 11) <> "" Then
                    dms.data("tmpVehicle", 9) = dms.data("DocImport", 11)
                End If
            Else
                clsDmsData.DmsMsgbox(dms.data("DocImport", 2) & ". Please try again and contact the helpdesk if issue persists.", MsgBoxStyle.Exclamation, "Import Failure")
            End If

        Catch ex As Exception
            ' Exceptions here show a generic message and are not written to diagnostics.
            clsDmsData.DmsMsgbox("Import failed. Please try again and contact the helpdesk if issue persists.", MsgBoxStyle.Exclamation, "Import Failure")
        End Try

    End Sub

    Private Function ConvertPdfToBase64(filePath As String) As String
        ' Reads the whole file into memory; base64 grows it by a third, so 3 bytes become 4
        ' characters.
        Dim pdfBytes As Byte() = File.ReadAllBytes(filePath)
        Return Convert.ToBase64String(pdfBytes)
    End Function

    Private Async Sub btnHpi_Click(sender As Object, e As EventArgs) Handles btnHpi.Click
        ' The button stays disabled through the await, and Finally re-enables it on every path,
        ' including the early exits.
        btnHpi.Enabled = False
        Try
            ' The valuation below uses whatever RegNo holds after this check.
            VRMCheck()
            If Not dms.hasLicence("CAP") Then
                Exit Sub
            End If

            ' The CInt below throws on non-numeric mileage; that is caught and logged like any
            ' other failure.
            If Mileage = "" Then
                clsDmsData.DmsMsgbox("Mileage must be supplied to perform CAP valuation!")
                Exit Sub
            End If
            Dim valuationService As IValuationService = CapVehicleValuationService.CreateCapValuationService(dms)

            Dim result As CapVehicleValuationResult = Await valuationService.GetVehicleValuationAsync(RegNo, CInt(Mileage))

            ' A Nothing result leaves field 14 unchanged without any message.
            If result IsNot Nothing Then
                If result.FailReason IsNot Nothing Then
                    clsDmsData.DmsMsgbox("Valuation Failed: " & result.FailReason, MsgBoxStyle.Exclamation, "Valuation Failed")
                    Exit Sub
                End If

                ' The Cap ID goes into field 14, the slot CapLookupValid checks, and
                ' RefreshControls shows it on the form.
                dms.data("tmpVehicle", 14, 0, 0) = CStr(result.CapId)
                dms.RefreshControls()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddUsedVehicle.btnHpi_Click - Error: " & ex.Message)
        Finally
            btnHpi.Enabled = True
        End Try
    End Sub
End Class
