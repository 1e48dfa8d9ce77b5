' Loads the Sage 200 setup records into named in-memory records, shows them in five grids and lets
' the user edit them through input boxes, a mapping dialog and row clicks. Every edit changes only
' the named records and then calls Populate to redraw all the grids from them. Load must create
' the records before Populate reads them. Save writes the six SAGE200 parameter records back and
' closes the form. The two profile tables, S1 and P1, are only read, to label the category rows.
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports Oauth2Service.Enumerations
Imports Navigator.Dms.DmsObjects.Dms.Sage200.ProfileTables.NominalLedger

Public Class frmSage200Setup

    ''' <summary>
    ''' Each createrecord call binds a name, used by every other handler here, to one stored record.
    ''' Populate reads these names, so it runs only after all eight are created.
    ''' </summary>
    Private Sub frmSageSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dms.createrecord("SageParams", "PARAMETERS", "SAGE200.PARAMS", ReadAction.DontMove)
        dms.createrecord("SageCodesToIgnore", "PARAMETERS", "SAGE200.NOMINAL.CODES.TO.IGNORE", ReadAction.DontMove)
        dms.createrecord("SageNominalMap", "PARAMETERS", "SAGE200.NOMINAL.MAP", ReadAction.DontMove)
        dms.createrecord("SageVehicleSalesTypes", "PARAMETERS", "SAGE200.VEHICLE.SALES.TYPES", ReadAction.DontMove)
        dms.createrecord("VehicleSalesTypes", "PROFILE.TABLES", "S1", ReadAction.DontMove)
        dms.createrecord("SageWorksSalesTypes", "PARAMETERS", "SAGE200.WORKSHOP.SALES.TYPES", ReadAction.DontMove)
        dms.createrecord("SagePartsSalesTypes", "PARAMETERS", "SAGE200.PARTS.SALES.TYPES", ReadAction.DontMove)
        dms.createrecord("PartsSalesTypes", "PROFILE.TABLES", "P1", ReadAction.DontMove)

        Populate()

    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer)

        dms.Delete("SageCodesToIgnore", 1, RowNo, 0)
        tblCodestoIgnore.DeleteRow(RowNo)


    End Sub

    Private Sub btnNomIgnore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim NomCode As String
        NomCode = dms.InputBox("Code", "Nominal Code", "")
        dms.data("SageCodesToIgnore", 1, -1, 0) = NomCode
        tblCodestoIgnore.AddRow({NomCode}, False, False)

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        Dim frm As New frmSage200NominalMap

        If frm.ShowDialog = DialogResult.OK Then
            Dim rowno As Integer
            ' The new mapping is appended one position past the current count of field 1. For
            ' example, with three mapped codes it goes in at position 4, and fields 2 and 3 are
            ' written at the same position so the three columns stay aligned.
            rowno = dms.Dcount("SageNominalMap", 1, 0) + 1
            dms.data("SageNominalMap", 1, rowno, 0) = frm.DmsNominalCode
            dms.data("SageNominalMap", 2, rowno, 0) = frm.SageDepartment
            dms.data("SageNominalMap", 3, rowno, 0) = frm.SageNominal
            Populate()
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds every grid from the current in-memory records, so unsaved edits show at once. Grid
    ''' row n always shows value position n of its record, and the RowSelected handlers rely on this
    ''' when they pass the row number straight back as a position.
    ''' </summary>
    Private Sub Populate()

        With tblCodestoIgnore

            .ClearTable()
            .Cols = 1

            .ColHeaderDesc(1) = "Code"
            .ColWidth(1) = 200
            .resizeTable()

            ' Counts values in field 1 only and adds one single-column row per code.
            Dim NoRows, i As Integer
            NoRows = dms.Dcount("SageCodesToIgnore", 1, 0)
            i = 1
            Do While i <= NoRows
                .AddRow({dms.data("SageCodesToIgnore", 1, i, 0)}, False, False)
                i += 1
            Loop
        End With

        With tblNominalMap

            .ClearTable()
            .Cols = 3

            .ColHeaderDesc(1) = "Dms Code"
            .ColWidth(1) = 100
            .ColHeaderDesc(2) = "Sage Dept"
            .ColWidth(2) = 100
            .ColHeaderDesc(3) = "Sage Nominal"
            .ColWidth(3) = 100
            .resizeTable()

            Dim NoRows, i As Integer
            ' The row count comes from field 1. Each row reads fields 2 and 3 at the same
            ' position.
            NoRows = dms.Dcount("SageNominalMap", 1, 0)
            i = 1
            Do While i <= NoRows
                .AddRow({dms.data("SageNominalMap", 1, i, 0), dms.data("SageNominalMap", 2, i, 0), dms.data("SageNominalMap", 3, i, 0)}, False, False)
                i += 1
            Loop
        End With

        With tblSalesCategory

            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Category"
            .ColWidth(1) = 200

            .ColHeaderDesc(2) = "Nominal Offset"
            .ColWidth(2) = 100
            .ColJustification(2) = HorizontalAlignment.Right


            Dim NoRows, i As Integer
            ' Row i pairs the i-th vehicle sales type from profile table S1 with the i-th stored
            ' offset. The offsets are matched by position only, so if S1 gains or loses entries,
            ' the stored offsets line up with different categories.
            NoRows = dms.Dcount("VehicleSalesTypes", 1, 0)
            i = 1
            Do While i <= NoRows
                .AddRow({dms.data("VehicleSalesTypes", 1, i, 0), dms.data("SageVehicleSalesTypes", 1, i, 0)}, False, False)
                i += 1
            Loop

        End With

        With tblWorksCategories

            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Job Type"
            .ColWidth(1) = 100

            .ColHeaderDesc(2) = "Nominal Offset"
            .ColWidth(2) = 100
            .ColJustification(2) = HorizontalAlignment.Right

            ' These six job types are fixed. Their grid order is the value position in
            ' SageWorksSalesTypes, so clicking "Insurance" (row 5) edits value 5.
            .AddRow({"Customer", dms.data("SageWorksSalesTypes", 1, 1, 0)}, False, False)
            .AddRow({"Warranty", dms.data("SageWorksSalesTypes", 1, 2, 0)}, False, False)
            .AddRow({"Internal", dms.data("SageWorksSalesTypes", 1, 3, 0)}, False, False)
            .AddRow({"Sales", dms.data("SageWorksSalesTypes", 1, 4, 0)}, False, False)
            .AddRow({"Insurance", dms.data("SageWorksSalesTypes", 1, 5, 0)}, False, False)
            .AddRow({"Lease Co", dms.data("SageWorksSalesTypes", 1, 6, 0)}, False, False)

        End With


        With tblPartsCategories

            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Category"
            .ColWidth(1) = 200

            .ColHeaderDesc(2) = "Nominal Offset"
            .ColWidth(2) = 100
            .ColJustification(2) = HorizontalAlignment.Right

            Dim NoRows, i As Integer
            ' Same positional pairing as the vehicle grid, but between parts profile table P1 and
            ' SagePartsSalesTypes.
            NoRows = dms.Dcount("PartsSalesTypes", 1, 0)
            i = 1
            Do While i <= NoRows
                .AddRow({dms.data("PartsSalesTypes", 1, i, 0), dms.data("SagePartsSalesTypes", 1, i, 0)}, False, False)
                i += 1
            Loop


        End With

    End Sub

    ''' <summary>
    ''' Changes reach storage only through these writes. S1 and P1 are not written, because this
    ''' form never changes them.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        dms.WriteRecord("SageParams")
        dms.WriteRecord("SageCodesToIgnore")
        dms.WriteRecord("SageNominalMap")
        dms.WriteRecord("SageVehicleSalesTypes")
        dms.WriteRecord("SageWorksSalesTypes")
        dms.WriteRecord("SagePartsSalesTypes")

        Me.Close()

    End Sub

    Private Sub tabSalesCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSalesCat.Click

    End Sub


    ''' <summary>Asks for the offset of this category row; a cancelled or empty answer keeps the offset.</summary>
    Private Sub AskOffset(record As String, rowno As Integer)
        ' The current offset is offered as the default answer. The row number is used directly as
        ' the value position, so entering 250 on grid row 3 stores 250 as the third value of the
        ' record.
        Dim s As String = dms.InputBox("Offset", "Sage Nominal Offset for Category", dms.data(record, 1, rowno, 0))
        If String.IsNullOrEmpty(s) Then Return
        ' The offset is stored as a number, and Populate then redraws it in the right-justified
        ' offset column.
        dms.datanumeric(record, 1, rowno, 0) = CLng(s)
        Populate()
    End Sub

    Private Sub tblSalesCategory_RowSelected(rowno As Integer) Handles tblSalesCategory.RowSelected
        AskOffset("SageVehicleSalesTypes", rowno)

    End Sub

    Private Sub tblWorksCategories_RowSelected(rowno As Integer) Handles tblWorksCategories.RowSelected

        AskOffset("SageWorksSalesTypes", rowno)
    End Sub

    Private Sub tabParts_Click(sender As Object, e As EventArgs) Handles tabParts.Click

    End Sub

    Private Sub tblPartsCategories_RowSelected(rowno As Integer) Handles tblPartsCategories.RowSelected
        AskOffset("SagePartsSalesTypes", rowno)


    End Sub

    ''' <summary>
    ''' Clicking a mapping row opens the same dialog as the add button, filled with that row's three
    ''' fields. Accepting it overwrites that position. Cancelling it offers to delete the row.
    ''' </summary>
    Private Sub tblNominalMap_RowSelected(rowno As Integer) Handles tblNominalMap.RowSelected

        Dim r As Integer
        r = rowno

        Dim frm As New frmSage200NominalMap
        frm.DmsNominalCode = dms.data("SageNominalMap", 1, r, 0)
        frm.SageDepartment = dms.data("SageNominalMap", 2, r, 0)
        frm.SageNominal = dms.data("SageNominalMap", 3, r, 0)

        If frm.ShowDialog = DialogResult.OK Then
            dms.data("SageNominalMap", 1, r, 0) = frm.DmsNominalCode
            dms.data("SageNominalMap", 2, r, 0) = frm.SageDepartment
            dms.data("SageNominalMap", 3, r, 0) = frm.SageNominal
            Populate()
        Else
            If dms.DmsMsgbox("Delete Nominal code from Map?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                ' All three fields are deleted at the same position, so the Dms code, Sage
                ' department and Sage nominal columns stay aligned row by row.
                dms.Delete("SageNominalMap", 1, r, 0)
                dms.Delete("SageNominalMap", 2, r, 0)
                dms.Delete("SageNominalMap", 3, r, 0)
                Populate()
            End If

        End If

    End Sub

    Private Sub btnExportNominalMap_Click(sender As Object, e As EventArgs) Handles btnExportNominalMap.Click

        ' Exports the grid as shown, so it includes mappings that are not yet saved.
        tblNominalMap.ExportCsv()

    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        ' The Try block clears the wait indicator whether or not the call fails. On failure the
        ' exception text is shown to the user instead of being raised.
        Try
            dms.PleaseWait("Re Creating Sage Files")
            ' Runs WIN.REBUILD.SAGE with the contents of the record named ReCreate as its
            ' argument.
            dms.CallProg("WIN.REBUILD.SAGE", dms.record("ReCreate"))
            dms.PleaseWaitClear()
        Catch ex As Exception
            dms.PleaseWaitClear()
            dms.DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub
End Class
