' Edits one customer request inside a job card and keeps two copies of that job card in dms
' records. "JobCard" is the working copy that every check box, dialog and text box writes to.
' "JobCardBak" holds the last committed state. Add copies the working card into the backup and
' moves on to the next request. Cancel copies the backup back over the working card, so anything
' entered since the last Add is dropped. _requestNo selects the value position in the multivalued
' fields that every read and write targets, and callers read the result through the JobCard
' property after the form closes.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports PrideRel.DynamicArray

Public Class frmCustomerRequest
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Value position of the current request in the job card's multivalued fields; it is assigned
    ''' only through the SetRequestNo overloads.
    ''' </summary>
    Private _requestNo As Integer
    ''' <summary>
    ''' True only when the form is built with an explicit request number; then Add closes after
    ''' committing, and Cancel adds no default job lines.
    ''' </summary>
    Private ReadOnly _edit As Boolean = False
    ''' <summary>
    ''' True when the job card already held a requirement or instruction at opening (next request
    ''' above 1); Cancel then skips the default job lines.
    ''' </summary>
    Private ReadOnly _exitAfterOnce As Boolean = False
    ''' <summary>
    ''' When True, new requests and default job lines get "4" in field 101. The second constructor
    ''' sets it before SetRequestNo, so the first request gets that value; setting it after
    ''' construction only affects later requests and Cancel.
    ''' </summary>
    Public SalesAppointment As Boolean = False
    ''' <summary>
    ''' When True, Cancel adds no default job lines.
    ''' </summary>
    Public FromComponenet As Boolean = False

    ''' <summary>
    ''' Builds only the designer controls; no JobCard or JobCardBak record, skill list or request
    ''' number is set up here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'This call is required by the Windows Form Designer.
    ' Add any initialization after the InitializeComponent() call
    Public Sub New(ByVal jobCardRecord As PrideRel.DynamicArray)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' set_record below replaces the JobCard record, so the skill number that populateSkills
        ' writes there does not survive; field 27 is set again by the check boxes or the combo.
        populateSkills()

        ' JobCard is edited live, while JobCardBak keeps the committed state that Cancel restores
        ' and Add updates.
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCard", jobCardRecord)
        dms.createrecord("JobCardBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCardBak", jobCardRecord)

        ' Picks the next free request after the existing requirements and instructions, clears the
        ' check boxes and writes field 101 for it.
        SetRequestNo()

        ' An empty job card gives request 1 and False; a job card with one requirement gives
        ' request 2 and True.
        If _requestNo > 1 Then
            _exitAfterOnce = True
        Else
            _exitAfterOnce = False
        End If
    End Sub
    ''' <summary>
    ''' Same as the constructor above, except that SalesAppointment is set before SetRequestNo, so
    ''' field 101 of the first request gets "4".
    ''' </summary>
    Public Sub New(ByVal jobCardRecord As PrideRel.DynamicArray, ByVal salesAppt As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        populateSkills()

        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCard", jobCardRecord)
        dms.createrecord("JobCardBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCardBak", jobCardRecord)
        SalesAppointment = salesAppt

        SetRequestNo()

        If _requestNo > 1 Then
            _exitAfterOnce = True
        Else
            _exitAfterOnce = False
        End If
    End Sub

    ''' <summary>
    ''' Opens an existing request for editing and fills the instruction table from it;
    ''' _exitAfterOnce keeps its False default.
    ''' </summary>
    Public Sub New(ByVal jobCardRecord As PrideRel.DynamicArray, ByVal request As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        populateSkills()

        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCard", jobCardRecord)
        dms.createrecord("JobCardBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateEmpty)
        dms.set_record("JobCardBak", jobCardRecord)

        ' This overload binds the controls and clears the check boxes but writes nothing to field
        ' 101, so the request keeps its stored value.
        SetRequestNo(request)

        PopulateData()

        _edit = True
    End Sub

    ''' <summary>
    ''' Fills the skill combo from values of field 1 that the WIN.WORKS.GET.JOBTYPES program returns
    ''' for an empty temp record, then preselects the 1-based default from PARAMETERS DEFAULT.SKILL
    ''' or the first entry.
    ''' </summary>
    Private Sub populateSkills()
        dms.CreateRecordOnly("temp")
        dms.CreateRecordOnly("result")
        dms.set_record("result", dms.CallProg("WIN.WORKS.GET.JOBTYPES", dms.get_record("temp")))
        ' With no job types returned the loop runs zero times.
        For rowCount As Integer = 1 To dms.get_Dcount("result", 1, 0)
            skill_combo1.Items.Add(dms.get_data("result", 1, rowCount, 0))
        Next

        dms.createrecord("DefaultSkill", "PARAMETERS", "DEFAULT.SKILL", clsDmsData.ReadAction.LockForUpdate)
        If dms.get_data("DefaultSkill", 1, 0, 0) <> "" Then
            skill_combo1.SelectedIndex = dms.get_data("DefaultSkill", 1, 0, 0) - 1
        Else
            skill_combo1.SelectedIndex = 0
        End If

        ' The combo index is 0-based while field 27 holds the 1-based skill number.
        dms.set_data("JobCard", 27, _requestNo, 0, skill_combo1.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Load runs after the constructor, so the Bodyshop licence can show the bodyshop box even
    ''' where SetRequestNo hid it for a request other than 1; chkBodyShop_CheckedChanged still acts
    ''' only on request 1.
    ''' </summary>
    Private Sub frmCustomerRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If dmsuser.HasLicence("Renault") Then
                btnFranchiseSpecific.Text = "Renault MCS"
                btnFranchiseSpecific.Visible = True
                btnFranchiseSpecific.Enabled = True
            End If
            If dmsuser.HasLicence("Bodyshop") Then
                chkBodyShop.Visible = True
            End If

            txtRequirement.EnableAIButton()
            txtRequirement.AIPrompt = "Can you rewrite the following in a professional manner"
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_frmCustomerRequest_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtRequirement.Focus()
    End Sub

    ''' <summary>
    ''' Returns True, after a message, when the requirement text is empty while either the
    ''' customer-request or the diagnosis box is ticked; btnAdd_Click then does nothing.
    ''' </summary>
    Private Function isCustomerRequest() As Boolean
        If txtRequirement.Text = "" And (chkAsCustomerRequest.Checked Or chkDiagnosis.Checked) Then
            DmsMsgbox("The Request requires A requirment", MsgBoxStyle.OkOnly, Nothing)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Commits the current request to JobCardBak, then either closes (edit mode) or moves the form
    ''' to the next request.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not isCustomerRequest() Then
            Try
                ' An empty field 7 at this request means neither a check box nor the operation
                ' dialogs have recorded an instruction.
                If dms.get_data("Jobcard", 7, _requestNo, 0) = "" Then
                    DmsMsgbox("Please ensure that at least one instruction has been added", MsgBoxStyle.Exclamation, "Customer Request")
                    Exit Sub
                End If
                ' The backup is updated before the diagnosis prompt, so answering No there still
                ' keeps this request if Cancel is pressed later.
                dms.set_record("JobCardBak", dms.get_record("JobCard"))
                ' In edit mode only the one request is handled, so the form closes once it is
                ' committed.
                If _edit Then
                    Me.Close()
                    Exit Sub
                End If

                ' txtDiagnosisTime is visible only while the diagnosis box is ticked, so only
                ' diagnosis requests with an empty field 9 trigger this prompt.
                If txtDiagnosisTime.Visible And dms.get_data("JobCard", 9, _requestNo, 0) = "" Then
                    If DmsMsgbox("No diagnostic time entered - continue ?", MsgBoxStyle.YesNo, "Diagnostics") = MsgBoxResult.No Then Exit Sub
                End If
                ' Moves on to a new request: once request 1 has a requirement, the count is 1 and
                ' the form switches to request 2 with an empty table.
                SetRequestNo()
                PopulateData()

                ' Redraws the bound controls after SetRequestNo has changed their Vmc.
                dms.RefreshControls()
                txtRequirement.Focus()
                ' SetRequestNo leaves these three boxes alone, so they are reset here; unticking
                ' PMI or VOSA fires its handler, which writes "0" to field 198 of the new request.
                chkPmi.CheckState = CheckState.Unchecked
                vosa.CheckState = CheckState.Unchecked
                chkBodyShop.CheckState = CheckState.Unchecked

            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ticking Service unticks MOT and sets the requirement text; unticking Service leaves the text
    ''' unchanged.
    ''' </summary>
    Private Sub chkService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkService.CheckedChanged
        Try
            If chkService.Checked Then
                chkMot.Checked = False
                dms.set_data("JobCard", 5, _requestNo, 0, "Due for Service")
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkService_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking MOT sets the requirement text and opens the add-operation dialog on its MOT page for
    ''' this request.
    ''' </summary>
    Private Sub chkMot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMot.CheckedChanged
        If chkMot.Checked Then
            Try
                chkService.Checked = False
                dms.set_data("JobCard", 5, _requestNo, 0, "Due for MOT")

                Dim oForm As New frmAddOperation(dms.get_record("JobCard"), _requestNo)
                oForm.DefaultPageRef = "MOT"
                oForm.ShowDialog()
                ' The dialog's job card replaces the working copy however the dialog was closed.
                dms.set_record("JobCard", oForm.Jobcard)
                Try
                    oForm.Dispose()
                    oForm = Nothing

                Catch
                End Try

                PopulateData()

            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkMot_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ticking diagnosis shows the diagnosis controls and writes a single "Investigate &amp;
    ''' Report" instruction for this request; unticking hides them and clears the instruction
    ''' fields.
    ''' </summary>
    Private Sub chkDiagnosis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDiagnosis.CheckedChanged
        If chkDiagnosis.Checked Then
            Try
                txtDiagnosisTime.Visible = True
                lblDiagnosis.Visible = True
                txtDiagnosisTime.Focus()
                btnDiagnosticNotes.Visible = True
                DmsLabel2.Visible = True
                skill_combo1.Visible = True

                dms.set_data("JobCard", 7, _requestNo, 0, "N")
                dms.set_data("JobCard", 8, _requestNo, 0, "Investigate & Report")
                dms.set_data("JobCard", 9, _requestNo, 0, "")
                dms.set_data("JobCard", 27, _requestNo, 0, skill_combo1.SelectedIndex + 1)
                dms.set_data("JobCard", 55, _requestNo, 0, "1")
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                ' The customer-request box uses the same fields, so unticking diagnosis also
                ' clears values that box wrote.
                txtDiagnosisTime.Visible = False
                lblDiagnosis.Visible = False
                btnDiagnosticNotes.Visible = False
                DmsLabel2.Visible = False
                ' The skill combo stays visible while the customer-request box still needs it.
                If chkAsCustomerRequest.Checked = False Then
                    skill_combo1.Visible = False
                End If

                dms.set_data("JobCard", 7, _requestNo, 0, "")
                dms.set_data("JobCard", 8, _requestNo, 0, "")
                dms.set_data("JobCard", 9, _requestNo, 0, "")
                dms.set_data("JobCard", 10, _requestNo, 0, "")
                dms.set_data("JobCard", 27, _requestNo, 0, "")
                dms.set_data("JobCard", 11, _requestNo, 0, "")
                dms.set_data("JobCard", 12, _requestNo, 0, "")
                dms.set_data("JobCard", 55, _requestNo, 0, "")
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If

        ' Manual operations are possible only while neither box is ticked;
        ' chkAsCustomerRequest_CheckedChanged repeats this block.
        If chkAsCustomerRequest.Checked = False And chkDiagnosis.Checked = False Then
            Try
                tblInstructions.Enabled = True
                btnAddOperation.Visible = True
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                tblInstructions.Enabled = False
                btnAddOperation.Visible = False
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' After Add it returns the committed working copy; after Cancel it returns the restored
    ''' backup, including any default job lines.
    ''' </summary>
    Public ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            Return dms.get_record("JobCard")
        End Get
    End Property
    ''' <summary>
    ''' Opens the add-operation dialog for this request, then takes its job card back and redraws
    ''' the table.
    ''' </summary>
    Private Sub btnAddOperation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddOperation.Click
        Try
            Dim oForm As New frmAddOperation(dms.get_record("JobCard"), _requestNo)
            ' When Service is ticked, the dialog opens on its Service page.
            If chkService.Checked Then oForm.DefaultPageRef = "Service"
            oForm.ShowDialog()

            dms.set_record("JobCard", oForm.Jobcard)
            Try
                oForm.Dispose()
                oForm = Nothing

            Catch
            End Try

            PopulateData()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_btnAddOperation_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the instruction table with five columns from subvalues 1 to n of the current
    ''' request.
    ''' </summary>
    Private Sub PopulateData()
        ' A count of zero leaves only the header row.
        Dim nRecordCount As Integer = dms.get_Dcount("JobCard", 7, _requestNo)
        With tblInstructions

            Try
                .ClearTable()
                .Cols = 5
                .set_ColHeaderDesc(1, "T")
                .set_ColWidth(1, 4)
                .set_ColHeaderDesc(2, "Description")
                .set_ColWidth(2, 20)
                .set_ColHeaderDesc(3, "Time")
                .set_ColJustification(3, HorizontalAlignment.Right)
                .set_ColWidth(3, 6)
                .set_ColHeaderDesc(4, "Set Price")
                .set_ColJustification(4, HorizontalAlignment.Right)
                .set_ColWidth(4, 8)
                .set_ColHeaderDesc(5, "Menu")
                .set_ColJustification(5, HorizontalAlignment.Right)
                .set_ColWidth(5, 8)
                .resizeTable()

            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_PopulateData - Error: " & ex.Message, Nothing)
            End Try

            Try
                For x As Integer = 1 To nRecordCount
                    ' Column order differs from field order: Set Price reads field 11 and Menu
                    ' reads field 10.
                    .AddRow(New String() {dms.get_data("Jobcard", 7, _requestNo, x), dms.get_data("Jobcard", 8, _requestNo, x), dms.get_datamr2("Jobcard", 9, _requestNo, x), dms.get_datamr2("JobCard", 11, _requestNo, x), dms.get_datamr2("JobCard", 10, _requestNo, x)}, False, False)
                Next
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_PopulateData - Error: " & ex.Message, Nothing)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Discards uncommitted edits by restoring JobCardBak. On the first opening it first appends
    ''' the branch's default job lines to the backup.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Default job lines are added here only on the first opening for this job card and when the
        ' dialog was not opened from a component.
        If Not FromComponenet AndAlso Not _exitAfterOnce AndAlso Not _edit Then
            'Check for Default components here
            dms.createrecord("DefJobLines", "PARAMETERS", "DEFAULT.JOB.LINES." & CStr(dmsuser.BranchNo), clsDmsData.ReadAction.LockForUpdate)
            ' Defaults apply only when the branch's DEFAULT.JOB.LINES record has a first line in
            ' field 5.
            If dms.get_data("DefJobLines", 5, 1, 0) <> "" Then
                ' New lines go after the existing ones: with 2 lines in the backup and 3 defaults,
                ' positions 3, 4 and 5 are written.
                Dim nJobCardLines As Integer = dms.get_Dcount("JobCardBak", 5, 0)
                ' With zero existing lines CheckIsItWarranty returns False, so an empty job card
                ' gets no default lines.
                If CheckIsItWarranty(nJobCardLines) Then

                    For n As Integer = 1 To dms.get_Dcount("DefJobLines", 5, 0)
                        dms.set_data("JobCardBak", 5, nJobCardLines + n, 0, dms.get_data("DefJobLines", 5, n, 0))
                        dms.set_data("JobCardBak", 7, nJobCardLines + n, 0, dms.get_data("DefJobLines", 7, n, 0))
                        dms.set_data("JobCardBak", 8, nJobCardLines + n, 0, dms.get_data("DefJobLines", 8, n, 0))
                        dms.set_data("JobCardBak", 9, nJobCardLines + n, 0, dms.get_data("DefJobLines", 9, n, 0))
                        dms.set_data("JobCardBak", 11, nJobCardLines + n, 0, dms.get_data("DefJobLines", 11, n, 0))
                        dms.set_data("JobCardBak", 27, nJobCardLines + n, 0, dms.get_data("DefJobLines", 27, n, 0))
                        ' Outside sales appointments, field 101 of the default lines is left
                        ' unset.
                        If SalesAppointment Then
                            dms.set_data("JobCardBak", 101, nJobCardLines + n, 0, "4")
                        End If
                    Next

                End If
            End If
        End If
        ' Restores the backup, whether or not lines were appended.
        dms.set_record("JobCard", dms.get_record("JobCardBak"))
        Me.Close()
    End Sub

    Private Function CheckIsItWarranty(ByVal numRec As Integer) As Boolean
        For x As Integer = 1 To numRec
            If dms.get_data("JobCardBak", 101, x, 0) <> "2" Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Ticking the box turns the requirement itself into the instruction; txtRequirement_DmsUpdated
    ''' keeps field 8 in step with later edits to field 5.
    ''' </summary>
    Private Sub chkAsCustomerRequest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAsCustomerRequest.CheckedChanged
        If chkAsCustomerRequest.Checked Then
            Try
                txtTimeAllowed.Visible = True
                lblTimeAllowed.Visible = True
                txtTimeAllowed.Focus()
                DmsLabel2.Visible = True
                skill_combo1.Visible = True

                dms.set_data("JobCard", 7, _requestNo, 0, "N")
                ' A requirement such as "Noise from front" becomes the instruction description
                ' "Noise from front".
                dms.set_data("JobCard", 8, _requestNo, 0, dms.get_data("JobCard", 5, _requestNo, 0))
                dms.set_data("JobCard", 9, _requestNo, 0, "")
                dms.set_data("JobCard", 10, _requestNo, 0, "")
                dms.set_data("JobCard", 11, _requestNo, 0, "")
                dms.set_data("JobCard", 12, _requestNo, 0, "")
                dms.set_data("JobCard", 27, _requestNo, 0, skill_combo1.SelectedIndex + 1)
                dms.set_data("JobCard", 55, _requestNo, 0, "1")
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            ' Unticking clears the same instruction fields that the diagnosis box writes.
            Try
                txtTimeAllowed.Visible = False
                lblTimeAllowed.Visible = False

                dms.set_data("JobCard", 7, _requestNo, 0, "")
                dms.set_data("JobCard", 8, _requestNo, 0, "")
                dms.set_data("JobCard", 9, _requestNo, 0, "")
                dms.set_data("JobCard", 10, _requestNo, 0, "")
                dms.set_data("JobCard", 11, _requestNo, 0, "")
                dms.set_data("JobCard", 12, _requestNo, 0, "")
                dms.set_data("JobCard", 27, _requestNo, 0, "")
                dms.set_data("JobCard", 55, _requestNo, 0, "")
                DmsLabel2.Visible = False
                If chkDiagnosis.Checked = False Then
                    skill_combo1.Visible = False
                End If
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If

        If chkAsCustomerRequest.Checked = False And chkDiagnosis.Checked = False Then
            Try
                tblInstructions.Enabled = True
                btnAddOperation.Visible = True
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                tblInstructions.Enabled = False
                btnAddOperation.Visible = False
            Catch ex As Exception
                MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Picks the next request number, binds the controls to it, and marks it in field 101.
    ''' </summary>
    Private Sub SetRequestNo()
        ' The next request goes after the last requirement or instruction. For example, 2
        ' requirements give request 3.
        _requestNo = Math.Max(dms.get_Dcount("JobCard", 5, 0), dms.get_Dcount("JobCard", 7, 0)) + 1
        ' Rebinds the controls and resets the check boxes for the new number.
        SetRequestNo(_requestNo)
        Try
            ' Field 35 at value 0 equal to "1", or a sales appointment, gives "4"; otherwise "1".
            If dms.get_data("JobCard", 35, 0, 0) = "1" Or SalesAppointment Then
                dms.set_data("JobCard", 101, _requestNo, 0, "4")
            Else
                dms.set_data("JobCard", 101, _requestNo, 0, "1")
            End If

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_SetRequestNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Binds every request-specific text box to the given value position and resets the request
    ''' check boxes.
    ''' </summary>
    Private Sub SetRequestNo(ByVal Request As Integer)
        Try
            _requestNo = Request
            txtRequirement.Vmc = Request
            txtChargeableto.Vmc = Request
            txtDiagnosisTime.Vmc = Request
            txtTimeAllowed.Vmc = Request
            txtOrderParts.Vmc = Request

            ' _requestNo is assigned first, so the handlers fired by these unticks clear fields of
            ' the new request and not the previous one; boxes that are already unticked fire
            ' nothing.
            chkAsCustomerRequest.Checked = False
            chkDiagnosis.Checked = False
            If chkMot.Checked Then chkMot.Checked = False
            If chkService.Checked Then chkService.Checked = False
            Me.Text = "Customer Request No. " & Request

            ' Hides the bodyshop box for any later request; it is never shown again here for
            ' request 1.
            If _requestNo <> 1 Then chkBodyShop.Visible = False
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_SetRequestNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the add-operation dialog with an extra argument of 1, then takes its job card back and
    ''' redraws the table.
    ''' </summary>
    Private Sub btnDiagnosticNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiagnosticNotes.Click
        Try
            Dim oForm As New frmAddOperation(dms.get_record("JobCard"), _requestNo, 1)
            oForm.ShowDialog()

            dms.set_record("JobCard", oForm.Jobcard)
            Try
                oForm.Dispose()
                oForm = Nothing

            Catch
            End Try

            PopulateData()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_btnDiagnosticNotes_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnServiceHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServiceHistory.Click
        Try
            ' Passes values 0 of fields 1 and 2 of the job card to the service-history viewer.
            Global.PrilaTec.JobCard.viewServiceHistory(dms.get_data("JobCard", 1, 0, 0), dms.get_data("JobCard", 2, 0, 0))
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_btnServiceHistory_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtDiagnosisTime_DmsUpdated() Handles txtDiagnosisTime.DmsUpdated

    End Sub

    ''' <summary>
    ''' Rechecks the Renault licence before opening the symptom dialog, then replaces the working
    ''' copy with the dialog's job card.
    ''' </summary>
    Private Sub btnFranchiseSpecific_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFranchiseSpecific.Click
        Try
            If dmsuser.HasLicence("Renault") Then
                Dim oform As New DmsManufacturerInterfaces.frmRenaultJobSymptomInformation(dms.get_record("JobCard"), _requestNo)

                oform.ShowDialog()
                dms.set_record("JobCard", oform.JobCard)

                Try
                    oform.Dispose()
                    oform = Nothing
                Catch
                End Try

            End If

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_btnFranchiseSpecific_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on request 1. When the bodyshop dialog returns OK, its job card is taken, the
    ''' request is written as a bodyshop estimate, and the form closes.
    ''' </summary>
    Private Sub chkBodyShop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBodyShop.CheckedChanged
        Try
            If chkBodyShop.Checked And _requestNo = 1 Then
                Dim oForm As New frmBodyshop(dms.get_record("JobCard"))

                If oForm.ShowDialog = DialogResult.OK Then
                    dms.set_record("JobCard", oForm.Jobcard)
                    dms.set_data("JobCard", 5, _requestNo, 0, "Bodyshop Estimate")
                    dms.set_data("JobCard", 7, _requestNo, 0, "N")
                    ' An existing description is kept; only an empty one gets the default text.
                    If dms.get_data("JobCard", 8, _requestNo, 0) = "" Then dms.set_data("JobCard", 8, _requestNo, 0, "Bodyshop Estimate")
                    ' The time is the sum of field 166; values 1.5 and 2 give "3.5".
                    dms.set_data("JobCard", 9, _requestNo, 0, CStr(dms.get_sumdata("JobCard", 166, 0, 0)))
                    dms.set_data("JobCard", 55, _requestNo, 0, CStr(1))
                    dms.set_data("JobCard", 101, _requestNo, 0, CStr(5))
                    dms.set_data("JobCard", 34, _requestNo, 0, CStr(1))
                    Try
                        oForm.Dispose()
                        oForm = Nothing
                    Catch
                    End Try
                    ' Closes without going through Add or Cancel, so JobCardBak is not updated and
                    ' JobCard holds these writes.
                    Me.Close()
                End If
                ' Runs on both paths; the empty Catch absorbs any error raised here.
                Try
                    oForm.Dispose()
                    oForm = Nothing
                Catch

                End Try
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkBodyShop_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the requirement text changes and checks that text against the ticked category
    ''' boxes.
    ''' </summary>
    Private Sub txtRequirement_DmsUpdated() Handles txtRequirement.DmsUpdated
        Try
            If chkService.Checked Then
                ' With Service ticked, typing "Brakes" triggers the prompt: No restores "Due for
                ' Service", Yes unticks Service.
                If dms.get_data("JobCard", 5, _requestNo, 0).StartsWith("Due for Service") = False Then
                    If DmsMsgbox("Confirm that this is not a SERVICE for follow-up purposes?", MsgBoxStyle.YesNo, "Not a Service") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, _requestNo, 0, "Due for Service")
                    Else
                        chkService.Checked = False
                    End If
                End If
            End If

            If chkMot.Checked Then
                If dms.get_data("JobCard", 5, _requestNo, 0).StartsWith("Due for MOT") = False Then
                    If DmsMsgbox("Confirm that this is not an MOT for follow-up purposes?", MsgBoxStyle.YesNo, "Not an MOT") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, _requestNo, 0, "Due for MOT")
                    Else
                        chkMot.Checked = False
                    End If
                End If
            End If
            If chkBodyShop.Checked Then
                If dms.get_data("JobCard", 5, _requestNo, 0).StartsWith("Bodyshop Estimate") = False Then
                    If DmsMsgbox("Confirm that this is not a Bodyshop Jobs for billing purposes?", MsgBoxStyle.YesNo, "Not a Bodyshop job") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, _requestNo, 0, "Bodyshop Estimate")
                    Else
                        chkBodyShop.Checked = False
                    End If
                End If
            End If

            ' Keeps the mirrored description equal to the requirement text.
            If chkAsCustomerRequest.Checked Then
                dms.set_data("Jobcard", 8, _requestNo, 0, dms.get_data("Jobcard", 5, _requestNo, 0))
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_txtRequirement_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking sets the requirement text and field 198 to "1"; unticking writes "0".
    ''' </summary>
    Private Sub chkPmi_CheckedChanged(sender As Object, e As EventArgs) Handles chkPmi.CheckedChanged
        Try
            If chkPmi.Checked Then
                dms.set_data("JobCard", 5, _requestNo, 0, "PMI Required")

                dms.set_data("JobCard", 198, _requestNo, 0, "1")
            Else
                dms.set_data("JobCard", 198, _requestNo, 0, "0")
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkPmi_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerRequest_FormLoaded() Handles Me.FormLoaded

    End Sub

    ''' <summary>
    ''' Shares field 198 with PMI, so unticking either box writes "0" even while the other is still
    ''' ticked.
    ''' </summary>
    Private Sub vosa_CheckedChanged(sender As Object, e As EventArgs) Handles vosa.CheckedChanged
        Try
            If vosa.Checked Then
                dms.set_data("JobCard", 5, _requestNo, 0, "VOSA Safety Inspection Required")

                dms.set_data("JobCard", 198, _requestNo, 0, "1")
            Else
                dms.set_data("JobCard", 198, _requestNo, 0, "0")
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmCustomerRequest.vb_chkPmi_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLabel2_Click(sender As Object, e As EventArgs) Handles DmsLabel2.Click

    End Sub

    ''' <summary>
    ''' Keeps field 27 in step with the combo as a 1-based number.
    ''' </summary>
    Private Sub skill_combo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles skill_combo1.SelectedIndexChanged
        dms.set_data("JobCard", 27, _requestNo, 0, skill_combo1.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Selecting a row deletes that instruction from every instruction field of this request;
    ''' CurrentSelectedRow is 0-based, so selecting the third row removes subvalue 3.
    ''' </summary>
    Private Sub tblInstructions_RowSelected(RowNo As Integer) Handles tblInstructions.RowSelected
        dms.Delete("JobCard", 7, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 8, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 9, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 10, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 11, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 12, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 27, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        dms.Delete("JobCard", 55, _requestNo, tblInstructions.CurrentSelectedRow + 1)
        ' The table row is removed after the data, so the table matches the job card.
        tblInstructions.DeleteRow(RowNo)
        tblInstructions.Refresh()
    End Sub
End Class
