' Lets the user move staff members from a list of available staff into a chosen list, and keeps
' the choices in a working record. On load, names are read from a profile record, and each entry
' not starting with "*" goes into the left list, keyed by its position. An empty record is created
' to hold the choices. Add and remove move an item between the two list boxes and write or delete
' its number and name at matching positions in fields 1 and 2 of that record. After Done, the
' caller reads the chosen numbers through StaffList.
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common


Partial Public Class ChooseStaff

    ''' <summary>
    ''' Shared by every handler: it holds the "StaffList" record read on load and the "StaffChosen"
    ''' record that addStaff and removeStaff edit.
    ''' </summary>
    Private dms As New clsDmsData

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    Private Sub ChooseStaff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dno As Integer
            Dim staff As Staff

            'Get all the Staff bar *DELETED ones ';
            dms.createrecord("StaffList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.Read)
            ' Create starts the chosen record empty each time the form loads, so earlier choices
            ' are not carried over.
            dms.createrecord("StaffChosen", "PARAMETERS", "JUNK", clsDmsData.ReadAction.Create)
            ' Value positions are 1-based, and each one becomes StaffNo. Skipped entries still use
            ' up a number. If entry 2 is "*Old", entries 1 and 3 keep the numbers 1 and 3.
            For dno = 1 To dms.Dcount("StaffList", 1, 0)
                If dms.data("StaffList", 1, dno, 0).StartsWith("*") Then
                    'DELETED;
                Else
                    staff = New Staff()
                    staff.StaffNo = dno
                    staff.StaffName = dms.data("StaffList", 1, dno, 0)
                    txtStaff.Items.Add(staff)
                End If
            Next dno

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.ChooseStaff_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtStaff_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStaff.SelectedIndexChanged
        Try
            ' Buttons are set after the other list is cleared, so this list's choice of enabled
            ' buttons is what remains.
            txtSendTo.ClearSelected()
            btnSubtract.Enabled = False
            'set add button on
            btnAdd.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.txtStaff_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            addStaff()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub addStaff()
        Try
            Dim idx As Integer
            Dim staff As Staff
            Dim selidx As Integer

            'get current item
            If txtStaff.SelectedIndex < 0 Then Exit Sub
            staff = txtStaff.SelectedItem
            ' selidx is the 1-based position of the item about to be removed. Later it is used to
            ' pick the item that moves up into its place.
            selidx = txtStaff.SelectedIndex + 1

            ' The new choice is appended after the last value in field 1. Field 2 takes its name
            ' at the same position.
            idx = dms.Dcount("StaffChosen", 1, 0) + 1
            dms.data("StaffChosen", 1, idx, 0) = staff.StaffNo
            dms.data("StaffChosen", 2, idx, 0) = staff.StaffName

            'remove from the list
            txtStaff.Items.RemoveAt(txtStaff.SelectedIndex)
            txtSendTo.Items.Add(staff)

            ' With three items, removing the third (selidx 3) leaves a count of 2, so the last
            ' item, index 1, is selected. Removing the first leaves a count of 2, which is not
            ' below 1, so index 0 is selected, which is the item that followed.
            If txtStaff.Items.Count < selidx Then
                If txtStaff.Items.Count <> 0 Then
                    txtStaff.SelectedIndex = txtStaff.Items.Count - 1
                Else
                    ' The list is now empty, so nothing is left to add.
                    btnAdd.Enabled = False
                End If
            Else
                txtStaff.SelectedIndex = selidx - 1
            End If

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.addStaff - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub removeStaff()
        Try
            Dim selidx As Integer
            Dim staffno As Integer
            Dim staff As Staff

            'Get the item we want to remove
            If txtSendTo.SelectedIndex < 0 Then Exit Sub
            staff = txtSendTo.SelectedItem
            selidx = txtSendTo.SelectedIndex + 1

            'find the chosen entry for this staff member (the list is sorted)
            Dim chosenidx As Integer = selidx
            For idx As Integer = 1 To dms.Dcount("StaffChosen", 1, 0)
                If dms.data("StaffChosen", 1, idx, 0) = staff.StaffNo Then
                    chosenidx = idx
                    Exit For
                End If
            Next

            staffno = dms.data("StaffChosen", 1, chosenidx, 0)

            'now remove it
            dms.Delete("StaffChosen", 1, chosenidx, 0)
            ' Field 2 is deleted at the same position as field 1, so each remaining number stays
            ' paired with its name.
            dms.Delete("StaffChosen", 2, chosenidx, 0)
            'remove from the list
            txtSendTo.Items.RemoveAt(txtSendTo.SelectedIndex)
            ' The returned member goes to the end of the available list, not back to its original
            ' place.
            txtStaff.Items.Add(staff)

            ' This uses the same reselection rule as addStaff, applied to the chosen list.
            If txtSendTo.Items.Count < selidx Then
                If txtSendTo.Items.Count <> 0 Then
                    txtSendTo.SelectedIndex = txtSendTo.Items.Count - 1
                Else
                    btnSubtract.Enabled = False
                End If
            Else
                txtSendTo.SelectedIndex = selidx - 1
            End If

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.removeStaff - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Try
            ' Closing with OK tells the caller that StaffList holds the final choice.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.btnDone_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtStaff_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStaff.DoubleClick
        'Same as pressing Add
        Try
            ' Add is enabled only while this list has a selection and is not empty.
            If btnAdd.Enabled = True Then
                addStaff()
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.txtStaff_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSendTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendTo.SelectedIndexChanged
        Try
            'set add button off
            btnAdd.Enabled = False
            'set remove button on
            btnSubtract.Enabled = True
            txtStaff.ClearSelected()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.txtSendTo_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        Try
            removeStaff()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.btnSubtract_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSendTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendTo.DoubleClick
        'Same as pressing Remove
        If btnSubtract.Enabled = True Then
            removeStaff()
        End If
    End Sub

    Private Sub btnAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            ' Each pass selects the first item and adds it. addStaff removes that item, so the
            ' list shrinks until the loop ends.
            While txtStaff.Items.Count > 0
                txtStaff.SelectedIndex = 0
                addStaff()
            End While
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.ChooseStaff.btnAll_Click - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property StaffList() As String
        Get
            ' Value position 0 is passed here, unlike the 1-based positions used when writing. It
            ' reads field 1 of the chosen record, where the selected staff numbers are stored.
            Return dms.data("StaffChosen", 1, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Pairs a staff number with a name for one list box item.
    ''' </summary>
    Private Class Staff


        Public Property StaffNo As String
        Public Property StaffName As String

        ''' <summary>
        ''' ListBox shows an item's ToString, so both lists display the name only.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return StaffName
        End Function
    End Class
End Class
