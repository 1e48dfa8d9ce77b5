''' <summary>
''' Shows the warranty list held in the dms record "WarrantyList" as a six-column table and lets the
''' user add or edit entries. Adding a warranty or selecting a row opens frmMaintWarrantyView with
''' the whole record string and a row number. Unless that dialog is cancelled, the string it returns
''' replaces the record and the table is rebuilt from it. On close the record is copied into a
''' second record, "WarrantyList2", which is then written.
''' </summary>
Public Class frmMaintWarranty

#Region " Code generated VB Forms "

#End Region

    Private Sub frmMaintWarranty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try


            ' The record has to exist before populateTable runs below, because populateTable reads
            ' its rows through dms.Dcount and dms.data.
            dms.createrecord("WarrantyList", "MODEL.DATA", "GENERAL.WARRANTIES", DorleVo.clsDmsData.ReadAction.NORMAL)

            With tblWarranty
                .Cols = 6
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 130

                .ColHeaderDesc(2) = "Term (months)"
                .ColWidth(2) = 40
                .ColJustification(2) = HorizontalAlignment.Right

                .ColHeaderDesc(3) = "Miles"
                .ColWidth(3) = 40
                .ColJustification(3) = HorizontalAlignment.Right

                .ColHeaderDesc(4) = "Price"
                .ColWidth(4) = 80
                .ColJustification(4) = HorizontalAlignment.Right

                .ColHeaderDesc(5) = "Vat"
                .ColWidth(5) = 80
                .ColJustification(5) = HorizontalAlignment.Right

                .ColHeaderDesc(6) = "Cost"
                .ColWidth(6) = 80
                .resizeTable()
                .ColJustification(6) = HorizontalAlignment.Right
            End With

            populateTable()


        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.frmMaintWarranty_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populateTable()
        Try
            Dim iMaxRows As Integer

            ' The count of values in field 1 is taken as the number of rows, so rows are read at
            ' positions 1 to iMaxRows; with zero the table is just cleared.
            iMaxRows = dms.Dcount("WarrantyList", 1, 0)

            tblWarranty.ClearTable()

            Dim i As Integer
            For i = 1 To iMaxRows
                ' Record fields do not follow the column order: field 6 is the description, field
                ' 2 the term and field 1 the miles. The datamr2 reads fill Price from field 3, Vat
                ' from field 5 and Cost from field 4. For i = 2, every cell comes from the second
                ' value of its field.
                tblWarranty.AddRow(New String() {dms.data("WarrantyList", 6, i, 0) & " ", dms.data("WarrantyList", 2, i, 0), dms.data("WarrantyList", 1, i, 0), dms.datamr2("WarrantyList", 3, i, 0), dms.datamr2("WarrantyList", 5, i, 0), dms.datamr2("WarrantyList", 4, i, 0)}, False, False)
            Next
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.populateTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNewWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewWarranty.Click
        Try
            Dim iNewRow As Integer
            ' A new entry goes one past the current count, so with 3 warranties the dialog is
            ' asked to fill row 4.
            iNewRow = dms.Dcount("WarrantyList", 1, 0) + 1
            Dim frmMaintWarrantyView As New frmMaintWarrantyView(dms.record("WarrantyList").StringVal, iNewRow)
            frmMaintWarrantyView.ShowDialog()
            frmMaintWarrantyView.Dispose()
            ' On Cancel nothing below runs, so the record and the table stay as they were.
            If frmMaintWarrantyView.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' The dialog returns the full record string, not one row, and it replaces the whole
            ' in-memory record.
            dms.record("WarrantyList").StringVal = frmMaintWarrantyView.returnData
            populateTable()
            ' NoEvents is cleared before RefreshControls so that bound controls react to the
            ' changed record.
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Rebuilds the table from the current in-memory record.
            populateTable()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.btnAddWarranty_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            dms.RefreshControls()
            populateTable()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Closing the form saves the list: field values are copied from "WarrantyList" into
            ' this second record, which is then written.
            dms.createrecord("WarrantyList2", "MODEL.DATA", "GENERAL.WARRANTIES", DorleVo.clsDmsData.ReadAction.SINGLE)
            dms.record("WarrantyList2") = dms.record("WarrantyList")
            dms.WriteRecord("WarrantyList2")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub tblWarranty_RowSelected(ByVal RowNo As Integer) Handles tblWarranty.RowSelected

        Try
            Dim iNewRow As Integer
            iNewRow = RowNo
            ' The selected RowNo is passed as the row to edit, so the dialog works on that
            ' existing entry rather than appending one.
            Dim frmMaintWarrantyView As New frmMaintWarrantyView(dms.record("WarrantyList").StringVal, RowNo)
            frmMaintWarrantyView.ShowDialog()
            frmMaintWarrantyView.Dispose()
            If frmMaintWarrantyView.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
            dms.record("WarrantyList").StringVal = frmMaintWarrantyView.returnData
            populateTable()
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintWarranty.tblWarranty_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
