''' <summary>
''' Fetches hire budgets for the current staff number into the shared "Budget" record, lists the
''' returned branches in DmsLookup2 and posts the edited record back on OK. The lookup handlers
''' steer DmsTextBox1 to the budget cell for the chosen branch and month.
''' </summary>
Public Class frmAssetMaintainHireBudget

    Private _Branches() As String

    Private Sub frmAssetMaintainHireBudget_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.set_data("Budget", 5, 0, 0, dmsuser.StaffNo)
        dms.set_record("Budget", dms.CallProg("WIN.HIRE.BUDGETS.GET", dms.get_record("Budget")))
        ' A first attribute of "99" rejects the user; otherwise it holds value-mark-delimited
        ' branch names.
        If dms.get_data("Budget", 1, 0, 0) = "99" Then
            clsDmsData.DmsMsgbox("User must be a Sales Manager to change budgets", MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        Else
            _Branches = dms.get_data("Budget", 1, 0, 0).Split(clsDmsData.VM)
            If _Branches.Length > 0 Then
                LoadBranches()
            End If
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        dms.CallProg("WIN.HIRE.BUDGETS.SET", dms.get_record("Budget"))
        clsDmsData.DmsMsgbox("Please reselect the report to update with new targets", MsgBoxStyle.OkOnly, Nothing)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub LoadBranches()
        Dim lookup(_Branches.Length - 1) As String
        For count = 0 To _Branches.Length - 1
            ' Lookup values are 1-based positions, so three branches give "1", "2", "3".
            lookup(count) = (count + 1).ToString
        Next
        With DmsLookup2
            .Description = _Branches
            .Value = lookup
        End With
        ' Both selections start at "1" so the change handlers always have a number to convert.
        dms.set_data("branches", 1, 1, 0, "1")
        dms.set_data("month", 1, 1, 0, "1")
    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        ' Branch n maps to attribute n+1, because attribute 1 holds the branch list; the month
        ' selects the value position.
        DmsTextBox1.Amc = CInt(dms.get_data("branches", 1, 1, 0)) + 1
        DmsTextBox1.Vmc = CInt(dms.get_data("month", 1, 1, 0))
        dms.RefreshControls()
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        DmsTextBox1.Amc = CInt(dms.get_data("branches", 1, 1, 0)) + 1
        DmsTextBox1.Vmc = CInt(dms.get_data("month", 1, 1, 0))
        dms.RefreshControls()
    End Sub
End Class
