' Exports management accounts data as a CSV file. On load, the form reads the saved export path,
' falling back to nominal.csv in the temporary documents folder, and prepares a Report record
' holding the user's branch and the report code. The export button fills DmsReport1 from the trial
' balance call using that record, saves the path parameter and writes the CSV to the path.
' ExportCsv separately writes the rep record as quoted CSV and then closes the form.
#Region "Imports"
Imports DorleVo.clsDmsData

Imports TalvoTia.frmDmsBase
Imports Navigator.Core.Common.Helpers
Imports System.Text

#End Region

Partial Public Class frmNominalLedgerManaccsExport

#Region "Form Events"

    Private Sub frmNominalLedgerCompositeExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' General form load stuff.
        Try
            ' If the stored path is blank, the next line puts in the temporary-folder default.
            dms.createrecord("ManAccsFolder", "PARAMETERS", "MANACCS.FOLDER", DorleVo.clsDmsData.ReadAction.Read)
            If dms.data("ManAccsFolder", 1, 0, 0) = "" Then dms.data("ManAccsFolder", 1, 0, 0) = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "nominal.csv")

            ' The first value is the branch number and the second is the report code; this record
            ' is passed to the trial balance call in btnExport_Click.
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("Report", 2, 0, 0) = "MANACCS"
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerManaccsExport_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Sub ExportCsv(FileName As String)
        Try

            ' The second entry of rep is removed before counting, so it is never written out.
            dms.Delete("rep", 2, 0, 0)

            Dim FieldCount As Integer
            Dim RowCount As Integer

            Dim Text As Text.StringBuilder
            Dim sw As System.IO.TextWriter

            ' The column count comes from the first row and is used for every row.
            FieldCount = dms.Dcount("rep", 1, 0)
            RowCount = dms.Dcount("rep", 0, 0)

            Text = New Text.StringBuilder

            sw = System.IO.File.CreateText(FileName)

            ' Write Rows into Csv
            For wRowCount = 1 To RowCount
                ' write fields into text
                For wFieldCount = 1 To FieldCount
                    Text.Append("""")
                    ' Each value is wrapped in quotes and its inner quotes are doubled, so ab"c is
                    ' written as "ab""c".
                    Text.append(CStr(dms.data("rep", wRowCount, wFieldCount, 0)).Replace("""", """"""))
                    Text.Append("""")
                    ' With three fields a row becomes "a","b","c", with no trailing comma.
                    If wFieldCount <> FieldCount Then
                        Text.Append(",")
                    End If
                Next

                ' Write End of Line
                Text.Append(Environment.NewLine)
            Next

            ' Write Text to file
            sw.WriteLine(Text.ToString)

            Text = Nothing
            sw.close()

            '   Finish off.
            dms.PleaseWaitClear()

            DmsMsgbox("Management Accounts export created", vbInformation, "Management Accounts")
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerManaccsExport.DmsReport1_PopulateComplete() - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            DmsMsgbox("Management Accounts export failed: " & ex.Message, vbCritical, "Management Accounts")
        Finally
            ' The form closes whether the export succeeded or failed.
            Me.Close()
        End Try

    End Sub


    Private Async Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        dms.PleaseWait("Generating Management Accounts Data...")

        Try

            ' The button stays disabled while the await runs, which stops a second export from
            ' starting on top of the first.
            btnExport.Enabled = False

            dms.CreateRecordOnly("rep")

            Await DmsReport1.PopulateCallPhantomAsync("WIN.NOMINAL.TRIAL.BALANCE", dms.record("Report"), False)

            Dim Filename As String
            Filename = dms.data("ManAccsFolder", 1, 0, 0)

            ' The path is written back so the next run starts with it.
            dms.WriteRecord("ManAccsFolder") ' Update ManAccs Folder for next time they run it.

            DmsReport1.ExportCsv(Filename, False)

            btnExport.Enabled = True
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerManaccsExport.btnExport_Click() - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            btnExport.Enabled = True

        End Try
    End Sub


#End Region


End Class
