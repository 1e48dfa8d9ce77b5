' Lists data-cleanse jobs and lets the user queue new customer, vehicle, vehicle-watch and MOT
' cleanses. Each queue button fills the shared "tmp" record with the staff number in field 1 and a
' parameter in field 2, calls a server program behind a wait message, then reloads the list. The
' list also reloads on form load, on Refresh, on each timer tick and after the detail dialog
' closes.
Imports DorleVo
Public Class frmCustomerDataCleansing
    ''' <summary>
    ''' Set by RowClicked and read when a row is selected, so the opened row is whichever was last
    ''' clicked; it starts at 0.
    ''' </summary>
    Dim _rowno As Integer
    
    Private Sub btnNewCleanse_Click(sender As Object, e As EventArgs) Handles btnNewCleanse.Click
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = dmsuser.StaffNo
        dms.Data("tmp", 2, 0, 0) = ""
        dms.PleaseWait("Queuing Data Cleanse")
        dms.CallProg("WIN.CUSTOMER.DATA.CLEANSE.CREATE", dms.Record("tmp"))
        dms.PleaseWaitClear()
        Populate()
    End Sub

    ''' <summary>
    ''' Overwrites the shared "tmp" record, so any queue parameters left in it are replaced before
    ''' the list call.
    ''' </summary>
    Private Sub Populate()
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = "1"
        DmsReport1.PopulateCallAsync("WIN.CUSTOMER.DATA.CLEANSE.LIST", dms.Record("tmp"), False)

    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Populate()
    End Sub

    Private Sub frmCustomerDataCleansing_Load(sender As Object, e As EventArgs) Handles Me.Load
        Populate()
        Timer1.Start()
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected

        ' Passes column 0 of the row held in _rowno, not the rowNo argument, to the view form.
        Dim frm As New frmCustomerDataCleansingView(DmsReport1.GetRowCellValue(_rowno, 0))
        frm.ShowDialog()
        Populate()
    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    Private Sub btnVehicleCleanse_Click(sender As Object, e As EventArgs) Handles btnVehicleCleanse.Click
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = dmsuser.StaffNo
        dms.Data("tmp", 2, 0, 0) = ""
        dms.PleaseWait("Queuing Data Cleanse")
        dms.CallProg("WIN.VEHICLE.DATA.CLEANSE.CREATE", dms.Record("tmp"))
        dms.PleaseWaitClear()
        Populate()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Populate()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles btnVehicleWatch.Click
        Dim months As String
        ' Any text IsNumeric accepts, such as "12.5", passes unchanged as field 2; the default
        ' offered is 36.
        months = dms.InputBox("No of Months", "No of months since last seen to check", "36")
        If Not IsNumeric(months) Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Must be numeric!", MsgBoxStyle.Exclamation, "Invalid Entry")
            Exit Sub
        End If
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = dmsuser.StaffNo
        dms.Data("tmp", 2, 0, 0) = months
        dms.PleaseWait("Queuing Data Cleanse Audit")
        dms.CallProg("WIN.VEHICLEWATCH.DATA.CLEANSE.CREATE", dms.Record("tmp"))
        dms.PleaseWaitClear()
        Populate()
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _rowno = rowno
    End Sub

    Private Sub btnMOTCleanse_Click(sender As Object, e As EventArgs) Handles btnMOTCleanse.Click
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = dmsuser.StaffNo
        ' Field 2 stays empty here, unlike the vehicle-watch job, which sends a month count.
        dms.Data("tmp", 2, 0, 0) = ""
        dms.PleaseWait("Queuing Data Cleanse Audit")
        dms.CallProg("WIN.VEHICLEMOT.DATA.CLEANSE.CREATE", dms.Record("tmp"))
        dms.PleaseWaitClear()
        Populate()
    End Sub
End Class
