' Adds a new job line to one request of a job card record, or edits an existing line, and hands
' the updated record back through the Jobcard property. Each constructor loads the caller's job
' card into the dms record "JobCard" and fixes the request and line that every later read and
' write uses. Load fills the job group list, starts an asynchronous fetch of job codes into
' rptJobList through the "Temp" record, and wires manufacturer interface events. A job code row,
' an interface event or an Add/Update button writes the line's fields and closes the form. The
' closing handlers then settle the dialog result, recheck subcontract entries and write the
' VAT-free-menu flag.
Imports DevExpress.Data.Filtering
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports DorleVo.DmsForm

Public Class frmAddOperation
    Inherits frmDmsBase

    ' Variables and Properties
    Private ReadOnly _RequestNo As Integer
    ''' <summary>
    ''' Line within the request that the form writes to: in add mode one past the number of field 7
    ''' values under the request, in edit mode the line the caller passed.
    ''' </summary>
    Private ReadOnly JobLine As Integer
    Private ReadOnly _ModelCode As String
    ''' <summary>
    ''' True only after the edit constructor runs; the Closing handler then forces the dialog result
    ''' to OK.
    ''' </summary>
    Private ReadOnly Edit As Boolean = False
    Private _Mot As Boolean
    Private _technicianonly As Boolean = False
    ''' <summary>
    ''' Guards TblJobCode row clicks while a job list refresh is in flight; set by a row click and
    ''' cleared by rptJobList's PopulateComplete.
    ''' </summary>
    Private _populating As Boolean
    ''' <summary>
    ''' Positions of the "SERVICES" and "MOT" entries, set by PopulatePageList; they stay 0 when no
    ''' entry matches.
    ''' </summary>
    Dim servicePos As Integer = 0
    Dim MotPos As Integer = 0
    Dim currentJobPage As String
    ''' <summary>
    ''' Set by the caller before the form loads: "MOT" or "Service" selects which job group the job
    ''' list opens on, and any other value opens group 1.
    ''' </summary>
    Public DefaultPageRef As String = ""

    ''' <summary>
    ''' Builds the controls only; no JobCard record is created and _RequestNo and JobLine stay 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Works on request 1 and loads the record from the form's own Jobcard property, that is, the
    ''' record just created here, rather than from a caller's job card.
    ''' </summary>
    Public Sub New(branchSetup As Boolean)
        _RequestNo = 1
        JobLine = 1
        InitializeComponent()
        ' The record is created without reading anything, and the next call replaces its contents.
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.set_record("JobCard", Jobcard)
        _ModelCode = dms.get_data("JobCard", 42, 0, 0)
        ' Appends after the request's existing lines: if field 7 already holds 3 values under this
        ' request, JobLine becomes 4.
        JobLine = dms.get_Dcount("JobCard", 7, _RequestNo) + 1
        ' Each field control gets Vmc = request number and Svmc = line number, the same two
        ' indexes used by the per-line dms calls in this form.
        txtJobDescription.Vmc = _RequestNo
        txtJobDescription.Svmc = JobLine
        txtSkill.Vmc = _RequestNo
        txtSkill.Svmc = JobLine
        txtJobTime.Vmc = _RequestNo
        txtJobTime.Svmc = JobLine
        txtSubcontractDesc.Vmc = _RequestNo
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractCharge.Vmc = _RequestNo
        txtSubContractCharge.Svmc = JobLine
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractSupplier.Vmc = _RequestNo
        txtSubContractSupplier.Svmc = JobLine
        txtSubContractCost.Vmc = _RequestNo
        txtSubContractCost.Svmc = JobLine
        txtVatCode.Vmc = _RequestNo
        txtVatCode.Svmc = JobLine
        txtMenuPrice.Vmc = _RequestNo
        txtMenuPrice.Svmc = JobLine
        txtAuthorised.Vmc = _RequestNo
        txtAuthorised.Svmc = JobLine
        txtTimeAllowed.Vmc = _RequestNo
        txtTimeAllowed.Svmc = JobLine
        txtLabourRate.Vmc = _RequestNo
        txtLabourRate.Svmc = JobLine
        txtCustomerNotes.AIPrompt = "Can you rewrite the following in a professional manner"
        txtCustomerNotes.EnableAIButton()
        ' Scratch record: fields 1 to 3 mirror the customer, job card and warranty notes, and
        ' field 4 holds the note being typed (see btnNote_Click).
        dms.CreateRecordOnly("tmpData")
        ' Field 55 of the new line is set to 1 before anything is chosen; every add path writes
        ' "1" there again.
        dms.set_datanumeric("JobCard", 55, _RequestNo, JobLine, 1)
        btnAddJobDesc.Text = "Add"
        ' Abort is the starting result; only the add paths set OK, and the Closing handler turns
        ' any other result into Cancel in add mode.
        Me.DialogResult = DialogResult.Abort
        ' New lines start on the job code page, with the warranty and customer note pages removed.
        TabControl1.TabPages.Remove(tabWarrantyNotes)
        TabControl1.TabPages.Remove(tabCustomerNotes)
        TabControl1.SelectedTabPage = tabJobCode
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Replaces the whole job card record with the caller's array; the array itself is not
    ''' reassigned.
    ''' </summary>
    Public Sub fromUpsell(ByRef jobcard As PrideRel.DynamicArray)
        dms.set_record("jobcard", jobcard)
    End Sub

    ''' <summary>
    ''' Returns the current record, as the Jobcard property does.
    ''' </summary>
    Public Function toUpsell() As PrideRel.DynamicArray
        Return dms.get_record("jobcard")
    End Function

    ''' <summary>
    ''' Add mode for a caller-supplied job card and request; the request's next free line is worked
    ''' out from its field 7 count.
    ''' </summary>
    Public Sub New(jobcard As PrideRel.DynamicArray, RequestNo As Integer)
        InitializeComponent()
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.set_record("JobCard", jobcard)
        _RequestNo = RequestNo
        _ModelCode = dms.get_data("JobCard", 42, 0, 0)
        JobLine = dms.get_Dcount("JobCard", 7, _RequestNo) + 1
        txtJobDescription.Vmc = _RequestNo
        txtJobDescription.Svmc = JobLine
        txtSkill.Vmc = _RequestNo
        txtSkill.Svmc = JobLine
        txtJobTime.Vmc = _RequestNo
        txtJobTime.Svmc = JobLine
        txtSubcontractDesc.Vmc = _RequestNo
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractCharge.Vmc = _RequestNo
        txtSubContractCharge.Svmc = JobLine
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractSupplier.Vmc = _RequestNo
        txtSubContractSupplier.Svmc = JobLine
        txtSubContractCost.Vmc = _RequestNo
        txtSubContractCost.Svmc = JobLine
        txtVatCode.Vmc = _RequestNo
        txtVatCode.Svmc = JobLine
        txtMenuPrice.Vmc = _RequestNo
        txtMenuPrice.Svmc = JobLine
        txtAuthorised.Vmc = _RequestNo
        txtAuthorised.Svmc = JobLine
        txtTimeAllowed.Vmc = _RequestNo
        txtTimeAllowed.Svmc = JobLine
        txtLabourRate.Vmc = _RequestNo
        txtLabourRate.Svmc = JobLine
        txtCustomerNotes.AIPrompt = "Can you rewrite the following in a professional manner"
        txtCustomerNotes.EnableAIButton()
        dms.CreateRecordOnly("tmpData")
        dms.set_datanumeric("JobCard", 55, _RequestNo, JobLine, 1)
        btnAddJobDesc.Text = "Add"
        Me.DialogResult = DialogResult.Abort
        TabControl1.TabPages.Remove(tabWarrantyNotes)
        TabControl1.TabPages.Remove(tabCustomerNotes)
        TabControl1.SelectedTabPage = tabJobCode
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Add mode with an MOT flag; the rest matches the plain add constructor except that the
    ''' customer-notes AI prompt is not set.
    ''' </summary>
    Public Sub New(jobcard As PrideRel.DynamicArray, RequestNo As Integer, Mot As Boolean)
        InitializeComponent()
        _Mot = Mot
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.set_record("JobCard", jobcard)
        _RequestNo = RequestNo
        ' Pre-fills the request's field 5 with "Due for MOT" only when it is empty; the add paths
        ' fill field 5 only while it is still empty, so this text takes priority over a later job
        ' description.
        If Mot AndAlso dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then
            dms.set_data("Jobcard", 5, _RequestNo, 0, "Due for MOT")
        End If
        _ModelCode = dms.get_data("JobCard", 42, 0, 0)
        JobLine = dms.get_Dcount("JobCard", 7, _RequestNo) + 1
        txtJobDescription.Vmc = _RequestNo
        txtJobDescription.Svmc = JobLine
        txtSkill.Vmc = _RequestNo
        txtSkill.Svmc = JobLine
        txtJobTime.Vmc = _RequestNo
        txtJobTime.Svmc = JobLine
        txtSubcontractDesc.Vmc = _RequestNo
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractCharge.Vmc = _RequestNo
        txtSubContractCharge.Svmc = JobLine
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractSupplier.Vmc = _RequestNo
        txtSubContractSupplier.Svmc = JobLine
        txtSubContractCost.Vmc = _RequestNo
        txtSubContractCost.Svmc = JobLine
        txtVatCode.Vmc = _RequestNo
        txtVatCode.Svmc = JobLine
        txtMenuPrice.Vmc = _RequestNo
        txtMenuPrice.Svmc = JobLine
        txtAuthorised.Vmc = _RequestNo
        txtAuthorised.Svmc = JobLine
        txtTimeAllowed.Vmc = _RequestNo
        txtTimeAllowed.Svmc = JobLine
        txtLabourRate.Vmc = _RequestNo
        txtLabourRate.Svmc = JobLine
        txtLabourRate.Vmc = _RequestNo
        txtLabourRate.Svmc = JobLine
        dms.CreateRecordOnly("tmpData")
        dms.set_datanumeric("JobCard", 55, _RequestNo, JobLine, 1)
        btnAddJobDesc.Text = "Add"
        Me.DialogResult = DialogResult.Abort
        TabControl1.TabPages.Remove(tabWarrantyNotes)
        TabControl1.TabPages.Remove(tabCustomerNotes)
        TabControl1.SelectedTabPage = tabJobCode
        ' Load rewrites Temp field 1 before it fetches job codes, so this value lasts only until
        ' then.
        dms.set_data("Temp", 1, 0, 0, "2")
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Edit mode: works on the given line, with no count, and the Add button becomes Update.
    ''' </summary>
    Public Sub New(jobcard As PrideRel.DynamicArray, RequestNo As Integer, JobLineNo As Integer)
        InitializeComponent()
        _RequestNo = RequestNo
        JobLine = JobLineNo
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.set_record("JobCard", jobcard)
        _ModelCode = dms.get_data("JobCard", 42, 0, 0)
        txtJobDescription.Vmc = _RequestNo
        txtJobDescription.Svmc = JobLine
        txtSkill.Vmc = _RequestNo
        txtSkill.Svmc = JobLine
        txtJobTime.Vmc = _RequestNo
        txtJobTime.Svmc = JobLine
        txtSubcontractDesc.Vmc = _RequestNo
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractCharge.Vmc = _RequestNo
        txtSubContractCharge.Svmc = JobLine
        txtSubcontractDesc.Svmc = JobLine
        txtSubContractSupplier.Vmc = _RequestNo
        txtSubContractSupplier.Svmc = JobLine
        txtSubContractCost.Vmc = _RequestNo
        txtSubContractCost.Svmc = JobLine
        txtVatCode.Vmc = _RequestNo
        txtVatCode.Svmc = JobLine
        txtMenuPrice.Vmc = _RequestNo
        txtMenuPrice.Svmc = JobLine
        txtAuthorised.Vmc = _RequestNo
        txtAuthorised.Svmc = JobLine
        txtTimeAllowed.Vmc = _RequestNo
        txtTimeAllowed.Svmc = JobLine
        txtLabourRate.Vmc = _RequestNo
        txtLabourRate.Svmc = JobLine
        dms.CreateRecordOnly("tmpData")
        ' Copies the line's existing notes into tmpData using the same pairs as btnNote_Click
        ' (90→1, 89→2, 88→3); a failed read leaves that scratch field empty rather than stopping
        ' the form.
        Try
            dms.set_data("tmpData", 1, 0, 0, dms.get_data("JobCard", 90, _RequestNo, JobLine))
        Catch ex As Exception
            dms.set_data("tmpData", 1, 0, 0, "")
        End Try
        Try
            dms.set_data("tmpData", 2, 0, 0, dms.get_data("JobCard", 89, _RequestNo, JobLine))
        Catch ex As Exception
            dms.set_data("tmpData", 2, 0, 0, "")
        End Try
        Try
            dms.set_data("tmpData", 3, 0, 0, dms.get_data("JobCard", 88, _RequestNo, JobLine))
        Catch ex As Exception
            dms.set_data("tmpData", 3, 0, 0, "")
        End Try
        dms.RefreshControls()
        Edit = True
        ' A line whose field 7 is "S" is a subcontract line, which keeps only the subcontract
        ' page; any other code keeps only the job description page.
        If dms.get_data("JobCard", 7, _RequestNo, JobLine) = "S" Then
            TabControl1.TabPages.Remove(tabJobDescription)
        Else
            TabControl1.TabPages.Remove(tabSubContract)
        End If
        Me.AcceptButton = btnAddJobDesc
        btnAddJobDesc.Text = "Update"
        ' Edit mode starts at OK, and the Closing handler keeps it at OK however the form is
        ' closed.
        Me.DialogResult = DialogResult.OK
        If dms.get_data("JobCard", 7, _RequestNo, JobLine) = "S" Then
            TabControl1.SelectedTabPage = tabSubContract
            Me.AcceptButton = btnAddSubContract
        Else
            TabControl1.SelectedTabPage = tabJobDescription
        End If
    End Sub

    ''' <summary>
    ''' Setting this to True jumps to the job card notes page, and the page-change handler keeps
    ''' sending the user back there while it stays True.
    ''' </summary>
    Public Property TechnicianOnly As Boolean
        Get
            Return _technicianonly
        End Get
        Set(value As Boolean)
            _technicianonly = value
            If value Then
                TabControl1.SelectedTabPage = tabJobCardNotes
            End If
        End Set
    End Property

    ''' <summary>
    ''' Picks the accept button and focus by the selected page's TabIndex rather than by the page
    ''' object, so reordering or renumbering pages changes which branch runs.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged, tabSubContract.Click
        Try
            If TechnicianOnly Then
                TabControl1.SelectedTabPage = tabJobCardNotes
            End If
            ' Nothing is done when no page is selected.
            If IsNothing(TabControl1.SelectedTabPage) Then Exit Sub
            With TabControl1.SelectedTabPage
                Select Case .TabIndex
                    Case 0 'Job Description
                        Me.AcceptButton = btnAddJobDesc
                        txtJobDescription.Vmc = _RequestNo
                    Case 1 'Warranty Notes
                        txtWarrantyNotes.Select()
                        Me.AcceptButton = btnAddWarrantyNote
                    Case 2 'Customer Notes
                        txtCustomerNotes.Select()
                        Me.AcceptButton = btnAddCustomerNote
                    Case 3 'Sub Contract
                        Me.AcceptButton = btnAddSubContract
                        ' The subcontract page points txtJobDescription's Vmc at 200 instead of
                        ' the request, and the Job Description page sets it back to _RequestNo.
                        txtJobDescription.Vmc = 200
                    Case 5
                        txtTechsNotes.Select()
                        Me.AcceptButton = btnAddJobCardNote
                    Case 6
                        Me.AcceptButton = Nothing
                        ' The clocked time table is rebuilt each time this page is selected.
                        PopulateClockedTime()
                End Select
            End With


        Catch ex As Exception
            WriteDiagnostics("TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Cancel before closing, and the Closing handler leaves that result as it is in add mode.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmAddOperation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must run first, because it sets MotPos and servicePos, which the DefaultPageRef checks
        ' below read.
        PopulatePageList()
        dms.NoEvents = True
        ' Temp holds the job code query arguments: field 1 the job group position, field 2 the
        ' value read into _ModelCode, field 3 the branch. DefaultPage and TblJobCode_RowClick use
        ' the same layout.
        dms.set_data("Temp", 1, 0, 0, 1)
        If DefaultPageRef = "MOT" Then
            dms.set_data("Temp", 1, 0, 0, MotPos)
        End If
        If DefaultPageRef = "Service" Then
            dms.set_data("Temp", 1, 0, 0, servicePos)
        End If
        dms.set_data("Temp", 2, 0, 0, dms.get_data("JobCard", 42, 0, 0))
        ' Any stored value other than "1" becomes "0": an empty field 214 on a new line gives "0".
        Dim vatFreeMenu As String = dms.get_data("JobCard", 214, _RequestNo, JobLine)
        dms.set_data("vatfreemenu", 1, 0, 0, IIf(vatFreeMenu = "1", "1", "0"))
        dms.set_data("Temp", 3, 0, 0, dmsuser.BranchNo)

        dms.NoEvents = False
        ' Starts the job code fetch without waiting; rows arrive later and fire PopulateComplete.
        rptJobList.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET", dms.get_record("Temp"), False)
        Try
            'check if there is an interface menu
            Dim jm As New DmsManufacturerInterfaces.Interfaces
            AddHandler jm.AddJob, AddressOf AddJobLine
            AddHandler jm.AddJobVLM, AddressOf AddJobLineVLM
            AddHandler jm.UpdateJobCard, AddressOf UpdateJobCard
            AddHandler jm.AddJobs, AddressOf AddJobLines
            ' Adds any pages the interface builds from the current job card; if the interface
            ' fails, the error is logged and the form carries on without those pages.
            Me.TabControl1.TabPages.AddRange(jm.ServiceJobPageTabs(dms.get_record("Jobcard")))

        Catch ex As Exception
            WriteDiagnostics("frmAddOperation_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptJobList_RowSelected(RowNo As Integer) Handles rptJobList.RowSelected2
        Try
            AddJob(RowNo)
        Catch ex As Exception
            WriteDiagnostics("rptJobList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one job list row into the line: column 0 → field 7, 6 → 8, 2 → 9, 4 → 10, 3 → 11, 5 →
    ''' 27, and 55 is set to "1". Blank columns 2, 4 and 3 leave the existing field values in place.
    ''' </summary>
    Private Sub AddJob(RowNo As Integer)
        Try
            dms.set_data("JobCard", 7, _RequestNo, JobLine, rptJobList(RowNo, 0))
            dms.set_data("JobCard", 8, _RequestNo, JobLine, rptJobList(RowNo, 6))
            If rptJobList.Item(RowNo, 2) <> "" Then dms.set_datamr2("JobCard", 9, _RequestNo, JobLine, rptJobList.Item(RowNo, 2))
            If rptJobList.Item(RowNo, 4) <> "" Then dms.set_datamr2("JobCard", 10, _RequestNo, JobLine, rptJobList.Item(RowNo, 4))
            If rptJobList.Item(RowNo, 3) <> "" Then dms.set_datamr2("JobCard", 11, _RequestNo, JobLine, rptJobList.Item(RowNo, 3))
            dms.set_data("JobCard", 27, _RequestNo, JobLine, rptJobList(RowNo, 5))
            dms.set_data("JobCard", 55, _RequestNo, JobLine, "1")
            ' The request's field 5 takes the line's field 8 only while field 5 is empty, so the
            ' first line added sets it; the other add paths follow the same rule.
            If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine))
            ' A blank column 7 becomes 0 both in the row and in field 188, so field 188 is never
            ' left unset by this path.
            If rptJobList.Item(RowNo, 7) = "" Then
                rptJobList.Item(RowNo, 7) = 0
                dms.set_datamr2("JobCard", 188, _RequestNo, JobLine, 0)
            Else
                dms.set_datamr2("JobCard", 188, _RequestNo, JobLine, rptJobList.Item(RowNo, 7))
            End If
            ' A row with a column 3 value is complete and closes the form with OK; otherwise the
            ' user is taken to the description page to enter the time.
            If rptJobList.Item(RowNo, 3) <> "" Then
                'Single Job Entry
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                'Multi Line Entry
                TabControl1.SelectedTabPage = tabJobDescription
                Me.AcceptButton = btnAddJobDesc
                txtJobTime.Focus()
            End If
        Catch ex As Exception
            WriteDiagnostics("AddJob - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddJobLines(jobLines As PrideRel.DynamicArray)
        Dim count As Integer = jobLines.DCount(2)
        Dim SupJob As String = jobLines.Extract(1)
        Dim supJobLine As Integer = 0
        For i As Integer = 1 To count
            Try
                dms.set_data("JobCard", 7, _RequestNo, JobLine + supJobLine, jobLines.Extract(2, i) & "~FCJ" & SupJob)
                dms.set_data("JobCard", 8, _RequestNo, JobLine + supJobLine, jobLines.Extract(10, i) & SupJob)
                dms.set_datamr2("JobCard", 9, _RequestNo, JobLine + supJobLine, jobLines.Extract(4, i))
                dms.set_data("JobCard", 27, _RequestNo, JobLine + supJobLine, "1")
                dms.set_data("JobCard", 55, _RequestNo, JobLine + supJobLine, "1")
                If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine + supJobLine))
                ' Only the first line gets field 10, taken from attribute 11 or, when that is
                ' empty, from attribute 22; later lines get 0. When both are empty, field 10 is
                ' not touched.
                If jobLines.Extract(11) <> "" Then
                    If i = 1 Then
                        dms.set_data("JobCard", 10, _RequestNo, JobLine + supJobLine, jobLines.Extract(11))
                    Else
                        dms.set_data("JobCard", 10, _RequestNo, JobLine + supJobLine, 0)
                    End If
                Else
                    If jobLines.Extract(22) <> "" Then
                        If i = 1 Then
                            dms.set_data("JobCard", 10, _RequestNo, JobLine + supJobLine, jobLines.Extract(22))
                        Else
                            dms.set_data("JobCard", 10, _RequestNo, JobLine + supJobLine, 0)
                        End If
                    End If
                End If
                supJobLine += 1

            Catch ex As Exception
                ' A failure on one line is logged and the loop moves to the next value; the form
                ' closes with OK once the loop ends.
                WriteDiagnostics("AddJobLine multiJobs- Error: " & ex.Message, Nothing)
            End Try
        Next
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Single line supplied by the interface; fields 27 and 55 are both set to "1".
    ''' </summary>
    Private Sub AddJobLine(jobCode As String, jobtime As String, jobdesc As String)
        Try
            dms.set_data("JobCard", 7, _RequestNo, JobLine, jobCode)
            dms.set_data("JobCard", 8, _RequestNo, JobLine, jobdesc)
            dms.set_datamr2("JobCard", 9, _RequestNo, JobLine, jobtime)
            dms.set_data("JobCard", 27, _RequestNo, JobLine, "1")
            dms.set_data("JobCard", 55, _RequestNo, JobLine, "1")
            If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("AddJobLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes at JobLine + numOfLine, so numOfLine 0 is the form's own line. Each call closes the
    ''' form with OK.
    ''' </summary>
    Private Sub AddJobLineVLM(jobCode As String, jobtime As String, jobdesc As String, numOfLine As Integer)
        Try
            dms.set_data("JobCard", 7, _RequestNo, JobLine + numOfLine, jobCode)
            dms.set_data("JobCard", 8, _RequestNo, JobLine + numOfLine, jobdesc)
            dms.set_datamr2("JobCard", 9, _RequestNo, JobLine + numOfLine, jobtime)
            dms.set_data("JobCard", 27, _RequestNo, JobLine + numOfLine, "1")
            dms.set_data("JobCard", 55, _RequestNo, JobLine + numOfLine, "1")
            If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine + numOfLine))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("AddJobLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Data into the job card field the interface names, at record level (both indexes 0),
    ''' and leaves the form open.
    ''' </summary>
    Private Sub UpdateJobCard(Amc As String, Data As String)
        Try
            dms.set_data("JobCard", Amc, 0, 0, Data)
        Catch ex As Exception
            WriteDiagnostics("UpdateJobCard - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Callers read the edited job card here after the dialog closes; the branch-setup constructor
    ''' also uses it to seed the record.
    ''' </summary>
    Public ReadOnly Property Jobcard As PrideRel.DynamicArray
        Get
            Return dms.get_record("JobCard")
        End Get
    End Property

    ''' <summary>
    ''' Checks fields 8, 43, 44 and 12 in that order; the first empty one shows its message and the
    ''' form stays open. On success, field 7 becomes "S", which the edit constructor later uses to
    ''' recognise a subcontract line.
    ''' </summary>
    Private Sub btnAddSubcontractJob_Click(sender As Object, e As EventArgs) Handles btnAddSubContract.Click
        Try
            If dms.get_data("JobCard", 8, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job Description must be filled in", vbExclamation, "Sub Contract Entry")
            ElseIf dms.get_data("JobCard", 43, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Subcontract Supplier must be filled in!", vbExclamation, "Sub Contract Entry")
            ElseIf dms.get_data("JobCard", 44, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Subcontract Estimated Cost must be filled in!", vbExclamation, "Sub Contract Entry")
            ElseIf dms.get_data("JobCard", 12, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job charge must be filled in", vbExclamation, "Job Instruction Entry")
            Else
                dms.set_data("JobCard", 7, _RequestNo, JobLine, "S")
                dms.set_data("JobCard", 55, _RequestNo, JobLine, "1")
                dms.set_data("JobCard", 27, _RequestNo, JobLine, "SubContract")
                If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine))
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnAddSubcontractJob_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Needs a description (field 8) and a time (field 9). A line with no code from the job list
    ''' gets code "N", and field 55 is filled only when empty.
    ''' </summary>
    Private Sub btnAddJobDesc_Click(sender As Object, e As EventArgs) Handles btnAddJobDesc.Click
        Try
            If dms.get_data("JobCard", 8, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job Description must be filled in", vbExclamation, "Job Instruction Entry")
            ElseIf dms.get_data("JobCard", 9, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job time must be filled in", vbExclamation, "Job Instruction Entry")
            Else
                If dms.get_data("JobCard", 7, _RequestNo, JobLine) = "" Then dms.set_data("JobCard", 7, _RequestNo, JobLine, "N")
                If dms.get_data("JobCard", 55, _RequestNo, JobLine) = "" Then dms.set_data("JobCard", 55, _RequestNo, JobLine, "1")
                If dms.get_data("Jobcard", 5, _RequestNo, 0) = "" Then dms.set_data("Jobcard", 5, _RequestNo, 0, dms.get_data("JobCard", 8, _RequestNo, JobLine))
                ' The checked box marks the line in field 214 and stores request and line, joined
                ' by VM, in the record-level field 215; FormClosed writes the same values again on
                ' every close.
                If Me.chkMenuPVat.Checked Then
                    dms.set_data("Jobcard", 214, _RequestNo, JobLine, "1")
                    dms.set_data("Jobcard", 215, 0, 0, _RequestNo & VM & JobLine)
                Else
                    dms.set_data("Jobcard", 214, _RequestNo, JobLine, "0")
                End If
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnAddJobDesc_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the clicked button to a job card field and a tmpData mirror: customer 90/1, warranty
    ''' 88/3, job card 89/2. Nothing happens while the note text in tmpData field 4 is empty.
    ''' </summary>
    Private Sub btnNote_Click(sender As Object, e As EventArgs) Handles btnAddCustomerNote.Click, btnAddWarrantyNote.Click, btnAddJobCardNote.Click
        Try
            Dim Amc As Integer
            Dim jobAmc As Integer
            If sender.name = "btnAddCustomerNote" Then Amc = 90 : jobAmc = 1
            If sender.name = "btnAddWarrantyNote" Then Amc = 88 : jobAmc = 3
            If sender.name = "btnAddJobCardNote" Then Amc = 89 : jobAmc = 2
            If dms.get_data("tmpData", 4, 0, 0) <> "" Then
                ' Each entry is "time date staff : text"; the first note is stored directly, and
                ' later ones are appended after "~" in the job card and after a carriage return in
                ' the scratch mirror.
                If dms.get_data("JobCard", Amc, _RequestNo, JobLine) = "" Then
                    dms.set_data("JobCard", Amc, _RequestNo, JobLine, Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.get_data("tmpData", 4, 0, 0))
                    dms.set_data("tmpData", jobAmc, 0, 0, Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.get_data("tmpData", 4, 0, 0))
                Else
                    dms.set_data("JobCard", Amc, _RequestNo, JobLine, dms.get_data("JobCard", Amc, _RequestNo, JobLine) & "~" & Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.get_data("tmpData", 4, 0, 0))
                    dms.set_data("tmpData", jobAmc, 0, 0, dms.get_data("tmpData", jobAmc, 0, 0) & vbCr & Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.get_data("tmpData", 4, 0, 0))
                End If

                dms.set_data("tmpData", 4, 0, 0, "")
                dms.NoEvents = False
                dms.RefreshControls()
                ' No dialog result is set here, so the Closing handler decides it: OK in edit
                ' mode, Cancel in add mode.
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnNote_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmAddOperation_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' In add mode, any result except OK (including the starting Abort) becomes Cancel; in
            ' edit mode the result is always OK.
            If Not Me.Edit And Not Me.DialogResult = DialogResult.OK Then Me.DialogResult = DialogResult.Cancel
            If Me.Edit Then Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            WriteDiagnostics("frmAddOperation_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtJobDescription_DmsUpdated() Handles txtJobDescription.DmsUpdated

    End Sub

    ''' <summary>
    ''' Loads the job groups and repopulates the job list from the first group whose text contains
    ''' PageName, ignoring case: "serv" matches a "SERVICES" entry at position 3 and sets Temp field
    ''' 1 to 3. With no match, nothing changes.
    ''' </summary>
    Public Sub DefaultPage(PageName As String)
        Try
            dms.createrecord("JobGroups", "PROFILE.TABLES", "JOB.GROUPS", DorleVo.clsDmsData.ReadAction.Filed)
            For i As Integer = 1 To dms.get_Dcount("JobGroups", 1)
                If dms.get_data("JobGroups", 1, i, 0).ToUpper.IndexOf(PageName.ToUpper) >= 0 Then
                    PageName = currentJobPage
                    dms.set_data("Temp", 1, 0, 0, i)
                    dms.set_data("Temp", 2, 0, 0, _ModelCode)
                    dms.set_data("Temp", 3, 0, 0, dmsuser.BranchNo)
                    rptJobList.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET", dms.get_record("Temp"), False)
                    Exit For
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("DefaultPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Times above dmsuser.MinLabHours need confirmation; answering No clears field 9, so the Add
    ''' button then refuses the line until a time is entered.
    ''' </summary>
    Private Sub txtJobTime_DmsUpdated() Handles txtJobTime.DmsUpdated
        Try
            If dms.get_datanumeric("Jobcard", 9, _RequestNo, JobLine) > dmsuser.MinLabHours Then
                If DmsMsgbox("Are " & dms.get_datamr2("JobCard", 9, _RequestNo, JobLine) & " hours correct?", vbYesNo, "Labour Time Verification") = vbNo Then
                    dms.set_data("JobCard", 9, _RequestNo, JobLine, "")
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("txtJobTime_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtTimeAllowed_DmsUpdated() Handles txtTimeAllowed.DmsUpdated
        Try
            ' When authority entry 24 is set, the typed keyword must match it exactly, or the
            ' allowed time (field 188) is cleared. The same hours confirmation as for the job time
            ' follows.
            dms.createrecord("Authority", "PARAMETERS", "AUTHORITY.NUMBERS", DorleVo.clsDmsData.ReadAction.Filed)
            If dms.get_data("Authority", 24, 0, 0) <> "" Then
                If Microsoft.VisualBasic.InputBox("Enter Keyword (24) to authorise update", "Authority required") <> dms.get_data("Authority", 24, 0, 0) Then
                    dms.set_data("JobCard", 188, _RequestNo, JobLine, "")
                End If
            End If
            If dms.get_datanumeric("Jobcard", 188, _RequestNo, JobLine) > dmsuser.MinLabHours Then
                If DmsMsgbox("Are " & dms.get_datamr2("JobCard", 188, _RequestNo, JobLine) & " hours correct?", vbYesNo, "Labour Time Verification") = vbNo Then
                    dms.set_data("JobCard", 188, _RequestNo, JobLine, "")
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("txtTimeAllowed_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmAddOperation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus away from the control being typed in lets it raise its leave and validation
        ' events before the fields below are read.
        txtSubContractCharge.Focus()
        txtSubcontractDesc.Focus()
        ' On the subcontract page, the four checks from the subcontract button run again on any
        ' close, including Cancel, and cancel the close at the first empty field.
        If TabControl1.SelectedTabPage.Name = "tabSubContract" Then
            If dms.get_data("JobCard", 8, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job Description must be filled in", vbExclamation, "Sub Contract Entry")
                e.Cancel = True
                Exit Sub
            End If
            If dms.get_data("JobCard", 43, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Subcontract Supplier must be filled in!", vbExclamation, "Sub Contract Entry")
                e.Cancel = True
                Exit Sub
            End If
            If dms.get_data("JobCard", 44, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Subcontract Estimated Cost must be filled in!", vbExclamation, "Sub Contract Entry")
                e.Cancel = True
                Exit Sub
            End If
            If dms.get_data("JobCard", 12, _RequestNo, JobLine) = "" Then
                DmsMsgbox("Job charge must be filled in", vbExclamation, "Job Instruction Entry")
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtCustomerNotes_Load(sender As Object, e As EventArgs) Handles txtCustomerNotes.Load
        txtCustomerNotes.EnableAIButton()
    End Sub

    Private Sub frmAddOperation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.chkMenuPVat.Checked Then
            dms.set_data("Jobcard", 214, _RequestNo, JobLine, "1")
            dms.set_data("Jobcard", 215, 0, 0, _RequestNo & VM & JobLine)
        Else
            dms.set_data("Jobcard", 214, _RequestNo, JobLine, "0")
        End If
    End Sub

    Private Sub rptJobList_PopulateComplete(Sender As DorleVo.DmsReport) Handles rptJobList.PopulateComplete
        _populating = False
    End Sub

    ''' <summary>
    ''' Lists the rows whose field 67 equals the request number, taking technician, on/off dates and
    ''' times, taken and allocated values from fields 66, 68-72 and 189.
    ''' </summary>
    Private Sub PopulateClockedTime()
        Dim currentJobLine As Integer = _RequestNo
        Try
            Dim count As Integer = dms.get_Dcount("Jobcard", 65, 0)
            Dim i As Integer
            Dim totalTime As Decimal
            ' display the clocked time table
            totalTime = 0
            With Me.tblClockedTime
                .Cols = 7
                .ColHeaderDesc(1) = "Technician"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Date On"
                .ColWidth(2) = 50
                .ColHeaderDesc(3) = "Time On"
                .ColWidth(3) = 50

                .ColHeaderDesc(4) = "Date Off"
                .ColWidth(4) = 50
                .ColHeaderDesc(5) = "Time Off"
                .ColWidth(5) = 50
                .ColHeaderDesc(6) = "Taken"
                .ColWidth(6) = 50
                .ColHeaderDesc(7) = "Allocated"
                .ColWidth(7) = 50
                .ColJustification(8) = HorizontalAlignment.Right
                .resizeTable()
                For i = 1 To count
                    If dms.get_data("Jobcard", 67, i, 0).ToInt = currentJobLine Then
                        totalTime += dms.get_data("Jobcard", 72, i, 0)
                        Me.tblClockedTime.AddRow(New String() {dms.get_data("Jobcard", 66, i, 0), dms.get_dataDate("Jobcard", 68, i, 0), dms.get_dataTime("Jobcard", 69, i, 0), dms.get_dataDate("Jobcard", 70, i, 0), dms.get_dataTime("Jobcard", 71, i, 0), dms.get_datamr2("Jobcard", 72, i, 0), dms.get_datamr2("Jobcard", 189, i, 0)}, False, False)
                    End If
                Next
                ' Raw field 72 values are summed and then divided by 100 for the total row: raw
                ' 150 and 75 give "2.25".
                totalTime = totalTime / 100
                Me.tblClockedTime.AddRow(New String() {"Total", "", "", "", "", totalTime.ToString("0.00"), ""}, False, False)
            End With
        Catch ex As Exception
            WriteDiagnostics("PopulateClockedTime - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The PageList record is read from JOB.GROUPS once and reused afterwards. Column 1, zero
    ''' width, keeps each group's original position so a row click can pass it to the job code
    ''' query.
    ''' </summary>
    Private Sub PopulatePageList()
        If Not dms.RecordExists("PageList") Then dms.createrecord("PageList", "PROFILE.TABLES", "JOB.GROUPS", DorleVo.clsDmsData.ReadAction.AllCos)
        With TblJobCode
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "#"
            .ColWidth(1) = 0
            .ColHeaderDesc(2) = "Job Code"
            .ColWidth(2) = .Width
        End With
        Dim count As Integer = dms.get_Dcount("PageList", 1)
        Dim i As Integer
        dms.NoEvents = True
        For i = 1 To count
            ' Blank entries and entries starting with "*" are skipped without renumbering, so
            ' positions still match the table. MOT and SERVICES are found only on an exact,
            ' case-insensitive match.
            If Not (dms.get_data("PageList", 1, i, 0).StartsWith("*")) And dms.get_data("PageList", 1, i, 0) <> "" Then
                If dms.get_data("PageList", 1, i, 0).ToUpper = "MOT" Then MotPos = i
                If dms.get_data("PageList", 1, i, 0).ToUpper = "SERVICES" Then servicePos = i
                TblJobCode.AddRow(New String() {i, dms.get_data("PageList", 1, i, 0)}, False, False)
            End If
        Next
        dms.NoEvents = False
    End Sub

    Private Sub TblJobCode_RowClick(RowNo As Integer) Handles TblJobCode.RowClick
        ' Ignores clicks until the previous refresh finishes, so only one fetch runs at a time.
        If _populating Then
            Exit Sub
        End If
        _populating = True
        Try
            ' The hidden column holds the group position, which becomes Temp field 1, with the
            ' model and branch in fields 2 and 3, as in Load.
            dms.set_data("Temp", 1, 0, 0, TblJobCode.data(RowNo, 1, 1))
            dms.set_data("Temp", 2, 0, 0, _ModelCode)
            dms.set_data("Temp", 3, 0, 0, dmsuser.BranchNo)
            rptJobList.PopulateCallPhantomAsync("WIN.WORKS.JOB.CODE.GET", dms.get_record("Temp"), False)
        Catch ex As Exception
            WriteDiagnostics("txtJobPage_Changed - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
