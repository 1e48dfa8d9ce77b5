''' <summary>
''' Lets a user view per-branch settings and a shared list of contact methods, both held in the
''' "res" record that one INIT server call fills for a chosen branch. Loading starts at the user's
''' own branch, runs Initialise to fetch and show that branch, then runs GetDocMail. Initialise
''' snapshots the shown branch state into _record, so a later branch change can warn about unsaved
''' edits. The branch dialog reads the same "res" record, and choosing a new branch runs Initialise
''' again. The contact-method table is built only on the first Initialise, or again when Reset is
''' pressed.
''' </summary>
Public Class frmMimetoConfig

    ''' <summary>
    ''' Branch number whose settings are shown; its row sits in field _currBr + 1 of "res", so
    ''' branch 1 is field 2.
    ''' </summary>
    Private _currBr As Integer = 0
    Private _totBranches As Integer = 0
    Private _saved As Boolean = False
    Private _record As String = String.Empty

    ''' <summary>
    ''' Set after the first LoadMethods even when it failed, so later branch changes don't rebuild
    ''' the table.
    ''' </summary>
    Private _methodsGot As Boolean = False


    Private Sub frmMimetoConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _currBr = TalvoTia.frmDmsBase.dmsuser.BranchNo
            Initialise()
            GetDocMail()
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_frmMimetoConfig_Load - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub btnBranchChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBranchChange.Click
        Try
            ' Branch fields or check boxes that differ from the snapshot taken in Initialise count as unsaved.
            _saved = (_record = CurrentState())
            If _saved = False Then
                ' Choosing No returns before the dialog opens; Yes, or an unchanged state, falls
                ' through to ShowBranchChange.
                If DorleVo.clsDmsData.DmsMsgbox("Are you sure you want to cahnge branch without saving your changes", MsgBoxStyle.YesNo, "Please Confirm") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_btnBranchChange_Click - Error: " & ex.Message)
        End Try
        ' This call is outside the Try, so a failure in the unsaved check still opens the branch
        ' dialog.
        ShowBranchChange()
    End Sub

    Private Sub LoadMethods()
        Try
            Dim total As Integer = 0
            Dim _contacts As Integer = 0
            Dim temp As String() = dms.get_record("res").StringVal.Split(DorleVo.clsDmsData.AM)
            total = Integer.Parse(dms.get_data("res", 1))
            ' In "res", field 1 holds the branch count, then one field per branch, then the method
            ' count, then the method rows. With 3 branches and 2 methods, the count is in field 5
            ' and the rows are fields 6 and 7.
            _contacts = Integer.Parse(dms.get_data("res", total + 2))

            With tblContactMethods
                .ClearTable()
                .ColHeaderDesc(1) = "Description"
                .ColHeaderDesc(2) = "Code"
                .ColHeaderDesc(3) = "Lead Time"
                .ColHeaderDesc(4) = "Ordinal"
                .ColHeaderDesc(5) = "Active"
                For row As Integer = (total + 3) To (total + 2 + _contacts)
                    ' The values of each row field become the cells of one table row.
                    .AddRow(dms.get_data("res", row).Split(DorleVo.clsDmsData.VM), False)
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_LoadMethods - Error: " & ex.Message)
        End Try
        _methodsGot = True
    End Sub

    Private Sub GetDocMail()
        Try
            ' Sends a one-field "tmp" record holding BLANK to the DOCMAIL program and keeps its
            ' reply in the "docmail" record.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "BLANK")
            dms.set_record("docmail", dms.CallProg("WIN.UTILS.ACMCFG.DOCMAIL", dms.get_record("tmp")))
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_GetDocMail - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Initialise()
        Try
            Dim total As Integer = 0
            _saved = False
            ' Records are created only when missing, so repeat calls on a branch change reuse
            ' them.
            If dms.RecordExists("branch") = False Then dms.CreateRecordOnly("branch")
            If dms.RecordExists("args") = False Then dms.CreateRecordOnly("args")
            If dms.RecordExists("res") = False Then dms.CreateRecordOnly("res")

            With dms
                .set_data("args", 1, 0, 0, _currBr.ToString())
                ' The branch number is the only argument; the reply replaces all of "res",
                ' including the method rows that LoadMethods reads.
                .set_record("res", .CallProg("WIN.UTILS.ACMCFG.INIT", .get_record("args")))
            End With

            If _methodsGot = False Then LoadMethods()

            ' A non-numeric count is ignored and leaves _totBranches at its last value.
            Try
                total = Integer.Parse(dms.get_data("res", 1))
                _totBranches = total
            Catch
            End Try

            ' Branch field 1 joins the row's second and first values as "second - first". Field 2
            ' takes the third value as a number; a non-numeric value throws and skips the radio,
            ' check box and snapshot updates.
            dms.set_data("branch", 1, 0, 0, dms.get_data("res", _currBr + 1, 2).ToString() & " - " & dms.get_data("res", _currBr + 1, 1).ToString)
            dms.set_datanumeric("branch", 2, 0, 0, Integer.Parse(dms.get_data("res", (_currBr + 1), 3).ToString()))

            ' A fourth value of "0" means overnight; any other value selects third party.
            rbOvernight.Checked = (dms.get_data("res", (_currBr + 1), 4).ToString() = "0")
            rbThirdParty.Checked = Not (rbOvernight.Checked)

            chkService.Checked = (dms.get_data("res", (_currBr + 1), 5).ToString() = "1")
            chkMot.Checked = (dms.get_data("res", (_currBr + 1), 6).ToString() = "1")
            chkVhc.Checked = (dms.get_data("res", (_currBr + 1), 7).ToString() = "1")

            ' Snapshot of the loaded branch fields and check boxes, which the branch-change check compares against.
            _record = CurrentState()

        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_Initialise - Error: " & ex.Message)
        End Try
    End Sub

    Private Function CurrentState() As String
        ' The branch record text and a bar, followed by the overnight, service, MOT and VHC flags
        ' run together, such as "…|TrueFalseTrueFalse".
        Return dms.get_record("branch").StringVal.ToString() & "|" & rbOvernight.Checked.ToString() & chkService.Checked.ToString() & chkMot.Checked.ToString() & chkVhc.Checked.ToString()
    End Function

    Private Sub ShowBranchChange()
        Try
            Dim ButtonForm As New frmMimetoChangeBranch
            ' The dialog gets the whole "res" text, branch rows and method rows alike.
            ButtonForm.BrData = dms.get_record("res").StringVal.ToString()
            ButtonForm.ShowDialog()
            ' A zero or negative choice, or the same branch, leaves the form unchanged without
            ' refetching.
            If ButtonForm.SelectedBranchNumber > 0 Then
                If _currBr <> ButtonForm.SelectedBranchNumber Then
                    _currBr = ButtonForm.SelectedBranchNumber
                    Initialise()
                End If
            End If
            ButtonForm.Dispose()
            ButtonForm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_ShowBranchChange - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub rbOvernight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOvernight.CheckedChanged
        Try
            ' Lead time can be edited only while overnight is selected.
            txtLead.Enabled = rbOvernight.Checked
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_rbOvernight_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rbThirdParty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbThirdParty.CheckedChanged
        Try
            btnImportRules.Enabled = rbThirdParty.Checked
        Catch ex As Exception
            WriteDiagnostics("frmMimetoConfig_rbThirdParty_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Rebuilds the table from the "res" reply already held rather than from a new server call,
        ' so table edits return to the last fetched state.
        LoadMethods()
    End Sub

    Private Sub btnImportRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportRules.Click

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

    End Sub

    Private Sub tblContactMethods_RowSelected(ByVal RowNo As Integer) Handles tblContactMethods.RowSelected

    End Sub

    Private Sub btnMethAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMethAdd.Click

    End Sub

    Private Sub btnMethRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMethRemove.Click

    End Sub
End Class
