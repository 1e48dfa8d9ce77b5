''' <summary>
''' Runs two day-book reports, SL debtors and PL creditors, each on its own tab page, and prints or
''' exports to CSV whichever tab is selected. Each report button reads date fields from its own dms
''' record ("Data" or "PlData"). It checks that at least one date range has a start and that any
''' range with a start also has an end. It then passes the whole record to that report's
''' PopulateCallAsync with a report key. Print and export set the report heading first, and every
''' handler logs exceptions through WriteDiagnostics instead of raising them.
''' </summary>
Public Class frmNominalLedgerDayBooks

    Private Sub frmNominalLedgerDayBooks_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        Try
            ' Dispatch is by tab page name, so a selected tab that matches neither case does
            ' nothing.
            Select Case TabControl1.SelectedTabPage.Name
                Case "tabSlDebtors"
                    rptSlDebtors.Heading = "Sl Debtors"
                    rptSlDebtors.Print("")
                Case "tabPlCreditors"
                    rptPlCreditors.Heading = "PL Creditors"
                    rptPlCreditors.Print("")
            End Select
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerDayBooks.mnuPrint_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExportCsv_Click(sender As Object, e As EventArgs) Handles mnuExportCsv.Click
        Try

            ' Same dispatch as printing, but the creditors heading here is "Pl Creditors" rather
            ' than "PL Creditors".
            Select Case TabControl1.SelectedTabPage.Name
                Case "tabSlDebtors"
                    rptSlDebtors.Heading = "Sl Debtors"
                    rptSlDebtors.ExportCsv()
                Case "tabPlCreditors"
                    rptPlCreditors.Heading = "Pl Creditors"
                    rptPlCreditors.ExportCsv()
            End Select
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerDayBooks.mnuExportCsv_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '
    ' SL Debtors day books report
    '
    Private Sub btnSlDebtorsReport_Click(sender As Object, e As EventArgs) Handles btnSlDebtorsReport.Click
        Try

            ' Fields 1 and 3 hold the transaction and nominal start dates, and at least one must
            ' be filled.
            If dms.data("Data", 1, 1, 0) = "" And dms.data("Data", 1, 3, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Either a transaction date or nominal date must be selected!", MsgBoxStyle.Exclamation, "SL Debtors")
                Exit Sub
            End If

            ' A start date with no end date is rejected; an end date without a start is not
            ' checked. For example, filling only fields 3 and 4 passes every check.
            If dms.data("Data", 1, 1, 0) <> "" And dms.data("Data", 1, 2, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Transaction End date must be selected!", MsgBoxStyle.Exclamation, "Sl Debtors")
                Exit Sub
            End If

            If dms.data("Data", 1, 3, 0) <> "" And dms.data("Data", 1, 4, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Nominal End date must be selected!", MsgBoxStyle.Exclamation, "Sl Debtors")
                Exit Sub
            End If

            ' Only reached after all three checks pass; the full record is sent, not just the date
            ' fields.
            rptSlDebtors.PopulateCallAsync("SL.DAY.BOOKS", dms.record("Data"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerDayBooks.btnSlDebtorsReport() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '
    ' PL Creditors report
    '
    Private Sub btnPlCreditorsRpt_Click(sender As Object, e As EventArgs) Handles btnPlCreditorsRpt.Click
        Try

            ' The same three checks as the SL report, applied to the "PlData" record.
            If dms.data("PlData", 1, 1, 0) = "" And dms.data("PlData", 1, 3, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Either a transaction date or nominal date must be selected!", MsgBoxStyle.Exclamation, "PL Creditors")
                Exit Sub
            End If

            If dms.data("PlData", 1, 1, 0) <> "" And dms.data("PlData", 1, 2, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Transaction End date must be selected!", MsgBoxStyle.Exclamation, "Pl Creditors")
                Exit Sub
            End If

            If dms.data("PlData", 1, 3, 0) <> "" And dms.data("PlData", 1, 4, 0) = "" Then
                clsDmsData.DmsMsgbox("Error: Nominal End date must be selected!", MsgBoxStyle.Exclamation, "Pl Creditors")
                Exit Sub
            End If

            rptPlCreditors.PopulateCallAsync("PL.DAY.BOOKS", dms.record("PlData"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerDayBooks.btnPlCreditorsRpt_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
