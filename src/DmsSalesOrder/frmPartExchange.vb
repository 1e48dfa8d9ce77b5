' Edits or views one part-exchange vehicle on a sales order, and the vehicle's data lives at
' position pxNo across many fields of the shared "SalesOrder" record. The constructor gives each
' bound control that position through Vmc, and each handler reads txtRegNo.Vmc to find the same
' slot again. Loading reads the "HpiParam" parameters, locks the form when it is view-only,
' applies the vehicle type, can force a _hpi check, and shows CAP values from a stored appraisal.
' A typed registration, an _hpi check or a recalled appraisal fills the slot, and Confirm
' validates it and derives the money fields. The valuation buttons fill the "Cap" and "Glasses"
' scratch records and the CAP table.
Option Strict Off

Imports DorleVo
Imports DorleVo.clsDmsData
Imports Plugins.Master.Experian.Glasses

Friend Class frmPartExchange

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Sets neither dms nor any control's Vmc, so every handler that indexes by txtRegNo.Vmc gets
    ''' whatever default those hold; the other constructor is the one that binds a part exchange.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Binds the form to part exchange pxNo. isAmandable is kept for the Load handler, and the
    ''' stored VAT code preselects txtVat. Load later resets txtVat to index 0 and SetVehicleType
    ''' rewrites that code, so this preselection is not the final state.
    ''' </summary>
    Public Sub New(ByVal xDms As clsDmsData, ByVal pxNo As Integer, Optional ByVal isAmandable As Boolean = True)
        InitializeComponent()
        ' dms has to be set before the Dms.data read below and before any handler runs.
        dms = xDms
        ' Every bound control gets the same position, so edits in any box land in the same
        ' part-exchange slot of "SalesOrder".
        txtRegNo.Vmc = pxNo
        txtVehicle.Vmc = pxNo
        txtRegDate.Vmc = pxNo
        txtMileage.Vmc = pxNo
        txtRefurbCost.Vmc = pxNo
        txtSiv.Vmc = pxNo
        txtCustomerPrice.Vmc = pxNo
        txtFinanceCo.Vmc = pxNo
        txtSettlementValue.Vmc = pxNo
        txtAgreementNo.Vmc = pxNo
        txtMotExpiry.Vmc = pxNo
        txtColour.Vmc = pxNo
        txtVatStatus2.Vmc = pxNo
        txtType.Vmc = pxNo
        txtPxUnderWritingNotes.Vmc = pxNo
        _IsAmendable = isAmandable
        ' The empty Catch absorbs a stored value that is not numeric or lies outside txtVat's
        ' items, and the combo keeps its default.
        Try
            If Dms.data("SalesOrder", 23, pxNo, 5) <> "" Then
                txtVat.SelectedIndex = CInt(Dms.data("SalesOrder", 23, pxNo, 5))
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Me.Close runs after success, after a validation message and after an exception, so a "Must
    ''' enter" message does not keep the form open.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try
            ConfirmPartExchange()
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Needs make/model (field 23 subvalue 4) and customer allowance (subvalue 20). After that it
    ''' sets the finance flags, defaults subvalue 12, works out field 22, refreshes the model
    ''' description and creates a CUSTOMERS.VEHICLES record if the slot has none. For commercial
    ''' vehicles it also works out the VAT amount in field 24.
    ''' </summary>
    Private Sub ConfirmPartExchange()
        Dim i As Integer
        i = txtRegNo.Vmc
        
        If (Dms.data("SalesOrder", 23, i, 4) = "") Then
            DmsMsgbox("Must Enter Vehicle Make/Model!", vbExclamation, Nothing)
        ElseIf (Dms.data("SalesOrder", 23, i, 20) = "") Then
            DmsMsgbox("Must enter customer PX allowance!", vbExclamation, Nothing)
        Else
            ' Subvalue 8 is set to "100" by BuildSalesOrderData when a live finance entry is
            ' found. A non-empty value sets flag 6 and copies subvalues 7 and 8 into fields 46 and
            ' 47, and an empty one clears all three, so an earlier finance link is dropped.
            If (Dms.data("SalesOrder", 23, i, 8) <> "") Then
                Dms.data("SalesOrder", 23, i, 6) = "1"
                Dms.data("SalesOrder", 46, i, 0) = Dms.data("SalesOrder", 23, i, 7)
                Dms.data("SalesOrder", 47, i, 0) = Dms.data("SalesOrder", 23, i, 8)
            Else
                Dms.data("SalesOrder", 23, i, 6) = ""
                Dms.data("SalesOrder", 46, i, 0) = ""
                Dms.data("SalesOrder", 47, i, 0) = ""
            End If

            ' The blank value becomes 0 so the slot always holds a number;
            ' btnRecallAppraisal_Click fills this subvalue with the refurbishment cost.
            If (Dms.data("SalesOrder", 23, i, 12) = "") Then
                Dms.data("SalesOrder", 23, i, 12) = 0
            End If

            ' Field 22 is the customer allowance less field 20, which btnRecallAppraisal_Click
            ' fills with the trade value. For example, an allowance of 5000 and a trade value of
            ' 4200 store 800. When txtCustomerPrice_DmsUpdated has defaulted field 20 to the
            ' allowance, the result is 0.
            Dms.data("SalesOrder", 22, i, 0) = Dms.datanumeric("SalesOrder", 23, i, 20) - Dms.datanumeric("SalesOrder", 20, i, 0)

            ' The dotted make/model key reads VEHICLE.MODELS. Its fields 1 and 2 are the same pair
            ' txtRegNo_DmsUpdated shows in its "Use Vehicle" prompt, and they are copied into
            ' subvalues 1 and 2 here.
            Dms.createrecord("tmpModel", "VEHICLE.MODELS", Dms.data("SalesOrder", 23, i, 4), clsDmsData.ReadAction.Edit)

            Dms.data("SalesOrder", 23, i, 1) = Dms.data("tmpModel", 1, 0, 0)
            Dms.data("SalesOrder", 23, i, 2) = Dms.data("tmpModel", 2, 0, 0)


            ' A customer-vehicle record is created only the first time; once field 19 holds a key,
            ' later confirms leave that record alone. DoHPI and DescriptiveCheck fill field 19
            ' themselves, so after a check this block is skipped.
            If (Dms.data("SalesOrder", 19, i, 0) = "") Then

                Dms.data("SalesOrder", 19, i, 0) = Dms.GetNextNumber("CUSTOMER")
                Dms.createrecord("PxCustomer", "CUSTOMERS.VEHICLES", Dms.data("SalesOrder", 19, i, 0), clsDmsData.ReadAction.Add)
                ' The sales order stores the model key with dots, and the vehicle record stores it
                ' with VM separators. txtRegNo_DmsUpdated and BuildSalesOrderData do the reverse
                ' conversion.
                Dms.data("PxCustomer", 1, 0, 0) = Dms.data("SalesOrder", 23, i, 4).Replace(".", clsDmsData.VM)
                Dms.data("PxCustomer", 2, 0, 0) = Dms.data("SalesOrder", 23, i, 3)
                Dms.data("PxCustomer", 83, 0, 0) = Dms.data("SalesOrder", 23, i, 35)
                Dms.data("PxCustomer", 3, 0, 0) = Dms.data("SalesOrder", 23, i, 25)
                Dms.data("PxCustomer", 13, 2, 0) = Dms.data("SalesOrder", 23, i, 22)
                Dms.data("PxCustomer", 23, 0, 0) = Dms.data("SalesOrder", 23, i, 14)
                Dms.data("PxCustomer", 24, 2, 0) = DorleVo.clsDmsData.Date
                ' txtRegNo_DmsUpdated reads field 30 back as a list of further CUSTOMERS.VEHICLES
                ' keys to search by registration.
                Dms.data("PxCustomer", 30, 0, 0) = Dms.data("SalesOrder", 19, 0, 0)

                'test code.....
                Dms.data("PxCustomer", 7, 0, 0) = Dms.data("SalesOrder", 23, i, 33)
                ' txtRegNo_DmsUpdated fills these two subvalues from positions 7,1 and 9,1 of a
                ' found vehicle record; here they are written at position 0.
                Dms.data("PxCustomer", 9, 0, 0) = Dms.data("SalesOrder", 23, i, 34)
                'end test code

                Dms.WriteRecord("PxCustomer")
            End If


            ' Only type "1" gets a VAT amount here, and other types leave field 24 as it is.
            ' Convert.ToInt32 on the Decimal rounds to the nearest integer, with halves going to
            ' the even integer. For example, an allowance of 4997 with VatRate(1) returning 20
            ' gives 99940 / 100 = 999.4, which stores 999.
            If (Dms.data("SalesOrder", 23, i, 27) = "1") Then
                If (Dms.data("SalesOrder", 23, i, 28) = "1") Then
                    If (Not String.IsNullOrEmpty(Dms.data("SalesOrder", 23, i, 20))) Then
                        Dms.data("SalesOrder", 24, i, 0) = Convert.ToInt32(CDec(Dms.datanumeric("SalesOrder", 23, i, 20) * Dms.VatRate(1)) / 100)
                    End If
                Else
                    ' With a VAT status other than "1", the amount is stored as "0" and not left
                    ' blank.
                    Dms.data("SalesOrder", 24, i, 0) = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' When False, Load disables every input and the Confirm button.
    ''' </summary>
    Private _IsAmendable As Boolean = True
    ''' <summary>
    ''' Every case in SetVehicleType re-enables txtRegNo, and this flag makes it disable the box
    ''' again afterwards. View-only mode and a recalled appraisal both set it.
    ''' </summary>
    Private _regNoLocked As Boolean = False
    ''' <summary>
    ''' One instance serves the whole form. DoHPI runs HpiCheck, then DisplayHpi,
    ''' BuildCustomerRecord and GetHpiData, in that order, on this same object.
    ''' </summary>
    Private _hpi As New MinoZa.Hpi

    Private Sub frmPartExchange_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This has to come first, because GetGlassVal and GetCapValuationFromExperian read the
            ' service settings from this record's field 2, positions 1 and 2.
            dms.createrecord("HpiParam", "PARAMETERS", "EXPERIAN.CDC", DorleVo.clsDmsData.ReadAction.Read)

            ' View-only mode sets _regNoLocked as well, because SetVehicleType, which runs a few
            ' lines below, would otherwise re-enable the registration box.
            If Not _IsAmendable Then
                Me.Text = "Part Exchange - View Only(Part Exchange is sold)"
                txtAgreementNo.Enabled = False
                txtColour.Enabled = False
                dmsTxtBoatName.Enabled = False
                txtCustomerPrice.Enabled = False
                txtFinanceCo.Enabled = False
                txtGlassesAdjusted.Enabled = False
                txtMileage.Enabled = False
                txtMotExpiry.Enabled = False
                txtPxUnderWritingNotes.Enabled = False
                txtRefurbCost.Enabled = False
                txtRegDate.Enabled = False
                txtRegNo.Enabled = False
                txtSettlementValue.Enabled = False
                txtSiv.Enabled = False
                txtType.Enabled = False
                txtVat.Enabled = False
                txtVatStatus2.Enabled = False
                txtVehicle.Enabled = False
                DmsTextBox1.Enabled = False
                btnCapValuation.Enabled = False
                btnGetGlassesValuation.Enabled = False
                btnHpi.Enabled = False
                btnProvenanceCheck.Enabled = False
                btnRecallAppraisal.Enabled = False
                btnConfirm.Enabled = False
                _regNoLocked = True
            End If

            txtVatStatus2.DefaultValue = Dms.data("SalesOrder", 23, txtRegNo.Vmc, 28)
            ' This runs after the constructor's preselection, so the combo always starts at index
            ' 0.
            txtVat.SelectedIndex() = 0
            SetVehicleType()

            If _hpi.HpiEnabled Then
                btnHpi.Visible = True
            Else
                btnHpi.Visible = False
            End If

            ' When a check is mandatory and no registration has been entered, the form requires a
            ' successful DoHPI at once. If DoHPI returns False (checks disabled, check refused or
            ' an exception), this part-exchange slot is deleted from field 23 and the form closes.
            If _hpi.HpiMandatory() And (txtRegNo.Text = "") Then
                If Not DoHPI() Then
                    dms.Delete("SalesOrder", 23, txtRegNo.Vmc, 0)
                    Me.Close()
                End If
            End If

            GroupBox4.Visible = _hpi.AllowCAPValuation
            btnCapValuation.Visible = _hpi.AllowCAPValuation

            GroupBox5.Visible = _hpi.AllowGlassesValuation
            btnGetGlassesValuation.Visible = _hpi.AllowGlassesValuation

            ' With a make/model present, WIN.FIND.APPRAISAL.NUMBER looks up an appraisal for it.
            ' Only when the result's field 3 is "1" is the appraisal number in field 1 used to
            ' load stored CAP and Glasses values.
            If Dms.data("SalesOrder", 23, txtRegNo.Vmc, 4) <> "" Then
                Dms.CreateRecordOnly("appraisal")
                Dms.CreateRecordOnly("tmpargs")

                Dms.data("tmpargs", 1, 0, 0) = Dms.data("SalesOrder", 23, txtRegNo.Vmc, 4)
                Dms.record("appraisal") = Dms.CallProg("WIN.FIND.APPRAISAL.NUMBER", Dms.record("tmpargs"))

                If Dms.data("appraisal", 3, 0, 0) = "1" Then
                    FindCapGlassVals(Dms.data("appraisal", 1, 0, 0))
                End If
            End If

            ' Show boat name if type is boat else don't show
            If Dms.data("SalesOrder", 23, txtRegNo.Vmc, 27) = "6" Then
                ' Here the stored type code "6" decides the boat fields, whereas
                ' txtType_DmsChanged decides by the selected text "Boat". SetVehicleType has no
                ' case for "6".
                dmsTxtBoatName.Visible = True
                lblBoatName.Visible = True
            Else
                dmsTxtBoatName.Visible = False
                lblBoatName.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_frmPartExchange_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the appraisal through WIN.CUSTOMER.APPRAISAL.READ and copies two values from field 222
    ''' into "Glasses" and three from field 221 into "Cap", in the same Clean, Average, Below order
    ''' that GetCapValuation uses. It then rebuilds tblCapVal with a single row.
    ''' </summary>
    Private Sub FindCapGlassVals(ByVal AppraisalNumber As String)
        Try
            ' Both scratch records are recreated, so the find result that Load left in "appraisal"
            ' is replaced by the full appraisal read.
            Dms.CreateRecordOnly("tmpargs")
            Dms.CreateRecordOnly("appraisal")

            Dms.data("tmpargs", 1, 0, 0) = AppraisalNumber
            Dms.record("appraisal") = Dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", Dms.record("tmpargs"))

            Dim gcv As String = Dms.data("appraisal", 222, 2, 1)
            Dim tcv As String = Dms.data("appraisal", 222, 2, 2)
            Dim capc As String = Dms.data("appraisal", 221, 2, 1)
            Dim capa As String = Dms.data("appraisal", 221, 2, 2)
            Dim capb As String = Dms.data("appraisal", 221, 2, 3)

            Dms.data("Glasses", 1, 0, 0) = gcv
            Dms.data("Glasses", 2, 0, 0) = tcv

            Dms.data("Cap", 1, 0, 0) = capc
            Dms.data("Cap", 2, 0, 0) = capa
            Dms.data("Cap", 3, 0, 0) = capb

            With tblCapVal
                ' ClearTable makes the appraisal values the only row in the table.
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Clean"
                .ColHeaderDesc(2) = "Average"
                .ColHeaderDesc(3) = "Below Average"

                .ColWidth(1) = 10
                .ColWidth(2) = 10
                .ColWidth(3) = 10
                .resizeTable()

                .ColJustification(1) = HorizontalAlignment.Right
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(3) = HorizontalAlignment.Right

                .AddRow(New String() {Dms.data("Cap", 1, 0, 0), Dms.data("Cap", 2, 0, 0), Dms.data("Cap", 3, 0, 0)}, False, False)
                .Visible = True
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_FindCapGlassVals - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the last registration looked up, so the update event firing again with the same text
    ''' does nothing.
    ''' </summary>
    Private _reg As String
    ''' <summary>
    ''' DoHPI sets this. Once it is True, registration updates skip the file lookup so the HPI-built
    ''' slot is not overwritten.
    ''' </summary>
    Private _hpiCheckDone As Boolean = False

    ''' <summary>
    ''' Looks the typed registration up on file and fills the slot from a matching customer vehicle.
    ''' It stops early on a blank or repeated registration, a completed HPI check, a duplicate on
    ''' this order, or no cross-reference hit.
    ''' </summary>
    Private Sub txtRegNo_DmsUpdated() Handles txtRegNo.DmsUpdated
        Try
            Dim msg As String = ""
            If (txtRegNo.Text = "") Then Exit Sub

            Dim i As Integer
            Dim newRegNo As String
            Dim vehicleXrefRecord As String
            Dim vehicleKey As String

            i = txtRegNo.Vmc
            newRegNo = txtRegNo.Text.ToUpper()
            If (_hpiCheckDone Or newRegNo = _reg) Then Exit Sub

            ' Scans each part-exchange position on the order. A match at any other position clears
            ' this slot's registration and exits before _reg is updated, so correcting the text
            ' and re-entering it repeats the lookup.
            For count = 1 To Dms.Dcount("SalesOrder", 23, 0)
                If Dms.data("SalesOrder", 23, count, 3) = txtRegNo.Text Then
                    If Not count = txtRegNo.Vmc Then
                        DmsMsgbox("Part Exchange is already on this sales order!", vbExclamation, "Duplicate Part Exhchange")
                        Dms.data("SalesOrder", 23, i, 3) = ""
                        Exit Sub
                    End If
                End If
            Next

            ' _reg is set before the lookup, so the same registration is not queried again even
            ' when nothing is found.
            _reg = newRegNo
            ' The cross-reference is keyed by the upper-cased registration, and its field 1 holds
            ' VM-separated entries, each of which may carry a "." suffix. Suppose the entries are
            ' "C100.2" and "C200" and the customer in SalesOrder field 1 is "C100". "C100.2" is
            ' cut to "C100", it matches, and "C100" becomes the key.
            Dms.createrecord("tmpVehicleXref", "CUSTOMERS.XREF", newRegNo, clsDmsData.ReadAction.Edit)
            If Dms.data("tmpVehicleXref", 1, 0, 0) = "" Then
                Exit Sub
            Else
                vehicleXrefRecord = Dms.data("tmpVehicleXref", 1, 0, 0)
            End If

            ' find correct key for SO.MASTER cus no
            Dim separators(0) As Char
            separators(0) = clsDmsData.VM

            Dim vehicles() As String = vehicleXrefRecord.Split(separators)
            Dim customerNo As String = Dms.data("SalesOrder", 1, 0, 0)
            For Each veh As String In vehicles
                ' IndexOf > 0 means a "." in the first character is not treated as a separator.
                If (veh.IndexOf(".") > 0) Then
                    veh = veh.Split(CChar("."))(0)
                End If
                If veh.Equals(customerNo) Then
                    vehicleXrefRecord = veh
                    Exit For
                End If
            Next

            ' When no entry matched the customer, the full list is still held, and its first entry
            ' is used whole, suffix included (for example "C100.2").
            If vehicleXrefRecord.IndexOf(clsDmsData.VM) > 0 Then
                vehicleXrefRecord = vehicleXrefRecord.Split(CChar(clsDmsData.VM))(0)
            End If

            Dms.createrecord("tmpCustomerVehicle", "CUSTOMERS.VEHICLES", vehicleXrefRecord, clsDmsData.ReadAction.Edit)
            ' If the record found is linked to others (field 30) and its own registration (field
            ' 2) differs, each linked record is read. The first one whose registration matches
            ' replaces tmpCustomerVehicle. msg works only as a found flag, and when nothing
            ' matches the method exits without filling the slot.
            If (Dms.data("tmpCustomerVehicle", 30, 0, 0) <> "") And (Dms.data("tmpCustomerVehicle", 2, 0, 0) <> newRegNo) Then
                For repeatCount = 1 To Dms.Dcount("tmpCustomerVehicle", 30, 0)
                    Dms.createrecord("tmpCustomerVehicle2", "CUSTOMERS.VEHICLES", Dms.data("tmpCustomerVehicle", 30, repeatCount, 0), clsDmsData.ReadAction.Edit)
                    If (Dms.data("tmpCustomerVehicle2", 2, 0, 0) = newRegNo) Then
                        Dms.record("tmpCustomerVehicle") = Dms.record("tmpCustomerVehicle2")
                        msg = 1
                        Exit For
                    End If
                Next
                If msg = "" Then Exit Sub
            End If

            ' A vehicle record without a model key leaves the slot untouched.
            If Dms.data("tmpCustomerVehicle", 1, 0, 0) = "" Then
                Exit Sub
            End If

            vehicleKey = Dms.data("tmpCustomerVehicle", 1, 0, 0)
            vehicleKey = vehicleKey.Replace(clsDmsData.VM, ".")

            Dms.createrecord("tmpModel2", "VEHICLE.MODELS", vehicleKey, DorleVo.clsDmsData.ReadAction.Edit)
            ' These values are written before the prompt, so answering No clears only the mileage
            ' (subvalue 14) and keeps the model, colour and registration date taken from file.
            Dms.data("SalesOrder", 23, i, 4) = vehicleKey
            Dms.data("SalesOrder", 23, i, 25) = Dms.data("tmpCustomerVehicle", 3, 0, 0)
            Dms.data("SalesOrder", 23, i, 22) = Dms.data("tmpCustomerVehicle", 13, 2, 0)
            Dms.data("SalesOrder", 23, i, 14) = Dms.data("tmpCustomerVehicle", 23, 0, 0)
            'test code
            Dms.data("SalesOrder", 23, i, 33) = Dms.data("tmpCustomerVehicle", 7, 1, 0)
            Dms.data("SalesOrder", 23, i, 34) = Dms.data("tmpCustomerVehicle", 9, 1, 0)
            'end test code
            If (DmsMsgbox("Use Vehicle : " & Dms.data("tmpModel2", 1, 0, 0) & " " & Dms.data("tmpModel2", 2, 0, 0) & " from file", vbYesNo, "Vehicle on file") = vbNo) Then
                Dms.data("SalesOrder", 23, i, 14) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_txtRegNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Asks WIN.CHECKVRM how many stock records share the registration, which is the first
    ''' AM-separated element of the result. It returns True to carry on and False to stop. A count
    ''' of 0 or the answer No returns True. Yes opens frmDuplicateVrms and returns False only if
    ''' that form reports Discontinue. An exception, such as a non-numeric count, returns False.
    ''' </summary>
    Private Function CheckVrm(ByVal RegNo As String) As Boolean
        Try
            Dms.CreateRecordOnly("vrmcheck")
            Dms.CreateRecordOnly("vrmcheckresult")

            Dms.data("vrmcheck", 1, 0, 0) = RegNo
            Dms.record("vrmcheckresult") = Dms.CallProg("WIN.CHECKVRM", Dms.record("vrmcheck"))

            Dim resultStr = Dms.record("vrmcheckresult").StringVal()

            Dim separators(0) As Char
            separators(0) = clsDmsData.AM

            Dim ResultArray() As String

            ResultArray = resultStr.Split(separators)

            Dim nCount As Integer
            nCount = Convert.ToInt32(ResultArray(0))

            If nCount > 0 Then
                Dim sMsg As String = String.Empty
                If nCount = 1 Then
                    sMsg = "One duplicate record for " + RegNo + " found in stock. Would you like to view this record before continuing?"
                Else
                    sMsg = "There are " & nCount & " duplicate records for " & RegNo & " found in stock. Would you like to view these records before continuing?"
                End If

                If (DmsMsgbox(sMsg, vbYesNo + vbQuestion, "Duplicate Vrm") = vbNo) Then
                    Return True
                Else
                    Dim ddvrms = New QualaVel.frmDuplicateVrms() With {
                        .RegNo = RegNo
                    }
                    ddvrms.ShowDialog()

                    If ddvrms.Discontinue Then
                        Return False
                    Else
                        Return True
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_CheckVrm - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    Private Sub txtVat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVat.SelectedIndexChanged
        Try
            Dim i As Integer
            i = txtRegNo.Vmc

        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_txtVat_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the full check when one is mandatory and the descriptive check otherwise. DoHPI's
    ''' result is ignored here, unlike in Load.
    ''' </summary>
    Private Sub btnHpi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHpi.Click
        Try
            If _hpi.HpiMandatory Then
                DoHPI()
            Else
                DescriptiveCheck()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_btnHpi_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same record-building path as DoHPI but calls _hpi.DescriptiveCheck and ignores
    ''' its outcome. It does not test HpiEnabled and does not set _hpiCheckDone, so later
    ''' registration edits still trigger the file lookup.
    ''' </summary>
    Private Sub DescriptiveCheck()
        Try
            Dim i As Integer = txtRegNo.Vmc
            Dim newRegNo As String
            If (txtRegNo.Text = "") Then newRegNo = "" Else newRegNo = txtRegNo.Text.ToUpper

            _hpi.DescriptiveCheck(newRegNo, False, True)

            ' A customer-vehicle key is allocated only when the slot has none, so a repeated check
            ' rewrites the same CUSTOMERS.VEHICLES record.
            If Dms.data("SalesOrder", 19, i, 0) = "" Then
                Dms.data("SalesOrder", 19, i, 0) = Dms.GetNextNumber("CUSTOMER")
            End If
            Dms.createrecord("PxCustomer", "CUSTOMERS.VEHICLES", Dms.data("SalesOrder", 19, i, 0), clsDmsData.ReadAction.Add)
            Dms.record("PxCustomer") = _hpi.BuildCustomerRecord(Dms.data("SalesOrder", 19, i, 0))
            ' Field 50 keeps the raw check data alongside the fields built by BuildCustomerRecord.
            Dms.data("PxCustomer", 50, 0, 0) = _hpi.GetHpiData.StringVal
            Dms.WriteRecord("PxCustomer")

            ' if details updated above were not added to valuation then do the following
            BuildSalesOrderData()
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_DescriptiveCheck - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when checks are disabled, when HpiCheck fails or on an exception, and True
    ''' once the customer record is written and copied into the slot. Load relies on this result to
    ''' decide whether to discard the part exchange.
    ''' </summary>
    Private Function DoHPI() As Boolean
        Try
            If Not _hpi.HpiEnabled Then Return False

            Dim i As Integer = txtRegNo.Vmc
            Dim newRegNo As String
            If (txtRegNo.Text = "") Then newRegNo = "" Else newRegNo = txtRegNo.Text.ToUpper

            If Not _hpi.HpiCheck(newRegNo, "", "0") Then Return False
            _hpi.DisplayHpi(txtRegNo.Text)
            ' This is set before the records are built, so registration lookups stay suppressed
            ' even if a later step throws.
            _hpiCheckDone = True

            If Dms.data("SalesOrder", 19, i, 0) = "" Then
                Dms.data("SalesOrder", 19, i, 0) = Dms.GetNextNumber("CUSTOMER")
            End If
            Dms.createrecord("PxCustomer", "CUSTOMERS.VEHICLES", Dms.data("SalesOrder", 19, i, 0), clsDmsData.ReadAction.Add)
            Dms.record("PxCustomer") = _hpi.BuildCustomerRecord(Dms.data("SalesOrder", 19, i, 0))
            Dms.data("PxCustomer", 50, 0, 0) = _hpi.GetHpiData.StringVal
            Dms.WriteRecord("PxCustomer")

            ' if details updated above were not added to valuation then do the following
            BuildSalesOrderData()
            Return True
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_doHPI - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the vehicle details from "PxCustomer" into this slot and stamps subvalue 13 with
    ''' clsDmsData.Date. It then scans the parallel lists in field 52, whose length is taken from
    ''' list 1, for a finance entry that is still current.
    ''' </summary>
    Private Sub BuildSalesOrderData()
        Try
            Dim i As Integer
            i = txtRegNo.Vmc
            Dms.data("SalesOrder", 23, i, 3) = Dms.data("PxCustomer", 2, 0, 0)
            Dms.data("SalesOrder", 23, i, 4) = Dms.data("PxCustomer", 1, 0, 0).Replace(clsDmsData.VM, ".") ' make/model
            Dms.data("SalesOrder", 23, i, 25) = Dms.data("PxCustomer", 3, 0, 0)    ' colour
            Dms.data("SalesOrder", 23, i, 22) = Dms.data("PxCustomer", 13, 2, 0) ' reg date
            Dms.data("SalesOrder", 23, i, 14) = Dms.data("PxCustomer", 23, 0, 0)   ' mileage
            Dms.data("SalesOrder", 23, i, 13) = DorleVo.clsDmsData.Date
            ' The vehicle description now comes from the check, so tabbing skips the box.
            txtVehicle.TabStop = False
            Dim current As Integer
            For current = 1 To Dms.Dcount("PxCustomer", 52, 1)
                ' An entry counts only if list 14 holds a number. Its end is taken as the list 1
                ' date converted by Iconv "D", plus list 6 × 30.41, plus 30. For example, 18000 +
                ' 36 × 30.41 (1094.76) + 30 = 19124.76, which is later than a Date of 19100, so
                ' the entry is used. The loop does not exit, so a later qualifying entry
                ' overwrites an earlier one.
                If IsNumeric(Dms.data("PxCustomer", 52, 14, current)) Then
                    If CInt(Dms.Iconv(Dms.data("PxCustomer", 52, 1, current), "D")) + (Dms.datanumeric("PxCustomer", 52, 6, current) * 30.41) + 30 > DorleVo.clsDmsData.Date Then
                        Dms.data("SalesOrder", 23, i, 6) = "1"
                        Dms.data("SalesOrder", 23, i, 7) = Dms.data("PxCustomer", 52, 15, current)
                        Dms.data("SalesOrder", 46, i, 0) = Dms.data("PxCustomer", 52, 15, current)
                        Dms.data("SalesOrder", 47, i, 0) = ""
                        Dms.data("SalesOrder", 48, i, 1) = Dms.data("PxCustomer", 52, 9, current)
                        Dms.data("SalesOrder", 49, i, 0) = Dms.data("SalesOrder", 23, i, 3)
                        ' "100" in subvalue 8 makes ConfirmPartExchange keep the finance flag and
                        ' copy subvalues 7 and 8 into fields 46 and 47. That replaces the blank
                        ' written to field 47 just above.
                        Dms.data("SalesOrder", 23, i, 8) = "100"
                    End If
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_BuildSalesOrderData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the boat fields by the selected text. For type "1" it forces VAT status "1", so
    ''' SetVehicleType then stores VAT code "2".
    ''' </summary>
    Private Sub txtType_DmsChanged() Handles txtType.DmsChanged
        Try
            If txtType.SelectedText() = "Boat" Then
                dmsTxtBoatName.Visible = True
                lblBoatName.Visible = True
            Else
                dmsTxtBoatName.Visible = False
                lblBoatName.Visible = False
            End If

            Dim i As Integer
            i = txtRegNo.Vmc
            If Dms.data("SalesOrder", 23, i, 27) = "1" Then
                Dms.data("SalesOrder", 23, i, 28) = "1"
            End If

            SetVehicleType()
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_txtType_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Maps type code subvalue 27 to VAT code subvalue 5: 0→0, 1→1 or 2 (2 when VAT status subvalue
    ''' 28 is "1"), 2→4, 3→3, 4→4, 5→5. For types 2, 4 and 5, a registration not starting with "REG"
    ''' is replaced by "REG" and the next CARAVAN.INDEX.NUMBER. Any other code, such as "6", matches
    ''' no case and leaves the VAT code and the Caravan setting unchanged.
    ''' </summary>
    Private Sub SetVehicleType()
        Try
            Dim i As Integer
            i = txtRegNo.Vmc
            Select Case Dms.datanumeric("SalesOrder", 23, i, 27)
                Case "0"          '    Car
                    txtVehicle.Caravan = False
                    Dms.data("SalesOrder", 23, i, 5) = "0"
                    txtRegNo.Enabled() = True
                Case "1"          '    Commercial ( Non Vat Registered )
                    txtVehicle.Caravan = False
                    If Dms.data("SalesOrder", 23, i, 28) = "1" Then
                        Dms.data("SalesOrder", 23, i, 5) = "2"
                    Else
                        Dms.data("SalesOrder", 23, i, 5) = "1"
                    End If
                    txtRegNo.Enabled() = True
                Case "2"          '    Person Carrier
                    txtVehicle.Caravan = True
                    Dms.data("SalesOrder", 23, i, 5) = "4"
                    txtRegNo.Enabled() = True
                    If Not Dms.data("SalesOrder", 23, i, 3).StartsWith("REG") Then
                        Dms.data("SalesOrder", 23, i, 3) = "REG" & Dms.GetNextNumber("CARAVAN.INDEX.NUMBER")
                    End If
                Case "3"  ' Commercial ( Vat Registered )
                    txtVehicle.Caravan = False
                    Dms.data("SalesOrder", 23, i, 5) = "3"
                    txtRegNo.Enabled() = True
                Case "4"  ' Non Vat Reg Person Carrier
                    txtVehicle.Caravan = True
                    Dms.data("SalesOrder", 23, i, 5) = "4"
                    txtRegNo.Enabled() = True
                    If Not Dms.data("SalesOrder", 23, i, 3).StartsWith("REG") Then
                        Dms.data("SalesOrder", 23, i, 3) = "REG" & Dms.GetNextNumber("CARAVAN.INDEX.NUMBER")
                    End If
                Case "5"  ' Margin  / Non Vat reg
                    txtVehicle.Caravan = False
                    Dms.data("SalesOrder", 23, i, 5) = "5"
                    txtRegNo.Enabled() = True
                    If Not Dms.data("SalesOrder", 23, i, 3).StartsWith("REG") Then
                        Dms.data("SalesOrder", 23, i, 3) = "REG" & Dms.GetNextNumber("CARAVAN.INDEX.NUMBER")
                    End If
            End Select
            ' This runs after the Select, so the per-case enabling above is undone when the
            ' registration is locked.
            If _regNoLocked Then txtRegNo.Enabled() = False

            ' The bound controls are redrawn so they show the VAT code and any generated
            ' registration just written.
            Dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_SetVehicleType - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' A change of VAT status can switch a type "1" vehicle between VAT codes 1 and 2, so the
    ''' mapping is reapplied.
    ''' </summary>
    Private Sub txtVatStatus2_DmsChanged() Handles txtVatStatus2.DmsChanged
        SetVehicleType()
    End Sub

    ''' <summary>
    ''' Fills the slot from an appraisal picked for this customer, marks it with subvalue 30, and
    ''' locks the fields that came from the appraisal. SetVehicleType then runs, and for types 2, 4
    ''' and 5 it can replace a recalled registration that does not start with "REG". The dialog is
    ''' disposed whether or not OK was chosen.
    ''' </summary>
    Private Sub btnRecallAppraisal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecallAppraisal.Click
        Try
            Dim recallForm As New frmRecallAppraisal(Dms.data("SalesOrder", 1, 0, 0))
            If recallForm.ShowDialog() = DialogResult.OK Then
                Dim idx As Integer
                idx = txtRegNo.Vmc
                Dms.data("SalesOrder", 23, idx, 27) = recallForm.Type
                Dms.data("SalesOrder", 23, idx, 3) = recallForm.RegNo          '   Really this should be a variable 
                Dms.data("SalesOrder", 23, idx, 4) = recallForm.ModelCode      '   but we do not have any variables @ present 
                Dms.data("SalesOrder", 23, idx, 22) = recallForm.RegDate
                Dms.data("SalesOrder", 23, idx, 14) = recallForm.Mileage
                Dms.data("SalesOrder", 23, idx, 15) = recallForm.MotExpiry
                Dms.data("SalesOrder", 23, idx, 25) = recallForm.Colour
                Dms.data("SalesOrder", 23, idx, 28) = recallForm.VatStatus
                Dms.data("SalesOrder", 23, idx, 12) = recallForm.RefurbishmentCost ' work cost
                Dms.data("SalesOrder", 20, idx, 0) = recallForm.TradeValue
                Dms.data("SalesOrder", 23, idx, 20) = recallForm.CustomerPrice
                Dms.data("SalesOrder", 23, idx, 30) = "1"       ' This is a px from an appraisal 

                txtColour.Enabled = False
                txtMileage.Enabled = False
                txtRegDate.Enabled = False
                txtSiv.Enabled = False
                txtVehicle.Enabled = False
                txtMotExpiry.Enabled = False
                txtRegNo.Enabled = False
                _regNoLocked = True

                SetVehicleType()

            End If
            recallForm.Dispose()
            recallForm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_btnRecallAppraisal_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the VAT amount so ConfirmPartExchange works it out again from the new price. When
    ''' there is no trade value yet, it is defaulted to the customer price, which makes field 22
    ''' zero. For example, a price of 6000 and no trade value gives field 20 = 6000 and field 22 =
    ''' 0.
    ''' </summary>
    Private Sub txtCustomerPrice_DmsUpdated() Handles txtCustomerPrice.DmsUpdated

        Try
            Dim pxNo As Integer
            pxNo = txtRegNo.Vmc

            Dms.data("SalesOrder", 24, pxNo, 0) = ""

            If Dms.data("SalesOrder", 20, pxNo, 0) = "" Then
                Dms.data("SalesOrder", 20, pxNo, 0) = Dms.data("SalesOrder", 23, pxNo, 20)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_txtCustomerPrice_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a check for display only: it does not test HpiEnabled, write any record or set
    ''' _hpiCheckDone.
    ''' </summary>
    Private Sub btnProvenanceCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvenanceCheck.Click
        Try
            If txtRegNo.Text = "" Then Exit Sub

            If _hpi.HpiCheck(txtRegNo.Text, "", "0") Then
                _hpi.DisplayHpi(txtRegNo.Text)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_btnProvenanceCheck_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Tests only that the mileage text is non-empty, so any non-blank text passes.
    ''' </summary>
    Private Function CheckMileage() As Boolean
        Try
            If txtMileage.Text = "" Then
                DmsMsgbox("Must enter mileage before getting Valuation", vbExclamation, "Valuation")
                Return False

            End If

            If Not txtMileage.Text = "" Then
                Return True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_CheckMileage - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' When the mileage is blank it returns a completed task without calling the service. Otherwise
    ''' the two service settings from "HpiParam" (read at Load) are passed to GlassesService, and
    ''' the adjusted and trade values are stored in "Glasses" 1 and 2. Any failure is rethrown
    ''' wrapped, so the caller must catch it.
    ''' </summary>
    Public Async Function GetGlassVal() As Task
        If CheckMileage() = False Then Exit Function

        Try
            Dim valService As GlassesService
            valService = New GlassesService(dms.data("HpiParam", 2, 1, 0), dms.data("HpiParam", 2, 2, 0))

            Dim result = Await valService.GetGlassesValuationAsync(txtRegNo.Text, txtMileage.Text)

            dms.data("Glasses", 1, 0, 0) = result.GlassesAdjusted
            dms.data("Glasses", 2, 0, 0) = result.GlassesTrade
        Catch ex As Exception
            ' The original exception is attached as the inner exception.
            Throw New InvalidOperationException("Failed to get glass values", ex)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same two "HpiParam" settings as GetGlassVal. With no Try here, service errors reach
    ''' whoever awaits the task.
    ''' </summary>
    Public Async Function GetCapValuationFromExperian(ByVal mileage As String, ByVal regNo As String) As Task(Of Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.CapVehicleValuationResult)
        Dim valService As Plugins.Master.Experian.Cap.ExperianCapService
        valService = New Plugins.Master.Experian.Cap.ExperianCapService(dms.data("HpiParam", 2, 1, 0), dms.data("HpiParam", 2, 2, 0))

        Return Await valService.GetCapValuationAsync(regNo, mileage)
    End Function

    ''' <summary>
    ''' Sends the registration and mileage to WIN.VEHICLE.VALUATION and converts result fields 1–4
    ''' with CDec, which throws on an empty or non-numeric value. Clean, Average and Below go to
    ''' "Cap" 1–3, matching the column order of tblCapVal. There is no Try here, so exceptions
    ''' surface in btnCapValuation_Click.
    ''' </summary>
    Public Async Function GetCapValuation() As Task

        Dim cap As Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.CapVehicleValuationResult

        Dms.CreateRecordOnly("CapResult")
        Dms.CreateRecordOnly("CapTemp")
        Dms.data("CapTemp", 1, 0, 0) = txtRegNo.Text
        Dms.data("CapTemp", 2, 0, 0) = txtMileage.Text
        Dms.record("CapResult") = Await Dms.CallProgAsync("WIN.VEHICLE.VALUATION", dms.record("CapTemp"))

        cap = New Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.CapVehicleValuationResult() With {
            .Retail = CDec(dms.data("CapResult", 1, 0, 0)),
            .Clean = CDec(dms.data("CapResult", 2, 0, 0)),
            .Average = CDec(dms.data("CapResult", 3, 0, 0)),
            .Below = CDec(dms.data("CapResult", 4, 0, 0))
        }

        dms.data("Cap", 1, 0, 0) = cap.Clean
        dms.data("Cap", 2, 0, 0) = cap.Average
        dms.data("Cap", 3, 0, 0) = cap.Below

    End Function

    ''' <summary>
    ''' Because GetCapValuation is awaited inside the Try, its exceptions are caught here and
    ''' written to diagnostics, and the table is left unchanged. On success, the three "Cap" values
    ''' are added as a new row of tblCapVal.
    ''' </summary>
    Private Async Sub btnCapValuation_Click(sender As Object, e As EventArgs) Handles btnCapValuation.Click
        Try
            If Not CheckMileage() Then Exit Sub
            Await GetCapValuation()

            With tblCapVal
                .Cols = 3
                .ColHeaderDesc(1) = "Clean"
                .ColHeaderDesc(2) = "Average"
                .ColHeaderDesc(3) = "Below Average"

                .ColWidth(1) = 10
                .ColWidth(2) = 10
                .ColWidth(3) = 10
                .resizeTable()

                .ColJustification(1) = HorizontalAlignment.Right
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(3) = HorizontalAlignment.Right

                .AddRow(New String() {dms.data("Cap", 1, 0, 0), dms.data("Cap", 2, 0, 0), dms.data("Cap", 3, 0, 0)}, False, False)
                .Visible = True
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPartExchange_btnCapValuation_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
