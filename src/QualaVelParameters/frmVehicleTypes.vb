''' <summary>
''' Lists and edits the user-defined fields of a vehicle type, kept as one record whose key is built
''' from the current "Type" value. A change in DmsLookup1 calls populate, which reads that record
''' with a lock and then rebuilds the grid through PopulateTables. Each field is an entry index
''' across parallel positions: 1 name, 2 type code, 3 lookup name, 4 field number, 5 group, 6
''' allow-add flag and 7 deleted flag. Adding or editing fills a frmAddUserDefinedField dialog,
''' writes the record back, re-reads it and redraws the grid.
''' </summary>
Public Class frmVehicleTypes


    Private Sub frmVehicleTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Every change made through DmsLookup1 reloads the field list, so the grid always follows the
    ''' selected type.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try

            populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleTypes.DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub populate()
        Try
            ' The key ends with the first value of the "Type" record; for example, a type value of
            ' CAR gives the key VEHICLE.TYPES.USER.DEFINED.CAR.
            dms.createrecord("UserDefined", "PARAMETERS", "VEHICLE.TYPES.USER.DEFINED." & dms.get_data("Type", 1, 0, 0), DorleVo.clsDmsData.ReadAction.Lock)

            PopulateTables()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleTypes.populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateTables()
        Try
            Dim cols As Integer = 0
            Dim cnt As Integer
            Dim desc As String = ""

            ' The number of names at position 1 sets the row count, so an empty record shows only
            ' the column headers.
            cols = dms.get_Dcount("UserDefined", 1, 0)

            With tblUserDefined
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


                For cnt = 1 To cols
                    Dim tp As String = dms.get_data("UserDefined", 2, cnt, 0)
                    ' Reset on each pass so that a type code not in the list below shows a blank
                    ' description instead of the previous row's.
                    desc = ""

                    ' The single-letter code at position 2 is turned into a readable label; any
                    ' other code, including an empty one, leaves the label blank.
                    Select Case tp

                        Case "S"
                            desc = "Text"
                        Case "N"
                            desc = "Numeric"
                        Case "M"
                            desc = "Currency"
                        Case "D"
                            desc = "Date"
                        Case "T"
                            desc = "Time"
                        Case "B"
                            desc = "Check Box"
                        Case "L"
                            desc = "Lookup"
                        Case "X"
                            desc = "Memo"

                    End Select


                    ' Rows are added in entry order, so grid row N shows entry N, which
                    ' tblUserDefined_RowSelected relies on when it reads and writes by row number.
                    .AddRow(New String() {dms.get_data("UserDefined", 1, cnt, 0), _
                    desc, _
                    dms.get_data("UserDefined", 5, cnt, 0), _
                    CStr(dms.get_datanumeric("UserDefined", 4, cnt, 0))}, False, False)

                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleTypes.PopulateTables - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            Dim f As New frmAddUserDefinedField

            If (f.ShowDialog() = Windows.Forms.DialogResult.OK) Then

                ' A new field goes one past the current name count; for example, three existing
                ' fields give entry 4, and FieldNo is set to 4 whatever the dialog returned.
                Dim recno As Integer = dms.get_Dcount("UserDefined", 1, 0) + 1

                f.FieldNo = recno

                dms.set_data("UserDefined", 1, recno, 0, f.FieldName)
                dms.set_data("UserDefined", 2, recno, 0, f.DataType)
                dms.set_data("UserDefined", 4, recno, 0, f.FieldNo)
                dms.set_data("UserDefined", 5, recno, 0, f.Group)
                dms.set_data("UserDefined", 3, recno, 0, f.LookUpName)
                dms.set_data("UserDefined", 6, recno, 0, f.AllowAdd)
                dms.set_data("UserDefined", 7, recno, 0, f.Deleted)

            End If
            f.Dispose()
            f = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()

            ' This runs whether the dialog was confirmed or cancelled, then the record is read
            ' again under lock and the grid rebuilt.
            dms.WriteRecord("UserDefined")

            dms.createrecord("UserDefined", "PARAMETERS", "VEHICLE.TYPES.USER.DEFINED." & dms.get_data("Type", 1, 0, 0), DorleVo.clsDmsData.ReadAction.Lock)

            PopulateTables()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleTypes.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is used directly as the entry index in the record, which holds only while grid rows
    ''' follow entry order.
    ''' </summary>
    Private Sub tblUserDefined_RowSelected(ByVal RowNo As Integer) Handles tblUserDefined.RowSelected
        Try
            Dim f As New frmAddUserDefinedField

            f.FieldName = dms.get_data("UserDefined", 1, RowNo, 0)
            f.DataType = dms.get_data("UserDefined", 2, RowNo, 0)
            f.Group = dms.get_data("UserDefined", 5, RowNo, 0)
            f.LookUpName = dms.get_data("UserDefined", 3, RowNo, 0)
            ' Positions 4, 6 and 7 are read as numbers, while the others are read as text.
            f.FieldNo = dms.get_datanumeric("UserDefined", 4, RowNo, 0)
            f.AllowAdd = dms.get_datanumeric("UserDefined", 6, RowNo, 0)
            f.Deleted = dms.get_datanumeric("UserDefined", 7, RowNo, 0)
            If (f.ShowDialog() = Windows.Forms.DialogResult.OK) Then

                dms.set_data("UserDefined", 1, RowNo, 0, f.FieldName)
                dms.set_data("UserDefined", 2, RowNo, 0, f.DataType)
                dms.set_data("UserDefined", 5, RowNo, 0, f.Group)
                dms.set_data("UserDefined", 4, RowNo, 0, f.FieldNo)
                dms.set_data("UserDefined", 3, RowNo, 0, f.LookUpName)
                dms.set_data("UserDefined", 6, RowNo, 0, f.AllowAdd)
                dms.set_data("UserDefined", 7, RowNo, 0, f.Deleted)

                ' Saving and then re-reading under lock keeps the grid in step with what was
                ' stored; a cancelled dialog leaves the record unchanged.
                dms.WriteRecord("UserDefined")

                dms.createrecord("UserDefined", "PARAMETERS", "VEHICLE.TYPES.USER.DEFINED." & dms.get_data("Type", 1, 0, 0), DorleVo.clsDmsData.ReadAction.Lock)

                PopulateTables()
            End If
            f.Dispose()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleTypes.tblUserDefined_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
