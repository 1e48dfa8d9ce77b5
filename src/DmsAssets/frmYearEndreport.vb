''' <summary>
''' Prepares a Date record when the form loads, then fills two report grids from the same server
''' routine when the button is clicked, and exports the grid on the selected tab to CSV. The two
''' report calls differ only in the Date record's Index value.
''' </summary>
Public Class frmYearEndreport

    Private Sub frmYearEndreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Creates the Date record that the click handler fills in and passes to both report calls.
        dms.CreateRecordOnly("Date")
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.PleaseWait()
            ' The same record is passed both times, so Index must be set just before each call: 1
            ' for DispoReport, 2 for AddReport.
            dms.data("Date", dms.ClsData.Index) = 1
            DispoReport.PopulateCallAsync("WIN.ASSETS.YEAR.REPORT", dms.record("Date"), False)
            dms.data("Date", dms.ClsData.Index) = 2
            AddReport.PopulateCallAsync("WIN.ASSETS.YEAR.REPORT", dms.record("Date"), False)
            dms.PleaseWaitClear()
        Catch ex As Exception
            ' Clears the wait indicator on failure as well, so it does not stay shown.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmYearEndreport.DmsButton1_Click - Error loading Loan Car Notes: " & ex.Message)
        End Try
    End Sub

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Try
            ' Any tab other than tabAdditions exports DispoReport.
            If TabControl1.SelectedTabPage.Name = "tabAdditions" Then
                AddReport.ExportCsv()
            Else
                DispoReport.ExportCsv()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmYearEndreport.ExportButton_Click - Error loading Loan Car Notes: " & ex.Message)
        End Try
    End Sub

End Class
