' A body shop job card form that edits the shared JobCard record held by dms. Betterments (fields
' 173/174) and additional charges (fields 191/192) are stored as parallel value lists, edited in
' place and redrawn from the record after each change. Labour and parts lines are changed through
' server programs, so those handlers first send the record with SaveJob, then await LoadJob and
' refresh the report grid. Row-click handlers store the chosen row in _Selected… fields, which the
' remove buttons later read.
Imports TalvoTia

Partial Public Class frmBodyshop
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Hands out the live JobCard record from dms, not a snapshot built for this property.
    ''' </summary>
    Public ReadOnly Property Jobcard As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    ''' <summary>
    ''' The lookup name carries the branch, so branch 3 gives "BODYSHOP.MANAGEMENT.CO.3".
    ''' </summary>
    Private Sub frmBodyshop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'set up Lookup ITEM
        txtManagementCo.LookupItemName = "BODYSHOP.MANAGEMENT.CO." & dmsuser.BranchNo
        PopulateBetterments()
        populateAddlCharges()

        'Check whether it is created or existing one
        If dms.data("JobCard", 47, 0, 0) = "" Then
            tabLabour.Visible = False
            tabParts.Visible = False
        End If


    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub PopulateBetterments()

        Dim I As Integer
        Dim cnt As Integer

        cnt = dms.Dcount("JobCard", 173, 0)

        With tblBetterments

            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Betterment"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Value"
            .ColWidth(2) = 80
            .ColJustification(2) = HorizontalAlignment.Right
            .resizeTable()

            For I = 1 To cnt
                .AddRow(New String() {dms.data("JobCard", 173, I, 0), _
                dms.datamr2("JobCard", 174, I, 0)}, False, False)
            Next

        End With

    End Sub
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Dim cnt As Integer

        ' Or evaluates both sides, and an empty value in either field stops the add.
        If dms.data("Betterment", 1, 0, 0) = "" Or dms.data("Betterment", 2, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Must enter Description and Value", MsgBoxStyle.Exclamation, "Betterment")
            Exit Sub
        End If
        ' New entries go at the next value position: with two betterments, cnt is 3 and both
        ' fields are written at position 3, which keeps 173 and 174 aligned.
        cnt = dms.Dcount("Jobcard", 173, 0) + 1
        dms.data("Jobcard", 173, cnt, 0) = dms.data("Betterment", 1, 0, 0)
        dms.data("Jobcard", 174, cnt, 0) = dms.data("Betterment", 2, 0, 0)

        ' The table is rebuilt before the entry fields are cleared.
        PopulateBetterments()
        dms.data("Betterment", 1, 0, 0) = ""
        dms.data("Betterment", 2, 0, 0) = ""
    End Sub

    Private Sub DmsTextBox30_DmsUpdated() Handles DmsTextBox30.DmsUpdated
        Dim i As Integer

        ' Exactly four value positions are recalculated, whatever the record holds.
        For i = 1 To 4

            ' Field 166 is field 165 scaled by the Calc percentage: 200 with 15 in Calc gives 30.
            dms.datanumeric("JobCard", 166, i, 0) = dms.datanumeric("JobCard", 165, i, 0) * dms.datanumeric("Calc", 1, 0, 0) / 100

        Next

    End Sub

    Private Sub populateAddlCharges()

        Dim I As Integer
        Dim cnt As Integer

        ' Same layout as the betterments table: the count of field 191 drives rows, and price
        ' comes from 192 at the same position.
        cnt = dms.Dcount("JobCard", 191, 0)

        With tblAddlCharges

            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Price"
            .ColWidth(2) = 50
            .ColJustification(2) = HorizontalAlignment.Right
            .resizeTable()

            For I = 1 To cnt
                .AddRow(New String() {dms.data("JobCard", 191, I, 0), _
                dms.datamr2("JobCard", 192, I, 0)}, False, False)
            Next

        End With
    End Sub


    ''' <summary>
    ''' The record returned by the editor replaces the form's record whatever the dialog result,
    ''' because the result is not checked. Errors from Dispose are swallowed.
    ''' </summary>
    Private Sub tblAddlCharges_RowSelected(ByVal RowNo As Integer) Handles tblAddlCharges.RowSelected

        Dim form As New frmBodyshopAddlCharge(dms.record("JobCard"), RowNo)
        form.ShowDialog()
        dms.record("JobCard") = form.JobCard
        populateAddlCharges()

        Try
            form.Dispose()
            form = Nothing
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Selecting a betterment row deletes it at once, removing the same position from both fields
    ''' so the pair stays aligned.
    ''' </summary>
    Private Sub tblBetterments_RowSelected(ByVal RowNo As Integer) Handles tblBetterments.RowSelected

        dms.Delete("Jobcard", 173, RowNo, 0)
        dms.Delete("Jobcard", 174, RowNo, 0)
        PopulateBetterments()

    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Dim functions As New DmsObjects.Functions
        ' The server copy is updated first, so the estimate document built from field 47 uses the
        ' current record.
        dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.record("Jobcard"))

        functions.GetDocument("BODYSHOPESTIMATE", dms.data("JobCard", 47, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub rptLabour_RowClicked(ByVal rowno As Integer) Handles rptLabour.RowClicked
        ' The delete handler adds 1 to this index before sending it as the line number.
        _SelectedLabourLine = rowno
        btnDeleteLabourLine.Enabled = True

    End Sub

    Private Sub rptParts_RowClicked(ByVal rowno As Integer) Handles rptParts.RowClicked
        _SelectedPartsLine = rowno
        btnRemoveParts.Enabled = True
    End Sub

    Private Sub SaveJob()

        'Saving the job card before adding the Labour Line and Parts
        If dms.data("JobCard", 47, 0, 0) <> "" Then
            dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.record("Jobcard"))
        End If

    End Sub

    Private Sub btnAddAddlCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAddlCharge.Click

        ' Opening the editor at count+1 adds a charge: with two charges it edits position 3.
        Dim form As New frmBodyshopAddlCharge(dms.record("JobCard"), dms.Dcount("JobCard", 191, 0) + 1)
        form.ShowDialog()
        dms.record("JobCard") = form.JobCard
        populateAddlCharges()

        Try
            form.Dispose()
            form = Nothing
        Catch
        End Try

    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButtonRemove.Click
        ' Uses the row stored by tblAddlCharges_RowClick. The button is disabled afterwards, so
        ' another row click is needed before the next removal.
        dms.Delete("JobCard", 191, _SelecteAddlChargeLine, 0)
        dms.Delete("JobCard", 192, _SelecteAddlChargeLine, 0)
        populateAddlCharges()
        DmsButtonRemove.Enabled = False
    End Sub

    Private Sub tblAddlCharges_RowClick(ByVal RowNo As Integer) Handles tblAddlCharges.RowClick
        DmsButtonRemove.Enabled = True
        _SelecteAddlChargeLine = RowNo
    End Sub

    ''' <summary>
    ''' Only the tab that was just selected is reloaded, and each visit queries the server again.
    ''' </summary>
    Private Async Sub TabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged

        If TabControl1.SelectedTabPage Is tabLabour Then
            Await populateLabour()
        End If

        If TabControl1.SelectedTabPage Is tabParts Then
            Await populateParts()
        End If

    End Sub

    Private Async Function populateLabour() As Task(Of Task())
        ' Both populate functions recreate the scratch "tmp" record and put field 47 in its field
        ' 1 as the key for the report call.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("Jobcard", 47, 0, 0)
        Await rptLabour.PopulateCallAsync("WIN.BODYSHOP.LABOUR.REPORT", dms.record("tmp"), False)
    End Function

    Private Async Function populateParts() As Task(Of Task())
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("Jobcard", 47, 0, 0)
        Await rptParts.PopulateCallAsync("WIN.BODYSHOP.PARTS.REPORT", dms.record("tmp"), False)
    End Function

    Private Async Sub btnAddLabour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddLabour.Click

        ' The record is saved before the line dialog runs, so the server holds the current job.
        ' LoadJob then runs before the grid refresh.
        SaveJob()

        Dim frm As New frmBodyshopLabourLine(dms.data("JobCard", 47, 0, 0), "")

        If frm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The labour total is written to field 175 only when the dialog returns OK.
            dms.datamr2("JobCard", 175, 0, 0) = frm.TotalLabour

        End If
        frm.Dispose()

        Await LoadJob()

        Await populateLabour()

    End Sub

    Private Async Sub btnAddParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPart.Click

        SaveJob()

        Dim frm As New frmBodyshopPartLine(dms.data("JobCard", 47, 0, 0), "")

        frm.ShowDialog()
        frm.Dispose()

        Await LoadJob()

        Await populateParts()

    End Sub


    Private Async Sub btnDeleteLabourLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLabourLine.Click

        ' The button stays disabled until another labour row is clicked.
        btnDeleteLabourLine.Enabled = False

        SaveJob()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("JobCard", 47, 0, 0)
        dms.data("tmp", 2, 0, 0) = _SelectedLabourLine + 1
        dms.data("tmp", 3, 0, 0) = dmsuser.BranchNo

        dms.CallProg("WIN.BODYSHOP.DELETE.LABOUR.LINE", dms.record("tmp"))

        Await LoadJob()

        Await populateLabour()

    End Sub

    Private Async Sub btnDeletePartsLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveParts.Click

        SaveJob()

        btnRemoveParts.Enabled = False

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("JobCard", 47, 0, 0)
        ' Unlike the labour delete, no branch number is sent here.
        dms.data("tmp", 2, 0, 0) = _SelectedPartsLine + 1

        dms.CallProg("WIN.BODYSHOP.DELETE.PARTS.LINE", dms.record("tmp"))

        Await LoadJob()

        Await populateParts()

    End Sub

End Class
