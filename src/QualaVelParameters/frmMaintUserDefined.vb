''' <summary>
''' Maintains the list of user-defined vehicle fields held in one PARAMETERS record. On load, the
''' record is read into the dms buffer "UserDefined" and shown in a three-column grid. Adding a
''' field or selecting a row opens frmAddUserDefinedField; on OK its values are copied into
''' attributes 1 to 7 of the buffer at one value position, and the grid is rebuilt. Changes stay in
''' the buffer until the close button writes the record back.
''' </summary>
Public Class frmMaintUserDefined
    Inherits TalvoTia.frmDmsBase

    Private Sub frmMaintUserDefined_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The record is read with a read lock, and every later call here addresses it by the
            ' buffer name "UserDefined".
            dms.createrecord("UserDefined", "PARAMETERS", "WIN.VEHICLE.USER.DEFINED", DorleVo.clsDmsData.ReadAction.ReadLock)
            PopulateTables()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined.frmMaintUserDefined_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateTables()
        Try
            ' The number of rows follows the value count of attribute 1, which holds the field
            ' name written by the add handler.
            Dim intDcount As Integer = dms.Dcount("UserDefined", 1, 0)
            Dim intCount As Integer
            Dim strDataType As String = String.Empty
            With tableVehicleUserDefined
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Field Name"
                .ColWidth(1) = 290
                .ColHeaderDesc(2) = "Type"
                .ColWidth(2) = 160
                .ColHeaderDesc(3) = "Group"
                .ColWidth(3) = 120
                For intCount = 1 To intDcount
                    strDataType = ""
                    ' Attribute 2 holds a one-letter type code; any code not listed leaves the
                    ' Type column as an empty string.
                    Select Case dms.data("UserDefined", 2, intCount, 0)
                        Case "S" : strDataType = "Text"
                        Case "N" : strDataType = "Numeric"
                        Case "M" : strDataType = "Currency"
                        Case "D" : strDataType = "Date"
                        Case "T" : strDataType = "Time"
                        Case "B" : strDataType = "Check Box"
                        Case "L" : strDataType = "Lookup"
                        Case "X" : strDataType = "Memo"
                    End Select
                    ' Grid row n shows value n of attributes 1 and 5, so row numbers match value
                    ' positions, which the row-selected handler relies on when it edits by RowNo.
                    .AddRow(New String() {dms.data("UserDefined", 1, intCount, 0), strDataType, dms.data("UserDefined", 5, intCount, 0)}, False, False)
                Next intCount


            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined.PopulateTables - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim frmAdd As New frmAddUserDefinedField
            If frmAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A new field is appended one past the current count, so with 4 fields it is
                ' written at value 5, and 5 also becomes its FieldNo.
                Dim intCount As Integer = dms.Dcount("UserDefined", 1, 0) + 1

                frmAdd.FieldNo = CStr(intCount)
                dms.data("UserDefined", 1, intCount, 0) = frmAdd.FieldName
                dms.data("UserDefined", 2, intCount, 0) = frmAdd.DataType
                dms.data("UserDefined", 4, intCount, 0) = frmAdd.FieldNo
                dms.data("UserDefined", 5, intCount, 0) = frmAdd.Group
                dms.data("UserDefined", 3, intCount, 0) = frmAdd.LookUpName
                dms.data("UserDefined", 6, intCount, 0) = frmAdd.AllowAdd
                dms.data("UserDefined", 7, intCount, 0) = frmAdd.Deleted

            End If
            ' The dialog is disposed and the grid rebuilt whether or not OK was chosen.
            frmAdd.Dispose()
            frmAdd = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined.btnAdd_Click_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            ' The buffer is written back before closing; if the write throws, the catch logs the
            ' error and the form stays open.
            dms.writerecord("UserDefined")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined.btnClose_Click_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableVehicleUserDefined_RowSelected_1(RowNo As Integer) Handles tableVehicleUserDefined.RowSelected
        Try
            Dim frmAdd As New frmAddUserDefinedField
            frmAdd.FieldName = dms.data("UserDefined", 1, RowNo, 0)
            frmAdd.DataType = dms.data("UserDefined", 2, RowNo, 0)
            frmAdd.Group = dms.data("UserDefined", 5, RowNo, 0)
            frmAdd.LookUpName = dms.data("UserDefined", 3, RowNo, 0)
            ' The numeric attributes are read through datanumeric and handed to the dialog as
            ' strings.
            frmAdd.FieldNo = CStr(dms.datanumeric("UserDefined", 4, RowNo, 0))
            frmAdd.AllowAdd = CStr(dms.datanumeric("UserDefined", 6, RowNo, 0))
            frmAdd.Deleted = CStr(dms.datanumeric("UserDefined", 7, RowNo, 0))
            ' On OK the same value position is overwritten, so the field keeps its place, and the
            ' grid is rebuilt only in that case.
            If frmAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.data("UserDefined", 1, RowNo, 0) = frmAdd.FieldName
                dms.data("UserDefined", 2, RowNo, 0) = frmAdd.DataType
                dms.data("UserDefined", 5, RowNo, 0) = frmAdd.Group
                dms.data("UserDefined", 4, RowNo, 0) = frmAdd.FieldNo
                dms.data("UserDefined", 3, RowNo, 0) = frmAdd.LookUpName
                dms.data("UserDefined", 6, RowNo, 0) = frmAdd.AllowAdd
                dms.data("UserDefined", 7, RowNo, 0) = frmAdd.Deleted
                PopulateTables()
            End If
            frmAdd.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined.tableVehicleUserDefined_RowSelected_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
