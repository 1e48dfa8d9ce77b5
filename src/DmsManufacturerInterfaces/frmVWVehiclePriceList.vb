' Shows the VW new-vehicle price lists for the user's branch in a table and imports a chosen one
' through a server program. A row reaches Import either straight from RowSelected, or by a
' RowClick that stores it in _SelectedRow and enables btnImport, followed by pressing that button.
' Import closes the form once the server call succeeds.
Imports TalvoTia
Public Class frmVWVehiclePriceList
    ''' <summary>
    ''' Written by RowClick and read by btnImport_Click; it stays 0 until a row has been clicked.
    ''' </summary>
    Private _SelectedRow As Integer
    Private Sub frmVWVehiclePriceList_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("List")
            ' The branch number goes in field 1 of "tmp", which is the argument for the server
            ' routine that fills DmsTable1.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = dmsuser.BranchNo
            DmsTable1.PopulateCall("WIN.VW.NEW.VEHICLE.PRICE.LIST", dms.Record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("frmVWVehiclePriceList_frmVWVehiclePriceList_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTable1_RowSelected(RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Import(RowNo)
        Catch ex As Exception
            WriteDiagnostics("frmVWVehiclePriceList_DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub DmsTable1_RowClick(RowNo As Integer) Handles DmsTable1.RowClick
        Try
            _SelectedRow = RowNo
            btnImport.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmVWVehiclePriceList_DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            Import(_SelectedRow)
        Catch ex As Exception
            WriteDiagnostics("frmVWVehiclePriceList_btnImport_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Import(RowNo As Integer)
        Try
            ' The first column of the chosen row is the value passed to the import program.
            Dim File As String = DmsTable1.Data(RowNo, 1, 1)
            dms.CreateRecordOnly("Result")
            ' Here "tmp" has a different layout from the load call: field 1 holds the file value
            ' and field 2 holds the branch number.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = File
            dms.Data("tmp", 2, 0, 0) = dmsuser.BranchNo
            dms.PleaseWait("Importing Price List")
            dms.Record("Result") = dms.CallProg("WIN.IMPORT.NEW.VW.VEHICLE.PRICE", dms.Record("tmp"))
            dms.PleaseWaitClear()
            ' The form closes only when the server call returns without an exception; on error it
            ' stays open, the message goes to diagnostics and is shown to the user.
            Me.Close()
        Catch ex As Exception
            ' The wait indicator is cleared on failure too, so it is not left showing behind the
            ' message box.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmVWVehiclePriceList_Import - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Importing Price List failed: " & ex.Message, MsgBoxStyle.Exclamation, "Import Price List")
        End Try

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmVWVehiclePriceList_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
