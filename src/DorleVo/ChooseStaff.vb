' Lets the user move staff names from an available list (txtStaff) to a chosen list (txtSendTo)
' and back, keeping two clsDmsData records in step with the two list boxes. StaffList matches
' txtStaff value for value. StaffChosen holds, for each chosen name, its position in the list as
' first loaded (field 1) and the name itself (field 2), in the same order as txtSendTo. addStaff
' and removeStaff use chosenBelow and originalPosition to convert between current and original
' positions, so a removed name goes back to its first place. Each handler logs exceptions through
' clsDmsData.LogError and does not rethrow.
Imports PrideRel

Public Class ChooseStaff
    ''' <summary>
    ''' Holds the StaffList and StaffChosen records created in the load handler and used by every
    ''' later method.
    ''' </summary>
    Dim dms As New clsDmsData
    Private Sub ChooseStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("StaffList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.ReadRecord)
            dms.createrecord("StaffChosen", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)

            Dim z As Integer
            ' Record values are 1-based, so list-box item i shows StaffList value i+1; addStaff
            ' and removeStaff rely on this offset.
            For z = 1 To dms.Dcount("StaffList", 1, 0)
                txtStaff.Items.Add(dms.data("StaffList", 1, z, 0))
            Next z
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_ChooseStaff_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtStaff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStaff.SelectedIndexChanged
        Try
            ' Selecting in one list clears the other and switches which of Add and Subtract is
            ' enabled, so only one direction can act at a time; txtSendTo_SelectedIndexChanged
            ' mirrors this.
            txtSendTo.UnSelectAll()
            btnSubtract.Enabled = False
            btnAdd.Enabled = True
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_txtStaff_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            addStaff()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub addStaff()
        Try
            If txtStaff.SelectedIndex < 0 Then Exit Sub
            Dim staffIndex As Integer
            Dim destinationIndex As Integer
            ' Converts to the 1-based value index of StaffList. Its position in the list loaded at
            ' Form_Load is stored in StaffChosen field 1 so removeStaff can put the name back.
            staffIndex = txtStaff.SelectedIndex + 1
            ' New choices are appended, which keeps StaffChosen values in the same order as the
            ' txtSendTo items.
            destinationIndex = dms.Dcount("StaffChosen", 1, 0) + 1
            dms.data("StaffChosen", 1, destinationIndex, 0) = CStr(originalPosition(staffIndex))
            dms.data("StaffChosen", 2, destinationIndex, 0) = dms.data("StaffList", 1, staffIndex, 0)

            ' The record value and the list-box item are removed together, so StaffList value k
            ' stays aligned with txtStaff item k-1.
            dms.Delete("StaffList", 1, staffIndex, 0)
            txtStaff.Items.RemoveAt(txtStaff.SelectedIndex)
            txtSendTo.Items.Add(dms.data("StaffChosen", 2, destinationIndex, 0))

            ' Reselects the name that slid into the removed slot, or the new last name when the
            ' removed one was last; an emptied list disables Add. Setting SelectedIndex fires
            ' txtStaff_SelectedIndexChanged, which keeps Add enabled.
            If txtStaff.Items.Count < staffIndex Then
                If txtStaff.Items.Count <> 0 Then
                    txtStaff.SelectedIndex = txtStaff.Items.Count - 1
                Else
                    btnAdd.Enabled = False
                End If
            Else
                txtStaff.SelectedIndex = staffIndex - 1
            End If
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_addStaff - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub removeStaff()
        Try
            If txtSendTo.SelectedIndex < 0 Then Exit Sub
            Dim staffIndex As Integer
            Dim destinationIndex As Integer
            destinationIndex = txtSendTo.SelectedIndex + 1
            staffIndex = CInt(dms.data("StaffChosen", 1, destinationIndex, 0))
            ' Subtracting the chosen names that were originally above it gives its slot among the
            ' names still available. Example: from A, B, C, D, E with B (2) and D (4) chosen,
            ' removing D gives 4 - 1 = 3, so D goes back between C and E.
            staffIndex -= chosenBelow(staffIndex)
            dms.InsertData("StaffList", 1, staffIndex, 0) = dms.data("StaffChosen", 2, destinationIndex, 0)
            ' Both fields are deleted at the same index, so positions and names stay paired.
            dms.Delete("StaffChosen", 1, destinationIndex, 0)
            dms.Delete("StaffChosen", 2, destinationIndex, 0)
            txtSendTo.Items.RemoveAt(txtSendTo.SelectedIndex)
            txtStaff.Items.Insert(staffIndex - 1, dms.data("StaffList", 1, staffIndex, 0))

            ' Same reselection rule as in addStaff, applied to txtSendTo.
            If txtSendTo.Items.Count < destinationIndex Then
                If txtSendTo.Items.Count <> 0 Then
                    txtSendTo.SelectedIndex = txtSendTo.Items.Count - 1
                Else
                    btnSubtract.Enabled = False
                End If
            Else
                txtSendTo.SelectedIndex = destinationIndex - 1
            End If
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_removeStaff - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counts chosen names whose stored original position is strictly less than position; a name
    ''' stored at exactly position is not counted.
    ''' </summary>
    Private Function chosenBelow(ByVal position As Integer) As Integer
        Dim count As Integer = 0
        Dim i As Integer
        For i = 1 To dms.Dcount("StaffChosen", 1, 0)
            If CInt(dms.data("StaffChosen", 1, i, 0)) < position Then count += 1
        Next i
        Return count
    End Function

    ''' <summary>
    ''' Maps a 1-based position among the remaining names back to its original position by repeating
    ''' original = position + chosenBelow(original + 1) until the value stops changing; the guess
    ''' only grows. Example: with B (2) and D (4) chosen from A to E, E at position 3 goes 3, then
    ''' 4, then 5, and 3 + 2 = 5 ends the loop.
    ''' </summary>
    Private Function originalPosition(ByVal position As Integer) As Integer
        Dim original As Integer = position
        Do While position + chosenBelow(original + 1) <> original
            original = position + chosenBelow(original + 1)
        Loop
        Return original
    End Function

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Try
            ' Sets OK so the caller can tell a Done close apart from other ways of closing.
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_btnDone_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtStaff_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStaff.DoubleClick
        Try
            ' A double-click adds only while Add is enabled, which follows a selection in
            ' txtStaff.
            If btnAdd.Enabled Then addStaff()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_txtStaff_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSendTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendTo.SelectedIndexChanged
        Try
            btnAdd.Enabled = False
            btnSubtract.Enabled = True
            txtStaff.UnSelectAll()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_txtSendTo_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        Try
            removeStaff()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_btnSubtract_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSendTo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSendTo.DoubleClick
        Try
            ' A double-click removes only while Subtract is enabled, which follows a selection in
            ' txtSendTo.
            If btnSubtract.Enabled Then removeStaff()
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_txtSendTo_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            ' Selecting index 0 on each pass stops addStaff from exiting early; the loop ends once
            ' txtStaff is empty.
            While txtStaff.Items.Count > 0
                txtStaff.SelectedIndex = 0
                addStaff()
            End While
        Catch ex As Exception
            clsDmsData.LogError("frmChooseStaff_btnAll_Click - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property StaffList() As String
        Get
            Try
                ' Reads field 1 of StaffChosen, the field addStaff fills with original positions,
                ' at value index 0; on any exception it logs the error and returns Nothing.
                Return dms.data("StaffChosen", 1, 0, 0)
            Catch ex As Exception
                clsDmsData.LogError("frmChooseStaff_StaffList - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
End Class
