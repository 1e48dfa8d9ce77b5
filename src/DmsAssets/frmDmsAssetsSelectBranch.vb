''' <summary>
''' A dialog for picking one branch. On load it fills a checkbox list view from BranchList, reading
''' keys "1" to count, and shows CurrentBranch in a borderless text box. Ticking an item unticks all
''' others, so at most one stays ticked, and its zero-based index is kept in _iSelected. DmsButton2
''' or a double-click copies that branch's number into CurrentBranch before closing, while
''' DmsButton1 closes without changing it. Callers set BranchList and CurrentBranch before showing
''' the form and read CurrentBranch afterwards.
''' </summary>
Public Class frmDmsAssetsSelectBranch
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set while UncheckOthers runs, so the ItemCheck events raised by its unticking don't call it
    ''' again.
    ''' </summary>
    Private _busy As Boolean = False
    ''' <summary>
    ''' A value of -1 means nothing is ticked; otherwise it is a zero-based list index, and the
    ''' matching BranchList key is index + 1.
    ''' </summary>
    Private _iSelected As Integer = -1
    Public BranchList As AssetsBranchList
    Public CurrentBranch As String = String.Empty


    Private Sub frmDmsAssetsSelectBranch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadUI()
    End Sub


    Private Sub LoadUI()
        Try
            StatusBar1.Visible = False
            lvwBranches.Items.Clear()            
            If IsNothing(BranchList) = False Then
                ' List items follow key order, so item index 0 shows key "1".
                For j As Integer = 1 To BranchList.count
                    Dim oItem As New ListViewItem(BranchList.Item(CStr(j)).name)
                    oItem.ImageIndex = 0
                    oItem.Tag = j
                    lvwBranches.Items.Add(oItem)
                    oItem = Nothing
                Next
            End If
            pnlLvw.BackColor = Color.White
            pnlCurrent.BackColor = Color.White
            txtCurrentBranch.BorderStyle = BorderStyle.None
            txtCurrentBranch.Text = CurrentBranch
        Catch ex As Exception
            Call DorleVo.clsDmsData.DmsMsgbox("Error loading form: " & ex.Message, MsgBoxStyle.Critical, "Load Error!")
        End Try

    End Sub

    Private Sub UncheckOthers(ByVal NotThis As Integer)
        _busy = True
        For Each li As ListViewItem In lvwBranches.Items
            If li.Index <> NotThis Then li.Checked = False
        Next
        _busy = False
    End Sub

    Private Sub lvwBranches_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvwBranches.ItemCheck
        If _busy = False Then
            Call UncheckOthers(e.Index)            
        End If
        ' Runs after UncheckOthers, so a ticked item's index overwrites any value set by the
        ' nested uncheck events; unticking the selected item clears the selection.
        If e.NewValue = CheckState.Checked Then
            _iSelected = e.Index
        ElseIf e.Index = _iSelected Then
            _iSelected = -1
        End If
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        If _iSelected >= 0 Then
            ' For example, if the third item is ticked, _iSelected is 2 and the key read is "3".
            CurrentBranch = BranchList.Item(CStr(_iSelected + 1)).number
        End If
        Me.Close()
    End Sub

    Private Sub lvwBranches_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwBranches.DoubleClick
        ' With nothing ticked, a double-click leaves the form open.
        If _iSelected >= 0 Then
            CurrentBranch = BranchList.Item(CStr(_iSelected + 1)).number
            Me.Close()
        End If
    End Sub
End Class
