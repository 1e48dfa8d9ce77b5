' Edits a list of job lines, each a description and a job code, held as parallel values in fields
' 2 and 3 of the branch's parameters record. Load reads that record and a global one, and populate
' redraws the grid from them. The add, edit and delete handlers change the record in memory, then
' redraw it. Nothing is stored until the close button writes both records back.
Imports DorleVo
Public Class frmDmsOnlineParams
    Private _currJob As Integer = -1
    Private _daysLead As Integer
    Private _jobList As String()
    Private _currentRowno As Integer

    Private Sub frmDmsOnlineParams_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The record key ends in the user's branch number, so each branch keeps its own job list.
        dms.createrecord("params", "PARAMETERS", "WEBSVC.BOOKINGS.PARAMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        dms.createrecord("paramsGlob", "PARAMETERS", "WEBSVC.BOOKINGS.PARAMS.GLOBAL", DorleVo.clsDmsData.ReadAction.ReadRecord)
        populate()

    End Sub
    Private Sub populate()
        Dim dmsTab As DmsTable = DmsTable1
        With dmsTab
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 100
            .ColHeaderDesc(2) = "Job code"
            .ColWidth(2) = 50
            .resizeTable()

            ' The row count comes from field 2 only, so fields 2 and 3 are expected to hold the
            ' same number of values. Grid row numbers then match value positions.
            For i = 1 To dms.Dcount("params", 2, , )


                .AddRow(New String() {dms.data("params", 2, i, ), dms.data("params", 3, i, )}, False, False)

            Next

        End With
    End Sub
    Private Sub dmsBtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmClose.Click
        dms.WriteRecord("params")
        dms.WriteRecord("paramsGlob")
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As frmDmsOnlineJobLine = New frmDmsOnlineJobLine()
        If frm.ShowDialog() = DialogResult.OK Then
            ' Appends after the last value. With three job lines, the new one goes to position 4.
            Dim rowno As Integer = dms.Dcount("params", 2, , ) + 1
            dms.data("params", 2, rowno, ) = frm.Description
            dms.data("params", 3, rowno, ) = frm.JobCode
        End If
        Try
            frm.Dispose()
            frm = Nothing
        Catch
        End Try
        populate()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Both fields are deleted at the same position so that descriptions and codes stay paired.
        dms.Delete("params", 2, _currentRowno, )
        dms.Delete("params", 3, _currentRowno, )
        populate()
        ' Positions shift after a delete, so another row click is needed before deleting again.
        btnDelete.Enabled = False
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Dim frm As frmDmsOnlineJobLine = New frmDmsOnlineJobLine()
            frm.Description = dms.data("params", 2, RowNo, )
            frm.JobCode = dms.data("params", 3, RowNo, )
            If frm.ShowDialog() = DialogResult.OK Then
                dms.data("params", 2, RowNo, ) = frm.Description
                dms.data("params", 3, RowNo, ) = frm.JobCode
            End If
            frm.Dispose()
            frm = Nothing
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnlineParams.vb_DmsTable1_RowSelected - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' Only remembers the position for the delete button. Editing happens through
            ' RowSelected.
            _currentRowno = RowNo
            btnDelete.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmDmsOnlineParams.vb_DmsTable1_RowClick - Error: " + ex.Message)
        End Try
    End Sub
End Class
