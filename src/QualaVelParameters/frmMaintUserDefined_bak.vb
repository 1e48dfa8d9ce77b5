' Shows the vehicle user-defined field list held in the PARAMETERS entry keyed
' "WIN.VEHICLE.USER.DEFINED" and lets the user add or edit entries. The record is loaded into the
' shared dms object under the name "UserDefined" when the form loads, and each handler reads and
' writes its numbered fields by entry index. Adding and editing both go through the
' frmAddUserDefinedField dialog, and both refresh the grid through PopulateTables. Changes stay in
' memory until the Close button writes the record back.
Option Explicit On
Option Strict On

Public Class frmMaintUserDefined_bak
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' The record must be created before PopulateTables runs, because the grid is built from it. If
    ''' createrecord throws, the table stays unfilled and the error is only logged.
    ''' </summary>
    Private Sub frmMaintUserDefined_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("UserDefined", "PARAMETERS", "WIN.VEHICLE.USER.DEFINED", DorleVo.clsDmsData.ReadAction.Read)
            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined_bak.frmMaintUserDefined_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on every call: it clears the table, defines the four columns,
    ''' then adds one row per entry in index order 1 to count. Because of this order, grid row N is
    ''' always entry N, and the row-selection handler depends on that.
    ''' </summary>
    Private Sub PopulateTables()
        Try
            Dim intCount As Integer
            Dim intLoop As Integer
            Dim strDescription As String = String.Empty

            ' The number of entries in the record sets the row count. When it is zero, only the
            ' column headers appear.
            intCount = CInt(dms.Dcount("UserDefined"))

            With tableVehicleUserDefined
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
                .ColJustification(4) = System.Windows.Forms.HorizontalAlignment.Right

                For intLoop = 1 To intCount
                    ' Field 2 holds a one-letter type code. strDescription is declared outside the
                    ' loop, so a code not listed here keeps the label of the previous row, or an
                    ' empty string on the first row.
                    Select Case (dms.data("UserDefined", 2, intLoop))
                        Case "S"
                            strDescription = "Text"
                        Case "N"
                            strDescription = "Numeric"
                        Case "M"
                            strDescription = "Currency"
                        Case "D"
                            strDescription = "Date"
                        Case "T"
                            strDescription = "Time"
                        Case "B"
                            strDescription = "Check Box"
                        Case "L"
                            strDescription = "Lookup"
                        Case "X"
                            strDescription = "Memo"
                    End Select

                    ' Shows field 1 (name), the type label, field 5 (group) and field 4 (number).
                    ' For example, an entry with type "N" and field 4 = 3 shows "Numeric" and a
                    ' right-aligned "3".
                    .AddRow(New String() {dms.data("UserDefined", 1, intLoop), strDescription, dms.data("UserDefined", 5, intLoop), CStr(dms.datanumeric("UserDefined", 4, intLoop))})
                Next intLoop
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined_bak.PopulateTables - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new entry is appended after the last one. With 5 entries, it is written at index 6, and
    ''' FieldNo is overwritten with "6" before being stored in field 4, whatever the dialog
    ''' returned.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim objfrmAddUserDefinedField As frmAddUserDefinedField
            Dim intNextLine As Integer

            objfrmAddUserDefinedField = New frmAddUserDefinedField
            If objfrmAddUserDefinedField.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                intNextLine = CInt(dms.DCount("UserDefined")) + 1

                objfrmAddUserDefinedField.FieldNo = CStr(intNextLine)
                dms.data("UserDefined", 1, intNextLine) = objfrmAddUserDefinedField.FieldName
                dms.data("UserDefined", 2, intNextLine) = objfrmAddUserDefinedField.DataType
                dms.data("UserDefined", 4, intNextLine) = objfrmAddUserDefinedField.FieldNo
                dms.data("UserDefined", 5, intNextLine) = objfrmAddUserDefinedField.Group
                dms.data("UserDefined", 3, intNextLine) = objfrmAddUserDefinedField.LookUpName
                dms.data("UserDefined", 6, intNextLine) = objfrmAddUserDefinedField.AllowAdd
                dms.data("UserDefined", 7, intNextLine) = objfrmAddUserDefinedField.Deleted
            End If

            ' The dialog is disposed and the grid rebuilt whether the user pressed OK or
            ' cancelled.
            objfrmAddUserDefinedField.Dispose()
            objfrmAddUserDefinedField = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()

            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined_bak.btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the only place the record is written, so edits made with Add or by selecting a row
    ''' are saved only through this button. If WriteRecord throws, the form stays open.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.WriteRecord("UserDefined")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined_bak.btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is used directly as the entry index, which relies on PopulateTables adding rows in
    ''' entry order.
    ''' </summary>
    Private Sub tableVehicleUserDefined_RowSelected(ByVal RowNo As Integer) Handles tableVehicleUserDefined.RowSelected
        Try
            Dim objfrmAddUserDefinedField As frmAddUserDefinedField

            objfrmAddUserDefinedField = New frmAddUserDefinedField
            objfrmAddUserDefinedField.FieldName = dms.Data("UserDefined", 1, RowNo)
            objfrmAddUserDefinedField.DataType = dms.Data("UserDefined", 2, RowNo)
            objfrmAddUserDefinedField.Group = dms.Data("UserDefined", 5, RowNo)
            objfrmAddUserDefinedField.LookUpName = dms.Data("UserDefined", 3, RowNo)
            ' Fields 4, 6 and 7 are read as numbers and passed to the dialog as strings; on OK
            ' they are written back as the dialog's strings.
            objfrmAddUserDefinedField.FieldNo = CStr(dms.Datanumeric("UserDefined", 4, RowNo))
            objfrmAddUserDefinedField.AllowAdd = CStr(dms.Datanumeric("UserDefined", 6, RowNo))
            objfrmAddUserDefinedField.Deleted = CStr(dms.Datanumeric("UserDefined", 7, RowNo))

            ' On cancel, the entry is left untouched and the grid is not rebuilt.
            If objfrmAddUserDefinedField.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                dms.Data("UserDefined", 1, RowNo) = objfrmAddUserDefinedField.FieldName
                dms.Data("UserDefined", 2, RowNo) = objfrmAddUserDefinedField.DataType
                dms.Data("UserDefined", 5, RowNo) = objfrmAddUserDefinedField.Group
                dms.Data("UserDefined", 4, RowNo) = objfrmAddUserDefinedField.FieldNo
                dms.Data("UserDefined", 3, RowNo) = objfrmAddUserDefinedField.LookUpName
                dms.Data("UserDefined", 6, RowNo) = objfrmAddUserDefinedField.AllowAdd
                dms.Data("UserDefined", 7, RowNo) = objfrmAddUserDefinedField.Deleted

                PopulateTables()
            End If

            objfrmAddUserDefinedField.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUserDefined_bak.tableVehicleUserDefined_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

End Class
