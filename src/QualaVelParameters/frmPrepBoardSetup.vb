''' <summary>
''' Shows the prep board statuses in a report and lets the user add or remove them. Each add or
''' remove locks the preparation parameter record, changes it, writes it back and calls Populate to
''' reload the report. A row click enables Remove and stores the row for btnRemove_Click.
''' </summary>
Public Class frmPrepBoardSetup
    Private Sub frmPrepBoardSetup_Load(sender As System.Object,
                                       e As System.EventArgs) _
                                       Handles MyBase.Load
        Populate()
    End Sub

    Private Sub Populate()
        ' *** PURPOSE: Display list in the report.
        '              Create record to pass into report's populate routine.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = "junk"
        DmsReport1.PopulateCallAsync("WIN.VEHICLE.PREP.BOARD.STATUS.LIST", dms.Record("tmp"), False)

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' *** PURPOSE : Bye
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        ' *** PURPOSE: Add a new prep board status
        Dim pstatus As String = dms.InputBox("Status", "Add New Prep Status", "")
        ' An empty entry adds nothing.
        If String.IsNullOrEmpty(pstatus) Then Exit Sub
        dms.CreateRecord("PrepStatus", "PARAMETERS", "VEHICLE.SALE.PREPARATION", DorleVo.clsDmsData.ReadAction.Lock)
        dms.Data("PrepStatus", 1, -1, 0) = pstatus
        dms.WriteRecord("PrepStatus")
        Populate()
    End Sub


    ''' <summary>
    ''' Value position that Remove deletes; zero means no row is selected.
    ''' </summary>
    Private _selectedRow As Integer
    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        btnRemove.Enabled = True
        ' Report row numbers are shifted up by one to give the value position, so clicking row 0
        ' removes value 1.
        _selectedRow = rowno + 1
    End Sub

    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click
        dms.CreateRecord("PrepStatus", "PARAMETERS", "VEHICLE.SALE.PREPARATION", DorleVo.clsDmsData.ReadAction.Lock)
        dms.Delete("PrepStatus", 1, _selectedRow, 0)
        dms.WriteRecord("PrepStatus")
        ' The selection is cleared because the reloaded list may no longer match the stored
        ' position, so Remove stays off until another row is clicked.
        btnRemove.Enabled = False
        _selectedRow = 0
        Populate()
    End Sub
End Class
