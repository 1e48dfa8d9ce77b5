''' <summary>
''' Edits a parameters record for the sales AI integration and runs a setup program against it. On
''' load, the form reads the parameters record and the enquiry-type list, then fills two tables:
''' types not yet chosen, and the types stored in field 8 of the parameters record. The add and
''' remove buttons change field 8 in memory and rebuild both tables. Saving writes the record. Setup
''' checks the text boxes, writes the record, calls the setup program, and on success stamps field 6
''' and writes again.
''' </summary>
Public Class frmImpelSalesAi

    Private Sub frmImpelSalesAi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both records must be read before LoadTables, because LoadTables compares their values.
        dms.CreateRecord("SalesAIParams", "PARAMETERS", "IMPEL.SALES.AI.PARAMS", DorleVo.clsDmsData.ReadAction.Read)
        dms.CreateRecord("AvailableFields", "PROFILE.TABLES", "ENQUIRY.TYPES", DorleVo.clsDmsData.ReadAction.Read)
        LoadTables()
    End Sub

    Private Sub DmsCheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckStateChanged
        ' Only the visibility of the setup inputs and the setup button changes here; no stored
        ' values change.
        If DmsCheckBox1.Checked Then
            enableSalesAi()
        Else
            disableSalesAi()
        End If
    End Sub

    Private Sub enableSalesAi()
        TbxAPIKey.Visible = True
        TbxAPIUrl.Visible = True
        TbxDealerID.Visible = True
        TbxPartnerID.Visible = True
        BtnSetup.Visible = True
    End Sub

    Private Sub disableSalesAi()
        TbxAPIKey.Visible = False
        TbxAPIUrl.Visible = False
        TbxDealerID.Visible = False
        TbxPartnerID.Visible = False
        BtnSetup.Visible = False
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        dms.WriteRecord("SalesAIParams")
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub setupSalesAi()
        ' Me.Controls holds only the form's direct children, so text boxes placed inside
        ' containers are not part of this check.
        Dim txts = Me.Controls.OfType(Of DorleVo.DmsTextBox)()
        If txts.Any(Function(txt) String.IsNullOrWhiteSpace(txt.Text)) Then
            MessageBox.Show("Please fill out all of the fields before confirming the setup.", "Close", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The record is written first so the setup program works from the values on screen. It is
        ' then released and re-read after the call, so the date stamp lands on the record as it
        ' stands after the program ran.
        dms.WriteRecord("SalesAIParams")
        dms.CreateRecordOnly("DataIn")
        dms.ReleaseRecord("SalesAIParams")
        dms.record("DataIn") = dms.CallProg("IMPEL.SALES.AI.SETUP", dms.record("DataIn"))
        dms.CreateRecord("SalesAIParams", "PARAMETERS", "IMPEL.SALES.AI.PARAMS", DorleVo.clsDmsData.ReadAction.Read)
        ' The program's reply has "1" in field 1 on success. On failure, field 2 holds the text
        ' shown to the user.
        If dms.data("DataIn", 1, 0, 0) = "1" Then
            dms.data("SalesAIParams", 6, 0, 0) = dms.dateoconv(CStr(DateTime.Now))
            dms.WriteRecord("SalesAIParams")
            MessageBox.Show("Sales AI has been successfully setup and configured!", "Close", MessageBoxButtons.OK)
        Else
            MessageBox.Show("Sales AI failed to setup. " & "(" & dms.data("DataIn", 2, 0, 0) & ")", "Close", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub BtnSetup_Click(sender As Object, e As EventArgs) Handles BtnSetup.Click
        setupSalesAi()
    End Sub

    Private Sub LoadTables()
        With tblAvailableSources
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "#"
            ' The zero-width first column holds the value's position in its source list. The user
            ' sees only the second column.
            .ColWidth(1) = 0
            .ColHeaderDesc(2) = "Source Type"
            .ColWidth(2) = 100
            .resizeTable()
        End With
        With tblSelectedSources
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "#"
            .ColWidth(1) = 0
            .ColHeaderDesc(2) = "Source Type"
            .ColWidth(2) = 100
            .resizeTable()
        End With
        Dim availableFieldsCount As Integer = dms.Dcount("AvailableFields", 1, 0)
        Dim selectedFieldsCount As Integer = dms.Dcount("SalesAIParams", 8, 0)
        For i As Integer = 1 To availableFieldsCount
            Dim addField As Boolean = False
            For j As Integer = 1 To selectedFieldsCount
                ' A type is skipped if it matches any selected value. For example, with available
                ' A, B, C and selected B, the left table shows A at index 1 and C at index 3.
                If dms.data("AvailableFields", 1, i, 0) = dms.data("SalesAIParams", 8, j, 0) Then
                    addField = True
                End If
            Next
            If addField = False Then
                tblAvailableSources.AddRow({i, dms.data("AvailableFields", 1, i, 0)}, False, False)
            End If
        Next
        For i As Integer = 1 To selectedFieldsCount
            tblSelectedSources.AddRow({i, dms.data("SalesAIParams", 8, i, 0)}, False, False)
        Next
    End Sub

    Private Sub BtnAddField_Click(sender As Object, e As EventArgs) Handles BtnAddField.Click
        ' The chosen type is appended at count + 1, so with two selected values it becomes value
        ' 3. CurrentSelectedRow is offset by one to address the table's row.
        dms.data("SalesAIParams", 8, dms.Dcount("SalesAIParams", 8, 0) + 1, 0) = tblAvailableSources.data(tblAvailableSources.CurrentSelectedRow + 1, 2, 1)
        LoadTables()
    End Sub

    Private Sub BtnRemoveField_Click(sender As Object, e As EventArgs) Handles BtnRemoveField.Click
        Dim fieldName As String = tblSelectedSources.data(tblSelectedSources.CurrentSelectedRow + 1, 2, 1)
        Dim fieldCount As Integer = dms.Dcount("SalesAIParams", 8, 0)
        Dim fieldIndex As String = ""
        ' The first stored value whose text matches the selected row is the one deleted.
        For i As Integer = 1 To fieldCount
            If dms.data("SalesAIParams", 8, i, 0) = fieldName Then
                fieldIndex = i
                Exit For
            End If
        Next
        dms.Delete("SalesAIParams", 8, fieldIndex, 0)
        LoadTables()
    End Sub
End Class
