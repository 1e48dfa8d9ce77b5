' A dialog for costing one warranty request on a job card: the constructor loads the caller's job
' card into the form's "Jobcard" record, and the caller reads it back through JobCard once the
' dialog closes. On load it builds the expense-code and causal-part pick lists, points every
' prompt at the request number through Vmc, and applies claim-type rules in CheckType. Field
' edits, the MCS symptom dialog and the parts-claim dialog all change that one record. Confirm
' checks the mandatory fields, sends a copy of the record to a server check program and closes
' only if the check passes.
Imports DorleVo
Imports PrideRel
Imports DmsObjects


Public Class frmRenaultWarrantyCostJobLine

    ''' <summary>
    ''' Request number. Each prompt's Vmc is set to it, and it is used as the value position within
    ''' attribute 138.
    ''' </summary>
    Dim _RequestNo As Integer
    ''' <summary>
    ''' Sub-line within the request, used by the claim-type prompt and by CheckType's lookup in
    ''' attribute 101.
    ''' </summary>
    Dim _SubLine As Integer

    Public Sub New(ByVal jobcard As DynamicArray, ByVal requestno As Integer, ByVal SubLine As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record is created empty before the caller's job card is set into it.
        dms.CreateRecordOnly("Jobcard")
        dms.set_record("Jobcard", jobcard)

        _RequestNo = requestno
        _SubLine = SubLine

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmRenaultWarrantyCostJobLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            dms.createrecord("ExpenseCodes", "PROFILE.TABLES", "RENAULT.EXPENSE.CODES", clsDmsData.ReadAction.expandparams)

            Dim lines As Integer = dms.Dcount("ExpenseCodes", 1)
            ' If the table is empty, lines is 0 and both arrays are declared empty rather than
            ' left as Nothing.
            Dim Values(lines - 1) As String
            Dim Description(lines - 1) As String

            For x As Integer = 1 To lines
                ' The stored value is the 1-based row position, not the code. For example, row 3
                ' is stored as "3" and shown as "code - description" taken from attributes 1 and 2
                ' of that row.
                Values(x - 1) = x
                Description(x - 1) = dms.data("ExpenseCodes", 1, x) & " - " & dms.data("ExpenseCodes", 2, x)
            Next

            txtExpenseCode.Value = Values
            txtExpenseCode.Description = Description

            ' Resetting to Nothing lets the IsNothing test below start a new causal-part list
            ' instead of adding to the expense-code arrays.
            Values = Nothing
            Description = Nothing

            lines = dms.Dcount("JobCard", 56)

            Dim location As Integer

            For x As Integer = 1 To lines

                If dms.data("JobCard", 58, x).StartsWith("DEP ") = False Then

                    ' Looks for this job line's number in attribute 111. A zero result means the
                    ' line is not linked, so it is skipped.
                    location = dms.locate("JobCard", x, 111)

                    If location Then
                        ' The matching position in attribute 110 must hold this request number.
                        ' This keeps only the job lines attached to the request being costed.
                        If dms.datanumeric("JobCard", 110, location) = _RequestNo Then

                            ' The first match creates one-element arrays. Each later ReDim
                            ' Preserve to the old Length adds one slot, for example 2 grows to 3,
                            ' and the new last slot is filled below.
                            If IsNothing(Values) Then
                                Values = New String(0) {}
                                Description = New String(0) {}
                            Else
                                ReDim Preserve Values(Values.Length)
                                ReDim Preserve Description(Description.Length)
                            End If

                            Values(Values.Length - 1) = dms.data("JobCard", 56, x)
                            Description(Description.Length - 1) = dms.data("JobCard", 56, x) & " " & dms.data("JobCard", 58, x)


                            If dms.data("JobCard", 136, x) <> "" Then
                                ' Attribute 136 is added in brackets straight after the
                                ' description, with no space between them.
                                Description(Description.Length - 1) &= "(" & dms.data("JobCard", 136, x) & ")"
                            End If

                        End If
                    End If

                End If

            Next x

            ' If no line matched, both lists are passed as Nothing.
            txtCausalPart.Value = Values
            txtCausalPart.Description = Description

            txtOtsCode.Vmc = _RequestNo
            txtDiversCode.Vmc = _RequestNo
            txtExpenseCode.Vmc = _RequestNo
            txtClaimType.Vmc = _RequestNo
            txtClaimType.Svmc = _SubLine
            txtSymptomCode.Vmc = _RequestNo

            txtCFCode.Vmc = _RequestNo
            txtCausalLabour.Vmc = _RequestNo
            txtCausalPart.Vmc = _RequestNo
            txtFunctionCode.Vmc = _RequestNo
            txtApprovalNo.Vmc = _RequestNo
            txtFaultCode.Vmc = _RequestNo

            txtResubmit.Vmc = _RequestNo

            txtDiagnosis.Vmc = _RequestNo
            txtComment1.Vmc = _RequestNo
            txtComment2.Vmc = _RequestNo
            txtComment3.Vmc = _RequestNo
            txtRequest.Vmc = _RequestNo

            ' The resubmit prompt stays visible only when value 21 is 1, 2 or negative.
            If dms.datanumeric("JobCard", 138, _RequestNo, 21) = 0 Or dms.datanumeric("JobCard", 138, _RequestNo, 21) > 2 Then
                txtResubmit.Visible = False
            End If

            ' An existing function code gets its description looked up on load, just as it does
            ' after an edit.
            If dms.data("JobCard", 138, _RequestNo, 7) <> "" Then
                DisplayFunctionCode()
            End If

            ' Claim-type rules run on load and again whenever the claim type changes.
            CheckType()

        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_frmRenaultWarrantyCostJobLine_Load - Error: " & ex.Message)
        End Try

    End Sub

    Public ReadOnly Property JobCard() As DynamicArray
        Get
            ' The caller reads this after the dialog closes to get every change made here and in
            ' the child dialogs.
            Return dms.record("Jobcard")
        End Get

    End Property

    Private Sub txtComplaintGroup_DmsChanged()

    End Sub

    Private Sub btnOtherPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtherPart.Click

        Try

            ' The typed part number goes into value 4 of this request. The following lines add it
            ' to the end of the causal-part list so it can be selected.
            dms.data("JobCard", 138, _RequestNo, 4) = dms.InputBox("Part No", "Causal Part No", "")


            Dim Values() As String = txtCausalPart.Value
            Dim Description() As String = txtCausalPart.Description

            If IsNothing(Values) Then
                Values = New String(0) {}
                Description = New String(0) {}
            Else
                ReDim Preserve Values(Values.Length)
                ReDim Preserve Description(Description.Length)
            End If


            Values(Values.Length - 1) = dms.data("JobCard", 138, _RequestNo, 4)
            Description(Description.Length - 1) = dms.data("JobCard", 138, _RequestNo, 4)

            txtCausalPart.Value = Values
            txtCausalPart.Description = Description

            ' Value 6 is cleared here and on every causal-part change.
            dms.data("JobCard", 138, _RequestNo, 6) = ""


        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_btnOtherPart_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtCausalPart_DmsChanged() Handles txtCausalPart.DmsChanged

        Try
            dms.data("JobCard", 138, _RequestNo, 6) = ""
        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_txtCausalPart_DmsChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtCausalLabour_DmsUpdated() Handles txtCausalLabour.DmsUpdated

        Try

            ' Updating causal labour blanks the part number held in value 4.
            dms.data("JobCard", 138, _RequestNo, 4) = ""

        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_txtCausalLabour_DmsUpdated - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtFunctionCode_DmsUpdated() Handles txtFunctionCode.DmsUpdated

        DisplayFunctionCode()

    End Sub

    Private Sub DisplayFunctionCode()

        Try

            ' The function-code table is read only on the first call and reused afterwards.
            If dms.RecordExists("FunctionCodes") = False Then
                dms.createrecord("FunctionCodes", "PROFILE.TABLES", "RENAULT.FUNCTION.LINES", clsDmsData.ReadAction.expandparams)
            End If

            ' Matches the request's value 7 against attribute 1 of the table. The description in
            ' attribute 2 is written to the "temp" record, or a placeholder is written when there
            ' is no match.
            Dim Location As Integer = dms.locate("FunctionCodes", dms.data("JobCard", 138, _RequestNo, 7), 1)

            If Location = 0 Then
                dms.data("temp", 1, 0, 0) = "****** UNKNOWN CODE ********"
            Else
                dms.data("temp", 1, 0, 0) = dms.data("FunctionCodes", 2, Location)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_DisplayFunctionCode - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        Try

            '**************************************************
            'Perform diagnosis / comments checks.
            '**************************************************

            If dms.data("JobCard", 138, _RequestNo, 10) = "" Or dms.data("JobCard", 138, _RequestNo, 11) = "" Or dms.data("JobCard", 138, _RequestNo, 12) = "" Or dms.data("JobCard", 138, _RequestNo, 13) = "" Then
                ' Answering Yes continues despite the missing data. Only No stops the confirm.
                If clsDmsData.DmsMsgbox("All diagnoses,comments boxes must be filled in - this is mandatory! Continue?", MsgBoxStyle.YesNo, "Missing Data") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            If dms.data("JobCard", 138, _RequestNo, 25) = "" Then
                If clsDmsData.DmsMsgbox("No MCS Symptom Code entered - this is mandatory! Continue?", MsgBoxStyle.YesNo, "No MCS Code") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("tmpjob")

            ' The check program gets the job card as a string in tmpjob, with the request number
            ' placed in attribute 14.
            dms.record("tmpjob").StringVal = dms.record("JobCard").StringVal
            dms.data("tmpjob", 14, 0, 0) = _RequestNo
            dms.record("Result") = dms.CallProg("WIN.RENAULT.WARRANTY.CHECK.CLAIM", dms.record("tmpjob"))

            ' A "0" in attribute 1 means the claim was rejected, and attribute 2 holds the message
            ' to show. The form stays open so the user can correct it.
            If dms.data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cost Warranty Job Line")
                Exit Sub
            End If

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_btnConfirm_Click - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub txtClaimType_DmsChanged() Handles txtClaimType.DmsChanged

        CheckType()

    End Sub

    Private Sub txtOtsCode_DmsUpdated() Handles txtOtsCode.DmsUpdated

    End Sub

    Private Sub txtComment1_DmsUpdated() Handles txtComment1.DmsUpdated

    End Sub

    Private Sub CheckType()

        Try

            'Check type of claim to define prompts

            If dms.data("JobCard", 101, _RequestNo, _SubLine) = 14 Then 'Customer Services
                ' Type 14 switches the approval and expense prompts to other positions (24 and
                ' 23). All other types use 9 and 1.
                txtApprovalNo.Svmc = 24
                txtExpenseCode.Svmc = 23
            Else
                txtApprovalNo.Svmc = 9
                txtExpenseCode.Svmc = 1
            End If

            ' Type 15 locks the expense code, blanks value 1 and forces function code "822", then
            ' shows that code's description.
            If dms.data("JobCard", 101, _RequestNo, _SubLine) = 15 Then 'Dreu Service Plan
                txtExpenseCode.Enabled = False
                dms.data("JobCard", 138, _RequestNo, 1) = ""
                dms.data("JobCard", 138, _RequestNo, 7) = "822"
                DisplayFunctionCode()
            Else
                txtExpenseCode.Enabled = True
            End If

            ' Redraws the controls so the values set above appear on screen.
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("frmRenaultWarrantyCostJobLine_CheckType - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtExpenseCode_DmsChanged() Handles txtExpenseCode.DmsChanged

    End Sub

    Private Sub btnMCS_Click(sender As Object, e As EventArgs) Handles btnMCS.Click

        ' The symptom dialog edits the job card, and the result replaces this form's record, so
        ' fields already shown here may change.
        Dim cJobSymptom As New frmRenaultJobSymptomInformation(dms.record("JobCard"), _RequestNo)
        cJobSymptom.ShowDialog()

        dms.record("JobCard") = cJobSymptom.JobCard


        ' Errors raised while disposing are ignored on purpose.
        Try
            cJobSymptom.Dispose()
        Catch

        Finally
            cJobSymptom = Nothing
        End Try


    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        ' Works the same way as the MCS button, using the parts-claim dialog.
        Dim cPartsClaim As New frmRenaultPartsClaim(dms.record("JobCard"), _RequestNo)
        cPartsClaim.ShowDialog()

        dms.record("JobCard") = cPartsClaim.Jobcard


        Try
            cPartsClaim.Dispose()
        Catch

        Finally
            cPartsClaim = Nothing
        End Try

    End Sub

    Private Sub txtDiversCode_DmsChanged() Handles txtDiversCode.DmsChanged

    End Sub

End Class
