' Shows the blacklist entries for the current user's branch in a seven-column table and lets the
' user add, edit and remove them. The shared _blacklist list is the source of truth: after every
' change the table is rebuilt from it through SetColumns and LoadTable. Add and edit both open
' frmMimetoBlackListEdit as a modal dialog. Remove depends on RowClick having stored the row
' number first. Changes are written to the database only when the form closes. Each handler
' catches its own exceptions and logs them.
Imports DorleVo.DmsTable
Imports System.ComponentModel
Imports System.DateTime
Imports DmsObjects.DmsObject
Imports DmsObjects.dmsObjectTypes
Imports DorleVo.ControlExtensions
Public Class frmMimetoBlacklists
    ''' <summary>
    ''' Created on load for the user's branch. Additions and deletions change this list, and the
    ''' table is rebuilt from it.
    ''' </summary>
    Private _blacklist As BlackList
    ''' <summary>
    ''' Row number from the last RowClick. DmsBtnRemove_Click uses it for both the confirmation text
    ''' and DeleteItem.
    ''' </summary>
    Private indexNo As Integer = 0
    Private custNo As String = String.Empty

    Private Sub frmMimetoBlacklists_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _blacklist = New BlackList(dmsuser.BranchNo)
            If Not IsNothing(_blacklist) Then
                SetColumns()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.frmMimetoBlacklists_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The dialog opens without a customer number. A BListItem that is not Nothing means an entry
    ''' was created, so it is added and the table is rebuilt. The dialog is disposed in either case.
    ''' </summary>
    Private Sub AddNewItem()
        Try
            Dim newItem As New frmMimetoBlackListEdit
            newItem.ShowDialog()
            If Not IsNothing(newItem.BListItem) Then
                _blacklist.AddItem(newItem.BListItem)
                SetColumns()
            End If
            newItem.Dispose()
            newItem = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.AddNewItem - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the table, copies headings 1 to 7 from the list, then reloads the rows, so the table
    ''' always mirrors _blacklist after a change.
    ''' </summary>
    Private Sub SetColumns()
        Try
            DmsTable1.ClearTable()
            With DmsTable1
                For i As Integer = 1 To 7
                    .ColHeaderDesc(i) = _blacklist.FieldHeading(i)
                Next
            End With
            Call LoadTable()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.SetColumns - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Items are indexed from 1 to itemCount. Each item's string is split on the VM delimiter,
    ''' giving one cell per field. A row that fails is logged and skipped, and later rows still
    ''' load.
    ''' </summary>
    Private Sub LoadTable()
        Dim elementdata As String()
        For i As Integer = 1 To _blacklist.itemCount
            Try
                elementdata = _blacklist.Item(i).ToString.Split(CChar(DorleVo.clsDmsData.VM))
                DmsTable1.AddRow(elementdata, False, False)
            Catch ex As Exception
                WriteDiagnostics("Error JalriTo.frmMimetoBlacklists.SetColumns [Row-" & i & "]: " & ex.Message)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Called only from the Closing handler, so additions and removals reach the database only when
    ''' the form closes.
    ''' </summary>
    Private Sub SaveData()
        Try
            _blacklist.CommitDatabase()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.SaveData - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub dmsBtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnAdd.Click
        Try
            Call AddNewItem()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.dmsBtnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsBtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsBtnRemove.Click
        Try

            ' Column 1 of the clicked row is quoted in the prompt. Nothing is deleted unless the
            ' user answers Yes.
            Dim resp As DialogResult = MessageBox.Show("Removing item, " & DmsTable1.data(indexNo, 1, 1) & " - Are You sure?", "Remove", MessageBoxButtons.YesNo)
            If resp = DialogResult.Yes Then
                _blacklist.DeleteItem(Me.indexNo)
                Call SetColumns()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.DmsBtnRemove_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' Stores the clicked row number for a later Remove, along with that row's column 1
            ' value.
            Me.indexNo = RowNo
            Me.custNo = DmsTable1.data(RowNo, 1, 1)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.DmsTable1_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' The edit dialog opens preset with the customer number from column 1 of the selected
            ' row.
            Dim newitem As New frmMimetoBlackListEdit() With {.CustomerNumber = DmsTable1.data(RowNo, 1, 1)}
            newitem.ShowDialog()
            If Not IsNothing(newitem.BListItem) Then
                Dim data = newitem.BListItem.ToString().Split(CChar(DorleVo.clsDmsData.VM))
                ' Only a result that splits into exactly seven fields is applied. Fields 1 to 6 go
                ' into columns 2 to 7, and column 1 is left unchanged. The item is then passed to
                ' AddItem, and the table is rebuilt from the list.
                If data.Length = 7 Then
                    DmsTable1.data(RowNo, 2, 1) = data(1)
                    DmsTable1.data(RowNo, 3, 1) = data(2)
                    DmsTable1.data(RowNo, 4, 1) = data(3)
                    DmsTable1.data(RowNo, 5, 1) = data(4)
                    DmsTable1.data(RowNo, 6, 1) = data(5)
                    DmsTable1.data(RowNo, 7, 1) = data(6)
                    _blacklist.AddItem(newitem.BListItem)
                    SetColumns()
                End If
            End If
            newitem.Dispose()
            newitem = Nothing

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMimetoBlacklists_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            SaveData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.frmMimetoBlacklists_Closing - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form raises the Closing event, which saves the list.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlacklists.DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub


End Class
