' Tablet dialog for adding or editing one customer request on a job card held as a multivalue
' record. Every JobCard field is indexed by request number, with subvalue 0 holding the request's
' own values and subvalues 1 upward holding its instruction rows. The constructors load the
' caller's record into two working copies, JobCard and JobCardBak, and then pick the request
' number. Checkbox handlers and child dialogs write into JobCard, and PopulateData redraws the
' instruction table from it. Add copies JobCard over JobCardBak to commit and Cancel copies
' JobCardBak back, so the caller reads the result through the JobCard property after the form
' closes.
Imports TalvoTia
Imports DorleVo
Imports PrideRel
Imports DmsManufacturerInterfaces

Public Class frmCustomerRequestTablet
    Inherits TalvoTia.frmDmsBaseTouch

    ''' <summary>
    ''' Value index of the request being edited; every get_data and set_data call on this form
    ''' passes it as the second index, so it must be set before any field is written.
    ''' </summary>
    Dim RequestNo As Integer
    ''' <summary>
    ''' True only when the form was opened on an existing request; Add then closes instead of moving
    ''' on to a new request.
    ''' </summary>
    ReadOnly _Edit As Boolean = False
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Set by the one-argument record constructor when the card already holds earlier requests, so
    ''' Add closes after a single request instead of looping.
    ''' </summary>
    ReadOnly ExitAfterOnce As Boolean = False
    ''' <summary>
    ''' Read only by the parameterless SetRequestNo; the record constructor calls that before a
    ''' caller can set this field, so it takes effect only for requests started later by Add.
    ''' </summary>
    Public SalesAppointment As Boolean = False

    ''' <summary>
    ''' Empty form with a fresh data object and user; no JobCard record is created here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        dms = New clsDmsData

        dmsuser = New DmsObjects.User(False)
    End Sub

    Public Sub New(JobCardRecord As DynamicArray)
        InitializeComponent()
        dms = New clsDmsData
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateOnly)      'Just to set up the correct record delimeter for the jobcard eg. - Multivalue fields in the JOBCARD parameter are delimited by ^M character
        dms.set_record("JobCard", JobCardRecord)
        dms.createrecord("JobCardBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateOnly)      'Just to set up the correct record delimeter.
        dms.set_record("JobCardBak", JobCardRecord)
        ' A card with nothing on it yields request 1 and lets the user add several requests in a
        ' row; any higher number means earlier requests exist, so the form closes after one.
        Call SetRequestNo()
        If RequestNo > 1 Then
            ExitAfterOnce = True
        Else
            ExitAfterOnce = False
        End If
    End Sub

    ''' <summary>
    ''' Edit mode: the caller names the request to reopen, and its existing instruction rows are
    ''' drawn straight away.
    ''' </summary>
    Public Sub New(JobCardRecord As DynamicArray, Request As Integer)
        InitializeComponent()
        dms = New clsDmsData
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateOnly)      'Just to set up the correct record delimeter for the jobcard in JobCardBak eg. - Multivalue fields in the JOBCARD parameter are delimited by ^M character
        dms.set_record("JobCard", JobCardRecord)
        dms.createrecord("JobCardBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateOnly)      'Just to set up the correct record delimeter for the jobcard eg. - Multivalue fields in the JOBCARD parameter are delimited by ^M character
        dms.set_record("JobCardBak", JobCardRecord)
        ' The overload only switches the form to this request number without touching the job card
        ' fields.
        Call SetRequestNo(Request)
        PopulateData()
        _Edit = True
    End Sub

#Region " Form functions"

    ''' <summary>
    ''' Licence checks decide whether the franchise button and the bodyshop checkbox appear at all.
    ''' </summary>
    Private Sub frmCustomerRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If dmsuser.HasLicence("Renault") Then       'Add the Renault MCS screens to the JobCard...
                btnFranchiseSpecific.Text = "Renault MCS"
                btnFranchiseSpecific.Visible = True
                btnFranchiseSpecific.Enabled = True
            End If
            If dmsuser.HasLicence("Bodyshop") Then
                chkBodyShop.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_frmCustomerRequest_Load" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox1_Load(sender As Object, e As EventArgs)
        txtRequirement.Focus()
    End Sub

#End Region

#Region "OK Button functions"

    ''' <summary>
    ''' Commits the current request and either closes or starts the next one.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' Only subvalue 0 of field 7 is tested; the diagnosis, as-requested and bodyshop paths
            ' each set it to N, which satisfies the check.
            If dms.get_data("Jobcard", 7, RequestNo, 0) = "" Then        'Check that some work has been added
                clsDmsData.DmsMsgbox("Please ensure that at least one instruction has been added", MsgBoxStyle.Exclamation, "Customer Request")
                Exit Sub
            End If
            ' Taking the new snapshot here means a later Cancel undoes only the work done after
            ' this Add.
            dms.set_record("JobCardBak", dms.get_record("JobCard"))
            If _Edit = True Then
                Me.Close()
            ElseIf ExitAfterOnce = True Then
                Me.Close()
            Else
                ' Recomputes the next free request number from the counts now on the card; for
                ' example, after request 1 is filled the next is 2.
                SetRequestNo()
                Call PopulateData()
                dms.RefreshControls()
                txtRequirement.Focus()
                ' Clearing these boxes runs their handlers against the new RequestNo, so the PMI
                ' and VOSA handlers write 0 to field 198.
                chkPmi.CheckState = CheckState.Unchecked
                vosa.CheckState = CheckState.Unchecked
                chkBodyShop.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Marks the request as a diagnosis job by filling its subvalue 0 fields, and clears the same
    ''' fields when unticked.
    ''' </summary>
    Private Sub chkDiagnosis_CheckedChanged(sender As Object, e As EventArgs) Handles chkDiagnosis.CheckedChanged
        If chkDiagnosis.Checked = True Then
            Try
                txtDiagnosisTime.Visible = True
                LblDiagnosis.Visible = True
                txtDiagnosisTime.Focus()
                btnDiagnosticNotes.Visible = True

                ' The N in field 7 is also what lets Add accept the request without any
                ' instruction rows.
                dms.set_data("JobCard", 7, RequestNo, 0, "N")
                dms.set_data("JobCard", 8, RequestNo, 0, "Investigate & Report")
                dms.set_data("JobCard", 9, RequestNo, 0, "")
                dms.set_data("JobCard", 55, RequestNo, 0, "1")
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                txtDiagnosisTime.Visible = False
                LblDiagnosis.Visible = False
                btnDiagnosticNotes.Visible = False
                ' Unticking blanks fields 10 to 12 as well, which ticking leaves alone.
                dms.set_data("JobCard", 7, RequestNo, 0, "")
                dms.set_data("JobCard", 8, RequestNo, 0, "")
                dms.set_data("JobCard", 9, RequestNo, 0, "")
                dms.set_data("JobCard", 10, RequestNo, 0, "")
                dms.set_data("JobCard", 11, RequestNo, 0, "")
                dms.set_data("JobCard", 12, RequestNo, 0, "")
                dms.set_data("JobCard", 55, RequestNo, 0, "")
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
        ' Manual operations are allowed only while neither the as-requested nor the diagnosis box
        ' is ticked; chkAsCustomerRequest_CheckedChanged runs the same block.
        If chkAsCustomerRequest.Checked = False And chkDiagnosis.Checked = False Then
            Try
                tblInstructions.Enabled = True
                btnAddOperation.Visible = True
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                tblInstructions.Enabled = False
                btnAddOperation.Visible = False
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkDiagnosis_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Live record, not the snapshot, so after Cancel it returns the restored JobCardBak contents.
    ''' </summary>
    Public ReadOnly Property JobCard() As DynamicArray
        Get
            Return dms.get_record("JobCard")
        End Get
    End Property

    ''' <summary>
    ''' Opens the operation picker on this request and takes its record back however the dialog was
    ''' closed.
    ''' </summary>
    Private Sub btnAddOperation_Click(sender As Object, e As EventArgs) Handles btnAddOperation.Click

        Try
            Using AddOperation As New frmAddOperationTablet(dms.get_record("JobCard"), RequestNo)
                If chkService.Checked Then
                    AddOperation.DefaultPage("Service")
                End If
                AddOperation.ShowDialog()
                ' The child works on its own copy of the record, so its changes exist here only
                ' after this assignment.
                dms.set_record("JobCard", AddOperation.Jobcard)
            End Using
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_btnAddOperation_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the instruction table from subvalues 1 to Dcount of this request; subvalue 0 is
    ''' never shown as a row.
    ''' </summary>
    Private Sub PopulateData()
        Dim i As Integer
        Dim Dcount As Integer

        ' A count of 0 leaves the table with headers only.
        Dcount = dms.get_Dcount("JobCard", 7, RequestNo)

        With tblInstructions   'table name - controls current cell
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
                WriteDiagnostics("frmCustomerRequest.vb_PopulateData - Error: " & ex.Message, Nothing)
            End Try
            ' A separate Try keeps a header failure from stopping the rows being added.
            Try
                For i = 1 To Dcount
                    ' Column 4 (Set Price) reads field 11 and column 5 (Menu) reads field 10, so
                    ' the column order is not the field order.
                    .AddRow(New String() {dms.get_data("Jobcard", 7, RequestNo, i), dms.get_data("Jobcard", 8, RequestNo, i), dms.get_datamr2("Jobcard", 9, RequestNo, i), dms.get_datamr2("JobCard", 11, RequestNo, i), dms.get_datamr2("JobCard", 10, RequestNo, i)}, False, False)
                Next i
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_PopulateData - Error: " & ex.Message, Nothing)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Restores the record as it was at construction or at the last Add, discarding child dialog
    ''' and checkbox changes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        dms.set_record("JobCard", dms.get_record("JobCardBak"))
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns the request into a single job whose description is the customer's requirement text.
    ''' </summary>
    Private Sub chkAsCustomerRequest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAsCustomerRequest.CheckedChanged
        If chkAsCustomerRequest.Checked = True Then
            Try
                lblTimeAllowed.Visible = True
                txtTimeAllowed.Visible = True
                txtTimeAllowed.Focus()
                dms.set_data("JobCard", 7, RequestNo, 0, "N")
                ' Field 8 copies field 5 at this moment; txtRequirement_DmsUpdated repeats the
                ' copy whenever the text changes while this box is ticked.
                dms.set_data("JobCard", 8, RequestNo, 0, dms.get_data("JobCard", 5, RequestNo, 0))
                dms.set_data("JobCard", 9, RequestNo, 0, "")
                dms.set_data("JobCard", 10, RequestNo, 0, "")
                dms.set_data("JobCard", 11, RequestNo, 0, "")
                dms.set_data("JobCard", 12, RequestNo, 0, "")
                dms.set_data("JobCard", 27, RequestNo, 0, "")
                dms.set_data("JobCard", 55, RequestNo, 0, "1")      'This is to determine the 'Guide price' in the Set Menu price screen.
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                lblTimeAllowed.Visible = False
                txtTimeAllowed.Visible = False
                ' Unticking blanks field 8 and every other field the tick set.
                dms.set_data("JobCard", 7, RequestNo, 0, "")
                dms.set_data("JobCard", 8, RequestNo, 0, "")
                dms.set_data("JobCard", 9, RequestNo, 0, "")
                dms.set_data("JobCard", 10, RequestNo, 0, "")
                dms.set_data("JobCard", 11, RequestNo, 0, "")
                dms.set_data("JobCard", 12, RequestNo, 0, "")
                dms.set_data("JobCard", 27, RequestNo, 0, "")
                dms.set_data("JobCard", 55, RequestNo, 0, "")
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
        If chkAsCustomerRequest.Checked = False And chkDiagnosis.Checked = False Then
            Try
                tblInstructions.Enabled = True
                btnAddOperation.Visible = True
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        Else
            Try
                tblInstructions.Enabled = False
                btnAddOperation.Visible = False
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkAsCustomerRequest_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Starts a new request after the ones already on the card and applies the request spec rules.
    ''' </summary>
    Private Sub SetRequestNo()
        ' The next request is one past the number of requirement or instruction values. For
        ' example, a card with 2 requirements gives request 3.
        RequestNo = Math.Max(dms.get_Dcount("JobCard", 5, 0), dms.get_Dcount("JobCard", 7, 0)) + 1
        ' The overload resets the checkboxes; because it sets RequestNo first, any handlers fired
        ' by those resets clear fields of the new request, not the previous one.
        SetRequestNo(RequestNo)
        'check to see if this is a dut as we need to change the voidrequest to 4'
        If dms.get_data("JobCard", 35, 0, 0) = "1" Then
            Try
                ' Applies when header field 35 is 1; it marks the new request with 4 in field 101.
                dms.set_data("JobCard", 101, RequestNo, 0, "4")   'Dut Request
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_SetRequestNo - Error: " & ex.Message, Nothing)
            End Try
        End If
        If SalesAppointment Then ' check to see if we are doing the initial job booking in for a sale appointment.
            Try
                ' Writes to header value 0: an empty field 101 becomes 4, and any existing value
                ' is overwritten with 1.
                If dms.get_data("JobCard", 101, 0, 0) = "" Then
                    dms.set_data("JobCard", 101, 0, 0, "4")      'Dut Request   j101
                Else
                    dms.set_data("JobCard", 101, 0, 0, "1")      'Request Spec   j101
                End If
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_SetRequestNo - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Points the bound text boxes at the given value index and returns the checkboxes to unticked.
    ''' </summary>
    Private Sub SetRequestNo(Request As Integer)
        Try
            ' Must be assigned before the checkboxes are cleared below, because their handlers
            ' write at RequestNo.
            RequestNo = Request
            txtRequirement.Vmc = Request
            txtChargeableto.Vmc = Request
            txtDiagnosisTime.Vmc = Request
            txtTimeAllowed.Vmc = Request
            ' CheckedChanged fires only on a real change, so boxes that are already clear cause no
            ' field writes.
            chkAsCustomerRequest.Checked = False
            chkDiagnosis.Checked = False
            If chkMot.Checked = True Then
                chkMot.Checked = False
            End If
            If chkService.Checked = True Then
                chkService.Checked = False
            End If
            Me.Text = "Customer Request No. " & Request
            ' Bodyshop estimates are offered only on the first request, and
            ' chkBodyShop_CheckedChanged also requires RequestNo 1.
            If RequestNo <> 1 Then
                chkBodyShop.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_SetRequestNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the operation dialog in its notes mode for this request and takes back its record.
    ''' </summary>
    Private Sub btnDiagnosticNotes_Click(sender As Object, e As EventArgs) Handles btnDiagnosticNotes.Click
        Try
            Dim AddOperation As New frmAddOperationTablet(dms.get_record("JobCard"), RequestNo, 1)       '1  To indicate that diag notes are being added.

            AddOperation.ShowDialog()

            ' The record is taken back whatever result the dialog returned.
            dms.set_record("JobCard", AddOperation.Jobcard)
            Try
                AddOperation.Dispose()
                AddOperation = Nothing
            Catch
            End Try
            Call PopulateData()
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_btnDiagnosticNotes_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    Private Sub btnServiceHistory_Click(sender As Object, e As EventArgs) Handles btnServiceHistory.Click
        Try
            ' Passes header fields 1 and 2 of the card; nothing on this request is sent.
            PrilaTec.JobCard.viewServiceHistoryTablet(dms.get_data("JobCard", 1, 0, 0), dms.get_data("JobCard", 2, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_btnServiceHistory_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The licence is checked again at click time before the franchise screen is opened on this
    ''' request.
    ''' </summary>
    Private Sub btnFranchiseSpecific_Click(sender As Object, e As EventArgs) Handles btnFranchiseSpecific.Click
        Try
            If dmsuser.HasLicence("Renault") Then
                Dim frmRenaultJobSymptomInformation As New frmRenaultJobSymptomInformation(dms.get_record("JobCard"), RequestNo)
                frmRenaultJobSymptomInformation.ShowDialog()
                ' The franchise screen returns its own copy of the record, which replaces JobCard
                ' here.
                dms.set_record("JobCard", frmRenaultJobSymptomInformation.JobCard)
                Try
                    frmRenaultJobSymptomInformation.Dispose()
                    frmRenaultJobSymptomInformation = Nothing
                Catch
                End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_btnFranchiseSpecific_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Ticking the box on request 1 runs the bodyshop dialog; only an OK result writes to the card.
    ''' </summary>
    Private Sub chkBodyShop_CheckedChanged(sender As Object, e As EventArgs) Handles chkBodyShop.CheckedChanged
        Try
            ' On any request other than 1, ticking does nothing, and unticking never runs the
            ' dialog.
            If chkBodyShop.Checked = True And RequestNo = 1 Then
                Dim Bodyshop As New frmBodyshop(dms.get_record("JobCard"))
                If Bodyshop.ShowDialog = DialogResult.OK Then
                    dms.set_record("JobCard", Bodyshop.Jobcard)
                    dms.set_data("JobCard", 5, RequestNo, 0, "Bodyshop Estimate")     ' Request
                    dms.set_data("JobCard", 7, RequestNo, 0, "N")                     'Time lock
                    If dms.get_data("JobCard", 8, RequestNo, 0) = "" Then
                        dms.set_data("JobCard", 8, RequestNo, 0, "Bodyshop Estimate")      'Description
                    End If
                    ' Field 9 of this request gets the sum of field 166 across the card. For
                    ' example, values 100 and 250 give 350.
                    dms.set_data("JobCard", 9, RequestNo, 0, CStr(dms.get_sumdata("JobCard", 166, 0, 0)))            'Totals the G-Column (166).   167 is the total of the I-column
                    dms.set_data("JobCard", 55, RequestNo, 0, CStr(1))
                    dms.set_data("JobCard", 101, RequestNo, 0, CStr(5))       'Request Spec
                    Try
                        Bodyshop.Dispose()
                        Bodyshop = Nothing
                    Catch
                    End Try
                    ' Closes at once without copying JobCard into JobCardBak, so the caller's
                    ' JobCard already holds the bodyshop request.
                    Me.Close()
                End If
                Try
                    Bodyshop.Dispose()
                    Bodyshop = Nothing
                Catch
                End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_chkBodyShop_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the requirement text consistent with the ticked category boxes after each edit.
    ''' </summary>
    Private Sub txtRequirement_DmsUpdated() Handles txtRequirement.DmsUpdated
        Try
            If chkService.Checked = True Then
                ' Each check tests only the text prefix. If the user types "Brakes squeal" with
                ' Service ticked, a No answer replaces the whole text with "Due for Service", and
                ' a Yes answer unticks the box.
                If Not dms.get_data("JobCard", 5, RequestNo, 0).StartsWith("Due for Service") Then
                    If clsDmsData.DmsMsgbox("Confirm that this is not a SERVICE for follow-up purposes?", MsgBoxStyle.YesNo, "Not a Service") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, RequestNo, 0, "Due for Service")
                    Else
                        chkService.Checked = False
                    End If
                End If
            End If

            If chkMot.Checked = True Then
                If Not dms.get_data("JobCard", 5, RequestNo, 0).StartsWith("Due for MOT") Then
                    If clsDmsData.DmsMsgbox("Confirm that this is not an MOT for follow-up purposes?", MsgBoxStyle.YesNo, "Not an MOT") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, RequestNo, 0, "Due for MOT")
                    Else
                        chkMot.Checked = False
                    End If
                End If
            End If

            If chkBodyShop.Checked = True Then
                If Not dms.get_data("JobCard", 5, RequestNo, 0).StartsWith("Bodyshop Estimate") Then
                    If clsDmsData.DmsMsgbox("Confirm that this is not a Bodyshop Jobs for billing purposes?", MsgBoxStyle.YesNo, "Not a Bodyshop job") = MsgBoxResult.No Then
                        dms.set_data("JobCard", 5, RequestNo, 0, "Bodyshop Estimate")
                    Else
                        chkBodyShop.Checked = False
                    End If
                End If
            End If

            ' Runs after the category checks, so field 8 gets the final text, including any
            ' replaced prefix.
            If chkAsCustomerRequest.Checked Then
                dms.set_data("Jobcard", 8, RequestNo, 0, dms.get_data("Jobcard", 5, RequestNo, 0))
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_txtRequirement_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking overwrites the requirement text and sets field 198 of this request to 1.
    ''' </summary>
    Private Sub chkPmi_CheckedChanged(sender As Object, e As EventArgs) Handles chkPmi.CheckedChanged
        Try
            If chkPmi.Checked Then
                dms.set_data("JobCard", 5, RequestNo, 0, "PMI Required")
                dms.set_data("JobCard", 198, RequestNo, 0, "1")
            Else
                ' Unticking writes 0 to field 198 at value index 1 rather than at RequestNo.
                dms.set_data("JobCard", 198, 1, 0, "0")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_chkPmi_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the PMI box, with its own requirement text.
    ''' </summary>
    Private Sub vosa_CheckedChanged(sender As Object, e As EventArgs) Handles vosa.CheckedChanged
        Try
            If vosa.Checked Then
                dms.set_data("JobCard", 5, RequestNo, 0, "VOSA Safety Inspection Required")
                dms.set_data("JobCard", 198, RequestNo, 0, "1")
            Else
                dms.set_data("JobCard", 198, 1, 0, "0")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_chkPmi_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Service and MOT exclude each other; unticking the other box fires its handler, which does
    ''' nothing when cleared.
    ''' </summary>
    Private Sub chkService_CheckedChanged(sender As Object, e As EventArgs) Handles chkService.CheckedChanged
        Try
            If chkService.Checked Then
                ' Unticking does not restore the earlier requirement text.
                chkMot.Checked = False
                dms.set_data("JobCard", 5, RequestNo, 0, "Due for Service")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerRequest.vb_chkService_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking MOT sets the requirement text and opens the operation picker on its MOT page for
    ''' this request.
    ''' </summary>
    Private Sub chkMot_CheckedChanged(sender As Object, e As EventArgs) Handles chkMot.CheckedChanged
        If chkMot.Checked = True Then
            Try
                chkService.Checked = False
                dms.set_data("JobCard", 5, RequestNo, 0, "Due for MOT")
                ' The picker gets a copy of the record. Its result is written back and the table
                ' redrawn, even if the dialog was closed without choosing anything.
                Dim AddOperation As New frmAddOperationTablet(dms.get_record("JobCard"), RequestNo)
                AddOperation.DefaultPage("MOT")
                AddOperation.ShowDialog()
                dms.set_record("JobCard", AddOperation.Jobcard)
                Try
                    AddOperation.Dispose()
                    AddOperation = Nothing
                Catch
                End Try
                Call PopulateData()
            Catch ex As Exception
                WriteDiagnostics("frmCustomerRequest.vb_chkMot_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
End Class
