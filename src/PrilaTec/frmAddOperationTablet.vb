' A touch-screen dialog that adds one job line to a job card, or edits an existing one, by reading
' and writing fields of a "JobCard" record held in dms at the position (_RequestNo, JobLine). Each
' constructor loads the caller's job card, points every bound text box at that position, and saves
' a copy in "bkp". The Load handler restores that copy and fills the job-code list. The line is
' then filled in one of three ways: by picking a list row (AddJob), through the job-description
' tab, or through the subcontract tab, and each of these closes the form once it succeeds. Callers
' read the result back through the Jobcard property, and the Closing handler decides the final
' DialogResult.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports PrideRel
Imports DmsPurchaseOrder
Imports System.Security
Public Class frmAddOperationTablet
    Inherits frmDmsBaseTouch
    ''' <summary>
    ''' The third argument of every dms.data call on "JobCard" in this form, and the Vmc of every
    ''' bound control. Set once by the constructor in use.
    ''' </summary>
    Private ReadOnly _RequestNo As Integer
    ''' <summary>
    ''' The line position the form works on, passed as the fourth dms.data argument and as each
    ''' control's Svmc. In add mode it is one past the current count, so it names a line that does
    ''' not exist yet.
    ''' </summary>
    Private ReadOnly JobLine As Integer
    Private ReadOnly _ModelCode As String
    ''' <summary>
    ''' True only when the edit constructor ran. The Closing handler then forces the result to OK.
    ''' </summary>
    Private ReadOnly Edit As Boolean = False
    Private _Mot As Boolean
    ''' <summary>
    ''' Backing field for TechnicianOnly. While it is True, the form keeps the job card notes tab
    ''' selected.
    ''' </summary>
    Private _technicianonly As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        dms = New clsDmsData
        dmsuser = New User(False)


    End Sub

    ''' <summary>
    ''' Add mode. Creates the "JobCard" record, replaces its content with the job card passed in,
    ''' and places the new line after the existing ones.
    ''' </summary>
    Public Sub New(jobcard As DynamicArray, requestNo As Integer)
        MyBase.New()

        InitializeComponent()
        dms = New clsDmsData
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
        dms.record("JobCard") = jobcard
        _RequestNo = requestNo
        _ModelCode = dms.data("JobCard", 42, 0, 0)
        ' Dcount of field 7 at this request plus one. For example, if 3 lines already exist,
        ' JobLine is 4.
        JobLine = dms.Dcount("JobCard", 7, _RequestNo) + 1
        ' Each control below gets the same (_RequestNo, JobLine) pair, so all of them read and
        ' write the new line.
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

        ' "tmpData" holds the note text shown and typed on the notes tabs (see btnNote_Click). In
        ' add mode its fields start empty.
        dms.CreateRecordOnly("tmpData")
        ' This flag is written into the job card before the "bkp" copy is taken, so the Load
        ' handler's restore keeps it.
        dms.datanumeric("JobCard", 55, _RequestNo, JobLine) = 1
        btnAddJobDesc.Text = "Add"
        ' Abort is the starting result in add mode. The Closing handler turns anything except OK
        ' into Cancel.
        DialogResult = DialogResult.Abort

        ' Notes tabs are removed in add mode, so only the job code, description and subcontract
        ' paths remain.
        TabControl1.TabPages.Remove(tabWarrantyNotes)
        TabControl1.TabPages.Remove(tabCustomerNotes)

        TabControl1.SelectedTabPage = tabJobCode
        dms.RefreshControls()
        ' Snapshot taken last, after every field set in this constructor. frmAddOperation_Load
        ' copies it back into "JobCard".
        dms.CreateRecordOnly("bkp")
        dms.record("bkp") = dms.record("JobCard")
    End Sub

    ''' <summary>
    ''' Add mode for a test job. Works like the two-argument constructor, but also fills the
    ''' request's field 5 and sets Temp field 1 before the snapshot.
    ''' </summary>
    Public Sub New(jobcard As DynamicArray, RequestNo As Integer, Mot As Boolean)
        MyBase.New()
        InitializeComponent()
        dms = New clsDmsData
        _Mot = Mot
        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
        dms.record("JobCard") = jobcard
        _RequestNo = RequestNo
        ' Fills field 5 only when it is empty. Because this happens before the snapshot, it
        ' survives the restore in the Load handler.
        If Mot Then
            If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then dms.data("Jobcard", 5, _RequestNo, 0) = "Due for MOT"
        End If
        _ModelCode = dms.data("JobCard", 42, 0, 0)
        JobLine = dms.Dcount("JobCard", 7, _RequestNo) + 1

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
        dms.datanumeric("JobCard", 55, _RequestNo, JobLine) = 1
        btnAddJobDesc.Text = "Add"
        DialogResult = DialogResult.Abort

        TabControl1.TabPages.Remove(tabWarrantyNotes)
        TabControl1.TabPages.Remove(tabCustomerNotes)

        TabControl1.SelectedTabPage = tabJobCode
        ' Temp field 1 is part of the record sent with the job-code lookup in the Load handler and
        ' in txtJobPage_Changed.
        dms.data("Temp", 1, 0, 0) = "2"
        dms.CreateRecordOnly("bkp")
        dms.record("bkp") = dms.record("JobCard")
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Edit mode for an existing line. JobLine is taken from the caller rather than counted, and
    ''' the result is always OK when the form closes.
    ''' </summary>
    Public Sub New(jobcard As DynamicArray, RequestNo As Integer, JobLineNo As Integer)
        MyBase.New()
        InitializeComponent()
        dms = New clsDmsData
        _RequestNo = RequestNo
        JobLine = JobLineNo

        dms.createrecord("JobCard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
        dms.record("JobCard") = jobcard
        _ModelCode = dms.data("JobCard", 42, 0, 0)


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

        ' Copies the line's three note fields into tmpData fields 1 to 3 for display. Any read
        ' that throws leaves that field empty instead of stopping the constructor.
        dms.CreateRecordOnly("tmpData")
        Try
            dms.data("tmpData", 1, 0, 0) = dms.data("JobCard", 90, _RequestNo, JobLine)
        Catch
            dms.data("tmpData", 1, 0, 0) = ""
        End Try
        Try
            dms.data("tmpData", 2, 0, 0) = dms.data("JobCard", 89, _RequestNo, JobLine)
        Catch
            dms.data("tmpData", 2, 0, 0) = ""
        End Try
        Try
            dms.data("tmpData", 3, 0, 0) = dms.data("JobCard", 88, _RequestNo, JobLine)
        Catch
            dms.data("tmpData", 3, 0, 0) = ""
        End Try
        dms.RefreshControls()

        ' Edit can be assigned here because a ReadOnly field may be set inside a constructor.
        Edit = True
        ' A line whose field 7 is "S" is treated as a subcontract. It keeps only the subcontract
        ' tab, and every other line keeps only the job description tab.
        If dms.data("JobCard", 7, _RequestNo, JobLine) = "S" Then
            TabControl1.TabPages.Remove(tabJobDescription)
        Else
            TabControl1.TabPages.Remove(tabSubContract)
        End If

        AcceptButton = btnAddJobDesc
        btnAddJobDesc.Text = "Update"
        DialogResult = DialogResult.OK
        ' Selects the tab that was kept above and points AcceptButton at that tab's save button.
        If dms.data("JobCard", 7, _RequestNo, JobLine) = "S" Then
            TabControl1.SelectedTabPage = tabSubContract
            AcceptButton = btnAddSubContract
        Else
            TabControl1.SelectedTabPage = tabJobDescription
        End If
        ' Taken after the tmpData copies. The edit path never changes JobCard before this, so the
        ' restore in the Load handler gives back the caller's data.
        dms.CreateRecordOnly("bkp")
        dms.record("bkp") = dms.record("JobCard")

    End Sub

    ''' <summary>
    ''' Repeats the job-code lookup with the current model code and branch, then hides column 6 of
    ''' the list.
    ''' </summary>
    Private Sub txtJobPage_Changed() Handles txtJobPage.Changed
        Try
            dms.data("Temp", 2, 0, 0) = _ModelCode
            dms.data("Temp", 3, 0, 0) = dmsuser.BranchNo
            tblJobList.PopulateCall("WIN.WORKS.JOB.CODE.GET", dms.record("Temp"))
            tblJobList.ColWidth(6) = 0
        Catch ex As Exception
            WriteDiagnostics("txtJobPage_Changed - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Setting this to True jumps to the job card notes tab. TabControl1_SelectedPageChanged then
    ''' forces that tab back whenever another one is picked.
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
    ''' Chooses the AcceptButton and the focused note box from the selected page's TabIndex, not
    ''' from its position. Removing a tab therefore does not shift these cases.
    ''' </summary>
    Private Sub TabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged, tabSubContract.Click
        Try
            If TechnicianOnly Then
                TabControl1.SelectedTabPage = tabJobCardNotes
            End If
            If IsNothing(TabControl1.SelectedTabPage) Then Exit Sub
            Select Case TabControl1.SelectedTabPage.TabIndex
                Case 0
                    AcceptButton = btnAddJobDesc
                    txtJobDescription.Vmc = _RequestNo
                Case 1
                    txtWarrantyNotes.Select()
                    AcceptButton = btnAddWarrantyNote
                Case 2
                    txtCustomerNotes.Select()
                    AcceptButton = btnAddCustomerNote
                Case 3
                    AcceptButton = btnAddSubContract
                    ' The subcontract page changes txtJobDescription's Vmc to 200. Case 0 sets it
                    ' back to _RequestNo when the description page is selected again.
                    txtJobDescription.Vmc = 200
                Case 4
                    AcceptButton = btnSelect
                Case 5
                    txtTechsNotes.Select()
                    AcceptButton = btnAddJobCardNote
            End Select

        Catch ex As Exception
            WriteDiagnostics("TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Try
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
        Catch ex As Exception
            WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Restores "JobCard" from "bkp". Any value assigned through the Jobcard property between
    ''' construction and load is therefore replaced by the snapshot.
    ''' </summary>
    Private Sub frmAddOperation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            dms.record("JobCard") = dms.record("bkp")

            dms.data("Temp", 2, 0, 0) = dms.data("JobCard", 42, 0, 0)
            Dim vatfreemenu = dms.data("JobCard", 214, _RequestNo, JobLine)
            ' Any value of field 214 other than exactly "1" (empty included) is stored as "0".
            ' btnAddJobDesc_Click later writes this flag back to the line.
            dms.data("vatfreemenu", 1, 0, 0) = IIf(vatfreemenu = "1", "1", "0")
            dms.data("Temp", 3, 0, 0) = dmsuser.BranchNo
            ' Uses the waiting form of the call here, whereas txtJobPage_Changed and DefaultPage
            ' use PopulateCall.
            tblJobList.PopulateCallWaiting("WIN.WORKS.JOB.CODE.GET", dms.record("Temp"))

        Catch ex As Exception
            WriteDiagnostics("frmAddOperation_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblJobList_RowSelected(RowNo As Integer) Handles tblJobList.RowSelected
        Try
            AddJob(RowNo)
        Catch ex As Exception
            WriteDiagnostics("tblJobList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies list columns 1, 7, 3, 5, 4, 6 and 8 of the chosen row into the new line. It closes
    ''' with OK at once when the row has column 3; otherwise it moves to the description tab for the
    ''' user to finish.
    ''' </summary>
    Private Sub AddJob(RowNo As Integer)
        Try

            dms.data("JobCard", 7, _RequestNo, JobLine) = tblJobList.data(RowNo, 1, 1)
            dms.data("JobCard", 8, _RequestNo, JobLine) = tblJobList.data(RowNo, 7, 1)
            ' Columns 3, 5 and 4 are written only when not empty, so an empty cell keeps whatever
            ' the line already holds.
            If tblJobList.data(RowNo, 3, 1) <> "" Then dms.datamr2("JobCard", 9, _RequestNo, JobLine) = tblJobList.data(RowNo, 3, 1)
            If tblJobList.data(RowNo, 5, 1) <> "" Then dms.datamr2("JobCard", 10, _RequestNo, JobLine) = tblJobList.data(RowNo, 5, 1)
            If tblJobList.data(RowNo, 4, 1) <> "" Then dms.datamr2("JobCard", 11, _RequestNo, JobLine) = tblJobList.data(RowNo, 4, 1)
            dms.data("JobCard", 27, _RequestNo, JobLine) = tblJobList.data(RowNo, 6, 1)
            dms.data("JobCard", 55, _RequestNo, JobLine) = "1"

            If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then
                dms.data("Jobcard", 5, _RequestNo, 0) = dms.data("JobCard", 8, _RequestNo, JobLine)
            End If
            ' An empty column 8 is written back into the list row as "0" first, so field 188
            ' always gets a value.
            If tblJobList.data(RowNo, 8, 1) = "" Then tblJobList.data(RowNo, 8, 1) = CStr(0)
            dms.datamr2("JobCard", 188, _RequestNo, JobLine) = tblJobList.data(RowNo, 8, 1)
            ' Column 3 is the value copied into field 9, which btnAddJobDesc_Click requires. With
            ' it present, nothing more is needed. For example, a row with "1.5" closes the form,
            ' while a row with an empty cell leaves focus on txtJobTime.
            If tblJobList.data(RowNo, 3, 1) <> "" Then
                DialogResult = DialogResult.OK
                Close()
                Exit Sub
            End If
            TabControl1.SelectedTabPage = tabJobDescription
            AcceptButton = btnAddJobDesc
            txtJobTime.Focus()
        Catch ex As Exception
            WriteDiagnostics("AddJob - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddJobLines(jobLines As DynamicArray)

        Dim jobLinesCount = jobLines.DCount(2)
        Dim MasterJobCode As String = jobLines.Extract(1)
        Dim LocalCounter As Integer = 0
        For ctr As Integer = 1 To jobLinesCount
            Try
                ' Each code is tagged with "~FCJ" plus the master code from attribute 1. The
                ' description also gets the master code appended.
                dms.data("JobCard", 7, _RequestNo, JobLine + LocalCounter) = jobLines.Extract(2, ctr) & "~FCJ" & MasterJobCode
                dms.data("JobCard", 8, _RequestNo, JobLine + LocalCounter) = jobLines.Extract(10, ctr) & MasterJobCode
                dms.datamr2("JobCard", 9, _RequestNo, JobLine + LocalCounter) = jobLines.Extract(4, ctr)
                dms.data("JobCard", 27, _RequestNo, JobLine + LocalCounter) = "1"

                dms.data("JobCard", 55, _RequestNo, JobLine + LocalCounter) = "1"
                If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then
                    dms.data("Jobcard", 5, _RequestNo, 0) = dms.data("JobCard", 8, _RequestNo, JobLine + LocalCounter)
                End If
                ' Only the first line gets the value from attribute 11, or from attribute 22 when
                ' 11 is empty, and the later lines get 0. When both are empty, field 10 is left as
                ' it was.
                If jobLines.Extract(11) <> "" Then
                    If ctr = 1 Then
                        dms.data("JobCard", 10, _RequestNo, JobLine + LocalCounter) = jobLines.Extract(11)
                    Else
                        dms.data("JobCard", 10, _RequestNo, JobLine + LocalCounter) = CStr(0)
                    End If

                ElseIf jobLines.Extract(22) <> "" Then
                    If ctr = 1 Then
                        dms.data("JobCard", 10, _RequestNo, JobLine + LocalCounter) = jobLines.Extract(22)
                    Else
                        dms.data("JobCard", 10, _RequestNo, JobLine + LocalCounter) = CStr(0)
                    End If
                End If
                ' The counter goes up only after a line is written without error. If an entry
                ' throws, the next entry writes to the same line number.
                LocalCounter += 1
            Catch ex As Exception
                WriteDiagnostics("AddJobLine multiJobs- Error: " & ex.Message, Nothing)
            End Try
        Next
        DialogResult = DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Fills the new line from a single code, time and description, then closes with OK. It does
    ''' not check that the values are non-empty.
    ''' </summary>
    Private Sub AddJobLine(jobCode As String, jobtime As String, jobdesc As String)
        Try
            dms.data("JobCard", 7, _RequestNo, JobLine) = jobCode
            dms.data("JobCard", 8, _RequestNo, JobLine) = jobdesc
            dms.datamr2("JobCard", 9, _RequestNo, JobLine) = jobtime
            dms.data("JobCard", 27, _RequestNo, JobLine) = "1"

            dms.data("JobCard", 55, _RequestNo, JobLine) = "1"
            If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then
                dms.data("Jobcard", 5, _RequestNo, 0) = dms.data("JobCard", 8, _RequestNo, JobLine)
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("AddJobLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Data into the top-level field named by Amc, so it applies to the whole job card
    ''' rather than to this line.
    ''' </summary>
    Private Sub UpdateJobCard(Amc As String, Data As String)
        Try
            dms.data("JobCard", Amc, 0, 0) = Data

        Catch ex As Exception
            WriteDiagnostics("UpdateJobCard - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Callers read the edited job card back through this after the dialog closes.
    ''' </summary>
    Public Property Jobcard As DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
        Set(value As DynamicArray)
            dms.record("JobCard") = value
        End Set
    End Property

    ''' <summary>
    ''' Checks fields 8, 43, 44 and 12 in that order, and stops at the first empty one with a
    ''' message. Only then does it mark the line as subcontract ("S") and close with OK.
    ''' </summary>
    Private Sub btnAddSubcontractJob_Click(sender As Object, e As EventArgs) Handles btnAddSubContract.Click
        Try
            If dms.data("JobCard", 8, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Job Description must be filled in", MsgBoxStyle.Exclamation, "Sub Contract Entry")
                Exit Sub
            End If
            If dms.data("JobCard", 43, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Subcontract Supplier must be filled in!", MsgBoxStyle.Exclamation, "Sub Contract Entry")
                Exit Sub
            End If
            If dms.data("JobCard", 44, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Subcontract Estimated Cost must be filled in!", MsgBoxStyle.Exclamation, "Sub Contract Entry")
                Exit Sub
            End If
            If dms.data("JobCard", 12, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Job charge must be filled in", MsgBoxStyle.Exclamation, "Job Instruction Entry")
                Exit Sub
            End If
            ' This "S" is what the edit constructor later tests to reopen the line on the
            ' subcontract tab.
            dms.data("JobCard", 7, _RequestNo, JobLine) = "S"
            dms.data("JobCard", 55, _RequestNo, JobLine) = "1"
            If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then
                dms.data("Jobcard", 5, _RequestNo, 0) = dms.data("JobCard", 8, _RequestNo, JobLine)
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("btnAddSubcontractJob_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Needs both a description (field 8) and a time (field 9). txtJobTime_DmsUpdated may have
    ''' blanked the time, which blocks the save until it is entered again.
    ''' </summary>
    Private Sub btnAddJobDesc_Click(sender As Object, e As EventArgs) Handles btnAddJobDesc.Click
        Try
            If dms.data("JobCard", 8, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Job Description must be filled in", MsgBoxStyle.Exclamation, "Job Instruction Entry")
                Exit Sub
            End If
            If dms.data("JobCard", 9, _RequestNo, JobLine) = "" Then
                clsDmsData.DmsMsgbox("Job time must be filled in", MsgBoxStyle.Exclamation, "Job Instruction Entry")
                Exit Sub
            End If
            ' A line with no code from the list is saved with code "N".
            If dms.data("JobCard", 7, _RequestNo, JobLine) = "" Then dms.data("JobCard", 7, _RequestNo, JobLine) = "N"
            If dms.data("Jobcard", 5, _RequestNo, 0) = "" Then
                dms.data("Jobcard", 5, _RequestNo, 0) = dms.data("JobCard", 8, _RequestNo, JobLine)
            End If
            ' The flag comes from frmAddOperation_Load. When it is "1", field 215 is set to this
            ' request and line, joined by clsDmsData.VM, replacing any earlier value.
            If dms.data("vatfreemenu", 1, 0, 0) = "1" Then
                dms.data("Jobcard", 214, _RequestNo, JobLine) = "1"
                dms.data("Jobcard", 215, 0, 0) = _RequestNo & clsDmsData.VM & JobLine
            Else
                dms.data("Jobcard", 214, _RequestNo, JobLine) = "0"
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("btnAddJobDesc_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' One handler for the three note buttons. The button's name picks the JobCard note field (90,
    ''' 88 or 89) and the tmpData display field (1, 3 or 2) that it writes to.
    ''' </summary>
    Private Sub btnNote_Click(sender As Object, e As EventArgs) Handles btnAddCustomerNote.Click, btnAddWarrantyNote.Click, btnAddJobCardNote.Click
        Try
            Dim jobCardParam As Integer
            Dim tmpDataParam As Integer
            If sender.name = "btnAddCustomerNote" Then
                jobCardParam = 90
                tmpDataParam = 1
            End If
            If sender.name = "btnAddWarrantyNote" Then
                jobCardParam = 88
                tmpDataParam = 3
            End If
            If sender.name = "btnAddJobCardNote" Then
                jobCardParam = 89
                tmpDataParam = 2
            End If
            ' tmpData field 4 holds the typed note. If it is empty, nothing is saved and the form
            ' stays open.
            If dms.data("tmpData", 4, 0, 0) <> "" Then
                If dms.data("JobCard", jobCardParam, _RequestNo, JobLine) = "" Then
                    ' Each entry is the short time, the short date, the staff name, " : ", then
                    ' the text.
                    dms.data("JobCard", jobCardParam, _RequestNo, JobLine) = Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.data("tmpData", 4, 0, 0)
                    dms.data("tmpData", tmpDataParam, 0, 0) = Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.data("tmpData", 4, 0, 0)
                Else
                    ' Entries are joined with "~" in the job card but with a carriage return in
                    ' tmpData, which is only used for display.
                    dms.data("JobCard", jobCardParam, _RequestNo, JobLine) = dms.data("JobCard", jobCardParam, _RequestNo, JobLine) & "~" & Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.data("tmpData", 4, 0, 0)
                    dms.data("tmpData", tmpDataParam, 0, 0) = dms.data("tmpData", tmpDataParam, 0, 0) & vbCr & Now.ToShortTimeString & " " & Now.ToShortDateString & " " & dmsuser.StaffName & " : " & dms.data("tmpData", 4, 0, 0)
                End If
                ' Clears the input and refreshes the bound controls before closing. In add mode
                ' this path closes with Cancel, because nothing here sets OK.
                dms.data("tmpData", 4, 0, 0) = ""
                dms.NoEvents = False
                dms.RefreshControls()
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnNote_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the result the caller sees. Edit mode always gives OK, even after a cancel button. Add
    ''' mode gives OK only if a save path set it, and Cancel otherwise.
    ''' </summary>
    Private Sub frmAddOperation_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Try
            If Not Edit And DialogResult <> Windows.Forms.DialogResult.OK Then DialogResult = DialogResult.Cancel
            If Edit Then DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            WriteDiagnostics("frmAddOperation_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtJobDescription_DmsUpdated() Handles txtJobDescription.DmsUpdated

    End Sub


    ''' <summary>
    ''' Finds the first JOB.GROUPS entry whose name contains PageName, ignoring case, and lists its
    ''' job codes with that entry's position in Temp field 1. If nothing matches, the list is left
    ''' unchanged.
    ''' </summary>
    Public Sub DefaultPage(PageName As String)
        Try
            dms.createrecord("JobGroups", "PROFILE.TABLES", "JOB.GROUPS", clsDmsData.ReadAction.Read)
            For ctr As Integer = 1 To dms.Dcount("JobGroups", 1, 0)
                ' This is a substring test, so "oil" matches "Oil Service" as well as "Boiler
                ' Oil", and the earlier entry wins.
                If dms.data("JobGroups", 1, ctr, 0).ToUpper.IndexOf(PageName.ToUpper) >= 0 Then
                    dms.data("Temp", 1, 0, 0) = ctr
                    dms.data("Temp", 2, 0, 0) = _ModelCode
                    dms.data("Temp", 3, 0, 0) = dmsuser.BranchNo
                    tblJobList.PopulateCall("WIN.WORKS.JOB.CODE.GET", dms.record("Temp"))
                    tblJobList.ColWidth(6) = 0
                    Exit For
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("DefaultPage - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A job time below dmsuser.MinLabHours needs confirmation. For example, with a minimum of 0.5
    ''' and an entry of 0.2, answering No blanks the time.
    ''' </summary>
    Private Sub txtJobTime_DmsUpdated() Handles txtJobTime.DmsUpdated
        Try

            If dms.datanumeric("Jobcard", 9, _RequestNo, JobLine) < dmsuser.MinLabHours Then
                If clsDmsData.DmsMsgbox("Are " & dms.datamr2("JobCard", 9, _RequestNo, JobLine) & " hours correct?", MsgBoxStyle.YesNo, "Labour Time Verification") = vbNo Then
                    dms.data("JobCard", 9, _RequestNo, JobLine) = ""
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("txtJobTime_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Re-checks a changed time-allowed value (field 188). When authority entry 24 is set, the
    ''' typed keyword must match it or the value is blanked. After that, a value above MinLabHours
    ''' must be confirmed.
    ''' </summary>
    Private Sub txtTimeAllowed_DmsUpdated() Handles txtTimeAllowed.DmsUpdated
        Try
            dms.createrecord("Authority", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.Read)
            ' When entry 24 is empty, no keyword is asked for.
            If dms.data("Authority", 24, 0, 0) <> "" Then
                If Microsoft.VisualBasic.InputBox("Enter Keyword (24) to authorise update", "Authority required") <> dms.data("Authority", 24, 0, 0) Then dms.data("JobCard", 188, _RequestNo, JobLine) = ""
            End If


            If dms.datanumeric("Jobcard", 188, _RequestNo, JobLine) > dmsuser.MinLabHours Then
                If clsDmsData.DmsMsgbox("Are " & dms.datamr2("JobCard", 188, _RequestNo, JobLine) & " hours correct?", MsgBoxStyle.YesNo, "Labour Time Verification") = vbNo Then
                    dms.data("JobCard", 188, _RequestNo, JobLine) = ""
                End If

            End If

        Catch ex As Exception
            WriteDiagnostics("txtTimeAllowed_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all cancel buttons. It only closes the form, so the result comes from
    ''' frmAddOperation_Closing.
    ''' </summary>
    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel1.Click, btnCancel2.Click, btnCancel3.Click, btnCancel4.Click, btnCancel.Click, btnCancel5.Click
        Try
            Close()
        Catch ex As Exception
            WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
