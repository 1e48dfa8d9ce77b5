''' <summary>
''' Lets the user choose an active job type (skill), edit the bay parameters stored for it per
''' branch, and add skills. refreshSkills reads JOB.TYPES, keeps entries flagged "1", and gives
''' their names and table positions to the lookup. Choosing a skill loads the parameters keyed by
''' branch and that position. Records are written before each reload, and closing writes the current
''' one and then requests a rebuild.
''' </summary>
Public Class frmMotBaySetup

    Dim SkillIndex As String = Nothing
    Dim Skills As New List(Of String)
    Dim SkillIndexs As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMotBaySetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            refreshSkills()
        Catch ex As Exception
            WriteDiagnostics("frmMotBaySetup.vb_frmMotBaySetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            ' Saves the shown skill's edits before the rebuild is requested.
            dms.WriteRecord("CurrentSkill")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "Rebuild"
            dms.CallProg("WIN.WORKS.CALC.WYW.DIARY", dms.Record("tmp"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmMotBaySetup.vb_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lupSkillTypes_DmsChanged() Handles lupSkillTypes.DmsChanged
        Try
            ' Maps the displayed name back to its table position. With no match, SkillIndex keeps
            ' its previous value, since both paths reach RefreshData.
            For i = 0 To Skills.Count - 1
                If Skills(i) = Me.lupSkillTypes.SelectedText Then
                    SkillIndex = SkillIndexs(i)
                    GoTo RefreshData
                End If
            Next

RefreshData:
            dms.WriteRecord("CurrentSkill")
            ' Key example: branch 3 with skill position 2 gives WHILE.YOU.WAIT.BAYS.3.2.
            dms.createrecord("CurrentSkill", "PARAMETERS", "WHILE.YOU.WAIT.BAYS." & dmsuser.BranchNo & "." & SkillIndex, DorleVo.clsDmsData.ReadAction.ReadRecord)
            dms.RefreshControls()
            ' A lone empty value means no parameters exist yet for this skill, so the three boxes
            ' are blanked.
            If dms.Dcount("CurrentSkill", 0, 0) = "1" And dms.data("CurrentSkill", 1, 0, 0) = "" Then
                DmsTextBox1.Text = ""
                DmsTextBox2.Text = ""
                DmsTextBox3.Text = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMotBaySetup.vb_lupSkillTypes_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub refreshSkills()
        Skills = New List(Of String)
        SkillIndexs = New List(Of String)
        ' Both records are written before being re-read, so pending edits, such as a skill
        ' appended by BtnAdd_Click, are stored first.
        dms.WriteRecord("JobTypes")
        dms.WriteRecord("CurrentSkill")
        dms.createrecord("JobTypes", "PROFILE.TABLES", "JOB.TYPES", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Before any skill is chosen, SkillIndex is Nothing and concatenates as empty, so the key
        ' ends in a dot.
        dms.createrecord("CurrentSkill", "PARAMETERS", "WHILE.YOU.WAIT.BAYS." & dmsuser.BranchNo & "." & SkillIndex, DorleVo.clsDmsData.ReadAction.ReadRecord)
        dms.CreateRecordOnly("SkillList")
        For i = 1 To dms.Dcount("JobTypes", 1, 0)
            If dms.data("JobTypes", 2, i, 0) = "1" Then
                Skills.Add(dms.data("JobTypes", 1, i, 0))
                ' Stores the position within JOB.TYPES, not among active entries. If positions 1
                ' and 3 are active, the values are 1 and 3.
                SkillIndexs.Add(i)
                dms.data("SkillList", 1, dms.Dcount("SkillList", 1, 0) + 1, 0) = dms.data("JobTypes", 1, i, 0)
                dms.data("SkillList", 2, dms.Dcount("SkillList", 2, 0) + 1, 0) = i
            End If
        Next
        lupSkillTypes.Description = Skills.ToArray
        lupSkillTypes.Value = SkillIndexs.ToArray
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Dim NewSkill As String = Microsoft.VisualBasic.InputBox("Please enter the new skill: ", "Input Needed", "", -1, -1)
        If NewSkill <> "" Then
            For i = 1 To dms.Dcount("JobTypes", 1, 0)
                ' A case-insensitive match on an existing type marks it active (reactivating it if
                ' inactive) instead of appending another entry.
                If UCase(dms.data("JobTypes", 1, i, 0)) = UCase(NewSkill) Then
                    dms.data("JobTypes", 2, i, 0) = "1"
                    dms.WriteRecord("JobTypes")
                    refreshSkills()
                    dms.RefreshControls()
                    Exit Sub
                End If
            Next
            ' Appends at the next position and flags it active. The write happens inside
            ' refreshSkills.
            dms.data("JobTypes", 1, dms.Dcount("JobTypes", 1, 0) + 1, 0) = NewSkill
            dms.data("Jobtypes", 2, dms.Dcount("JobTypes", 2, 0) + 1, 0) = "1"
            refreshSkills()
            dms.RefreshControls()
        End If

    End Sub

End Class
