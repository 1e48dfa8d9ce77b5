''' <summary>
''' On load, creates a Report record holding the company number; on export, passes that record to
''' one of two report calls chosen by the Source record, then writes CSV, logging any error.
''' </summary>
Public Class frmNominalLedgerCompositeExport

	Private Sub frmNominalLedgerCompositeExport_Load(sender As Object, e As System.EventArgs) Handles Me.Load

		Try
			dms.CreateRecordOnly("Report")
			dms.data("Report", 1, 0, 0) = dmsuser.CompanyNo

		Catch ex As Exception
			WriteDiagnostics("GalnoTra.frmNominalLedgerCompositeExport_Load() - Error: " & ex.Message, Nothing)
		End Try
	End Sub

	Private Async Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

		dms.PleaseWait("Generating Composite Data...")

		Try

			dms.data("Report", 4, 0, 0) = dms.datanumeric("Report", 4, 0, 0)

			' Only "1" selects the full export; any other Source value uses the standard one.
			If dms.data("Source", 1, 0, 0) = "1" Then
				Await DmsReport1.PopulateCallAsync("WIN.NL.COMPOSITE.EXPORT.FULL", dms.record("Report"), False)
			Else
				Await DmsReport1.PopulateCallAsync("WIN.NL.COMPOSITE.EXPORT", dms.record("Report"), False)
			End If

			DmsReport1.ExportCsv()


		Catch ex As Exception
			WriteDiagnostics("GalnoTra.frmNominalLedgerCompositeExport.btnExport_Click() - Error: " & ex.Message, Nothing)
		Finally

			' Runs after success or failure, so the wait message always clears.
			dms.PleaseWaitClear()

		End Try
	End Sub

End Class
