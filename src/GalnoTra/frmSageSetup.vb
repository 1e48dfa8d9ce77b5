' Loads three Sage parameter records through dms when the form opens and shows two of them in
' grids: nominal codes to ignore and a map from Dms codes to Sage department and nominal. Row
' clicks, the ignore button and the map dialog change the records and grids in step. Populate
' fills both grids from the records. Save writes all three records back and closes the form.
Imports DorleVo

Public Class frmSageSetup
    Private Sub frmSageSetup_Load(sender As Object, e As EventArgs) Handles Me.Load

        dms.createrecord("SageParams", "PARAMETERS", "SAGE.PARAMS", clsDmsData.ReadAction.Read)
        dms.createrecord("SageCodesToIgnore", "PARAMETERS", "SAGE.NOMINAL.CODES.TO.IGNORE", clsDmsData.ReadAction.Read)
        dms.createrecord("SageNominalMap", "PARAMETERS", "SAGE.NOMINAL.MAP", clsDmsData.ReadAction.Read)

        Populate()

    End Sub

    ''' <summary>
    ''' Clicking a row removes that code straight away with no confirmation, from the record and
    ''' then from the grid, so record and grid row numbers must stay aligned.
    ''' </summary>
    Private Sub DmsTable1_RowSelected(RowNo As Integer) Handles tblCodestoIgnore.RowSelected

        dms.Delete("SageCodesToIgnore", 1, RowNo, 0)
        tblCodestoIgnore.DeleteRow(RowNo)

    End Sub

    Private Sub btnNomIgnore_Click(sender As Object, e As EventArgs) Handles btnNomIgnore.Click
        Dim sCode As String = dms.InputBox("Code", "Nominal Code", "")
        ' A blank or cancelled entry adds nothing.
        If String.IsNullOrEmpty(sCode) Then Exit Sub

        ' Row -1 is passed as the position for the new code, and a matching grid row is appended.
        dms.Data("SageCodesToIgnore", 1, -1, 0) = sCode
        tblCodestoIgnore.AddRow({sCode}, False, False)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Dim frm As New frmSageNominalMap
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Fields 1-3 of one row hold one mapping, e.g. with 2 mappings stored, the new one
            ' goes to row 3 in each field.
            Dim iRows As Integer = dms.Dcount("SageNominalMap", 1, 0) + 1
            dms.Data("SageNominalMap", 1, iRows, 0) = frm.DmsNominalCode
            dms.Data("SageNominalMap", 2, iRows, 0) = frm.SageDepartment
            dms.Data("SageNominalMap", 3, iRows, 0) = frm.SageNominal

            Populate()
        End If

    End Sub

    Private Sub Populate()

        With tblCodestoIgnore
            .Cols = 1
            .ColHeaderDesc(1) = "Code"
            .ColWidth(1) = 200

            .resizeTable()

            ' Field 1's count sets the number of rows read.
            Dim iRows As Integer = dms.Dcount("SageCodesToIgnore", 1, 0)

            For i As Integer = 1 To iRows
                .AddRow({dms.Data("SageCodesToIgnore", 1, i, 0)}, False, False)
            Next
        End With


        With tblNominalMap
            .Cols = 3
            .ColHeaderDesc(1) = "Dms Code"
            .ColWidth(1) = 100
            .ColHeaderDesc(2) = "Sage Dept"
            .ColWidth(2) = 100
            .ColHeaderDesc(3) = "Sage Nominal"
            .ColWidth(3) = 100

            .resizeTable()

            Dim iRows As Integer = dms.Dcount("SageNominalMap", 1, 0)

            For i As Integer = 1 To iRows
                .AddRow({dms.Data("SageNominalMap", 1, i, 0), dms.Data("SageNominalMap", 2, i, 0), dms.Data("SageNominalMap", 3, i, 0)}, False, False)
            Next
        End With
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' SageParams is written too, though this form never edits it.
        dms.WriteRecord("SageParams")
        dms.WriteRecord("SageCodesToIgnore")
        dms.WriteRecord("SageNominalMap")

        Me.Close()
    End Sub
End Class
