' Lets the user maintain a list of user-defined part fields kept in a parameters record that is
' loaded into the dms buffer named "UserDefined". Within that record, field 1 holds the name, 2 a
' one-letter type code, 3 the lookup name, 4 a number and 5 the group, with one value position per
' defined field. PopulateTables redraws the grid from the buffer, and both adding and row editing
' go through the frmAddUserDefinedField dialog before refreshing the grid. Changes stay in the
' buffer until btnSave writes the record.
Imports DorleVo

Public Class frmSetupUserDefined
    Inherits TalvoTia.frmDmsBase


    Private Sub frmSetupUserDefined_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opens the record with the CreateOnNextRead read action before anything reads it,
            ' because every other handler reads or writes "UserDefined".
            dms.createrecord("UserDefined", "PARAMETERS", "PARTS.USER.DEFINED.FIELDS", clsDmsData.ReadAction.CreateOnNextRead)
            Call PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("frmSetupUserDefined_frmSetupUserDefined_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is used directly as the value position in the record, so this relies on grid rows
    ''' being added in the same 1-to-count order that PopulateTables uses.
    ''' </summary>
    Private Sub tableUserDefined_RowSelected(ByVal RowNo As Integer) Handles tableUserDefined.RowSelected
        Try
            Using AddUserDefinedFieldPopup As New frmAddUserDefinedField
                AddUserDefinedFieldPopup.FieldName = dms.get_data("UserDefined", 1, RowNo)
                AddUserDefinedFieldPopup.DataType = dms.get_data("UserDefined", 2, RowNo)
                AddUserDefinedFieldPopup.Group = dms.get_data("UserDefined", 5, RowNo)
                AddUserDefinedFieldPopup.LookUpName = dms.get_data("UserDefined", 3, RowNo)
                ' The dialog starts with the row's current values, so it edits the field rather
                ' than starting blank.
                AddUserDefinedFieldPopup.FieldNo = dms.get_datanumeric("UserDefined", 4, RowNo)

                If AddUserDefinedFieldPopup.ShowDialog() = DialogResult.OK Then
                    dms.set_data("UserDefined", 1, RowNo, 0, AddUserDefinedFieldPopup.FieldName)
                    dms.set_data("UserDefined", 2, RowNo, 0, AddUserDefinedFieldPopup.DataType)
                    dms.set_data("UserDefined", 5, RowNo, 0, AddUserDefinedFieldPopup.Group)
                    dms.set_data("UserDefined", 4, RowNo, 0, AddUserDefinedFieldPopup.FieldNo)
                    dms.set_data("UserDefined", 3, RowNo, 0, AddUserDefinedFieldPopup.LookUpName)
                    ' The grid is only redrawn after OK, and a cancelled dialog leaves the buffer
                    ' unchanged.
                    Call PopulateTables()
                End If

            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSetupUserDefined_tableUserDefined_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateTables()
        Try
            Dim UserDefinedCount As Integer
            Dim UserDefinedLoop As Integer
            Dim UserDefinedString As String = ""

            ' The number of values in field 1 (the names) sets the row count. For example, three
            ' names give rows 1 to 3, and an empty field 1 gives an empty grid.
            UserDefinedCount = dms.get_Dcount("UserDefined", 1, 0)

            With tableUserDefined
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Field Name"
                .ColWidth(1) = 120
                .ColHeaderDesc(2) = "Type"
                .ColWidth(2) = 120
                .ColHeaderDesc(3) = "Group"
                .ColWidth(3) = 120
                .ColHeaderDesc(4) = "# on Group"
                .ColWidth(4) = 50
                .ColJustification(4) = HorizontalAlignment.Right

                ' Because ClearTable runs first, each refresh rebuilds every row rather than
                ' appending to the old ones.
                For UserDefinedLoop = 1 To UserDefinedCount
                    UserDefinedString = ""
                    ' Turns the stored type code into a label. A code not listed here leaves the
                    ' Type column blank.
                    Select Case dms.get_data("UserDefined", 2, UserDefinedLoop)
                        Case "S"
                            UserDefinedString = "Text"
                        Case "N"
                            UserDefinedString = "Numeric"
                        Case "M"
                            UserDefinedString = "Currency"
                        Case "D"
                            UserDefinedString = "Date"
                        Case "T"
                            UserDefinedString = "Time"
                        Case "B"
                            UserDefinedString = "Check Box"
                        Case "L"
                            UserDefinedString = "Lookup"
                    End Select
                    ' The grid order is name, type label, group (field 5) and number (field 4).
                    ' The lookup name in field 3 is not shown.
                    .AddRow(New String() {dms.get_data("UserDefined", 1, UserDefinedLoop), UserDefinedString, dms.get_data("UserDefined", 5, UserDefinedLoop), dms.get_datanumeric("UserDefined", 4, UserDefinedLoop)})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmSetupUserDefined_PopulateTables - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            Using AddUserDefinedFieldPopup As New frmAddUserDefinedField
                If AddUserDefinedFieldPopup.ShowDialog() = DialogResult.OK Then
                    Dim DropDownNo As Integer

                    ' The new field goes one position past the current name count. With three
                    ' names, the new values go to position 4.
                    DropDownNo = dms.get_Dcount("UserDefined", 1, 0) + 1
                    ' Whatever number the dialog returned is replaced by the position, so a new
                    ' field's number always equals its position.
                    AddUserDefinedFieldPopup.FieldNo = DropDownNo
                    dms.set_data("UserDefined", 1, DropDownNo, 0, AddUserDefinedFieldPopup.FieldName)
                    dms.set_data("UserDefined", 2, DropDownNo, 0, AddUserDefinedFieldPopup.DataType)
                    dms.set_data("UserDefined", 4, DropDownNo, 0, AddUserDefinedFieldPopup.FieldNo)
                    dms.set_data("UserDefined", 5, DropDownNo, 0, AddUserDefinedFieldPopup.Group)
                    dms.set_data("UserDefined", 3, DropDownNo, 0, AddUserDefinedFieldPopup.LookUpName)
                End If
            End Using
            ' This refresh runs even when the dialog was cancelled.
            Call PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("frmSetupUserDefined_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmSetupUserDefined_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' This is the only place the record is written, so changes made by adding or editing
            ' are kept only if Save is clicked.
            dms.WriteRecord("UserDefined")
        Catch ex As Exception
            WriteDiagnostics("frmSetupUserDefined_btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
