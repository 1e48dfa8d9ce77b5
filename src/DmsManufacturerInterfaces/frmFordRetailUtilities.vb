' Shows retail bonus rows in the ActiveBonusReport control and lets the user edit, export or
' bulk-import them through server programs called via the shared dms object. Loading and a
' successful import both fill the report by calling WIN.FORD.RETAIL.BONUS.REPORT with a one-field
' record whose field is empty. Selecting a row copies its columns into the "bonusRec" record and
' opens the update dialog on it. Errors are written to diagnostics rather than raised.
Imports System.IO
Imports DorleVo
Imports DmsObjects
Public Class frmFordRetailUtilities
    Private Async Sub ActiveBonusReport_Load(sender As Object, e As EventArgs) Handles ActiveBonusReport.Load
        Try
            ' The report call takes a parameter record, so an empty one is built here.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = ""
            Await Me.ActiveBonusReport.PopulateCallAsync("WIN.FORD.RETAIL.BONUS.REPORT", dms.Record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_DmsReport2_Load - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub ActiveBonusReport_RowSelected(RowNo As Integer) Handles ActiveBonusReport.RowSelected
        Try
            ' Record fields follow the column order below; field 10 is left unset.
            dms.CreateRecordOnly("bonusRec")
            dms.Data("bonusRec", 1, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Id")
            dms.Data("bonusRec", 2, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Stock No.")
            dms.Data("bonusRec", 3, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "VIN No.")
            dms.Data("bonusRec", 4, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Bonus type")
            dms.Data("bonusRec", 5, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Date created")
            ' Value is sent scaled by 100, so "12.5" becomes "1250"; a blank or non-numeric Value
            ' throws here and the dialog is not shown.
            dms.Data("bonusRec", 6, 0, 0) = CStr(CDbl(Me.ActiveBonusReport.Item(RowNo, "Value")) * 100)
            dms.Data("bonusRec", 7, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Date applied")
            dms.Data("bonusRec", 8, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Date Ford allocated")
            dms.Data("bonusRec", 9, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Date paid to main dealer")
            dms.Data("bonusRec", 11, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Credit Note")
            dms.Data("bonusRec", 12, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Batch")
            dms.Data("bonusRec", 13, 0, 0) = Me.ActiveBonusReport.Item(RowNo, "Notes")
            Dim frm As New frmFordRetailBonusUpdate(dms.Record("bonusRec"))
            ' Opened modally, so this handler waits until the dialog closes.
            frm.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_DmsReport4_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            ActiveBonusReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmFordRetailUtilities_btnExport_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        Try
            Dim dlg As New OpenFileDialog
            dlg.ShowHelp = True
            dlg.Filter = "CSV File (*.csv)|*.csv"
            dlg.Title = "Save CSV File"
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim contents As String = My.Computer.FileSystem.ReadAllText(dlg.FileName)
                dms.CreateRecordOnly("Data")
                ' Field 1 carries branch and staff as subvalues 1 and 2 so the server can tell who
                ' imported.
                dms.Data("Data", 1, 1, 0) = CStr(dmsuser.BranchNo)
                dms.Data("Data", 1, 2, 0) = dmsuser.StaffNo
                ' The whole file travels as one field with line breaks turned into "*", so "a,b"
                ' CRLF "c,d" becomes "a,b*c,d".
                dms.Data("Data", 2, 0, 0) = contents.Replace(Environment.NewLine, "*")
                dms.CreateRecordOnly("TmP")
                dms.PleaseWait("Please wait - importing data......")
                dms.Record("TmP") = dms.CallProg("WIN.FORD.BONUS.TRACKING.IMPORT", dms.Record("Data"))
                ' An empty first field in the reply means success; any text there is the server's
                ' message, shown below.
                If dms.Data("TmP", 1, 0, 0) = "" Then
                    clsDmsData.DmsMsgbox("Import finished!", MsgBoxStyle.Information, "Import")
                    dms.PleaseWait("Reloading Report...")
                    dms.CreateRecordOnly("tmp")
                    dms.Data("tmp", 1, 0, 0) = ""

                    Await Me.ActiveBonusReport.PopulateCallAsync("WIN.FORD.RETAIL.BONUS.REPORT", dms.Record("tmp"))
                    dms.PleaseWaitClear()
                    ' RefreshControls runs with NoEvents False, and the flag is left True
                    ' afterwards whatever it held before.
                    dms.NoEvents = False
                    dms.RefreshControls()
                    dms.NoEvents = True
                Else
                    clsDmsData.DmsMsgbox(dms.Data("TmP", 1, 0, 0), vbInformation, "Import")
                End If
                ' Clears the wait message on the failure branch too.
                dms.PleaseWaitClear()
            End If
        Catch ex As Exception
            WriteDiagnostics("formFordRetailUtilities_import - Error: " & ex.Message)
            ' Without this the wait message would stay up after an exception.
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Import")
        End Try

    End Sub
End Class
