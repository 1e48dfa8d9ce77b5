' Looks up vehicle alerts and history from a manufacturer interface, both keyed on the fsaHistory
' record that must be filled before either button is used. The history button builds a request
' from that record's first field and starts an asynchronous report. The alert button runs only
' when the interface's licence is held and that field is non-empty, then lists the returned
' response rows in a message box.
Imports DorleVo
Imports System.Windows.Forms
Imports DmsObjects.Objects

Public Class frmFordFSAUtilities
	Inherits TalvoTia.frmDmsBase

	Private Sub btnRetrieveHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveHistory.Click

		dms.CreateRecordOnly("fsaRequest")
		' Only the first field is copied; the rest of the new request record stays as created.
		dms.data("fsaRequest", 1) = dms.data("fsaHistory", 1)
		DmsReport2.PopulateCallAsync("WIN.FORD.FSA.HISTORY", dms.record("fsaRequest"), False)

	End Sub

	Private Sub CheckAlertsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAlertsButton.Click
		Dim sAlertList As String = String.Empty
		Try
			Dim objInterface As New FSA_Web(dms, dmsUser)
			If dms.hasLicence(objInterface.NavigatorLicenceCode) Then
				If dms.data("fsaHistory", 1) <> "" Then
					Try
						Dim iResponse As Integer = 1
						Dim bFinished As Boolean = False
						dms.CreateRecordOnly("fsaresponse")
						' The reply is read by numbered position, with field 1 holding a code or
						' ERROR and field 2 its text.
						dms.record("fsaresponse") = dms.CallProg("WIN.FORD.FSA.CALL", dms.record("fsaHistory"))

						' Scanning stops at the first position whose field 1 is empty, so filled
						' positions 1 and 2 followed by an empty 3 give two lines.
						While bFinished = False

							If dms.data("fsaresponse", iResponse, 1) <> "" Then

								If dms.data("fsaresponse", iResponse, 1) <> "ERROR" Then

									sAlertList &= "Code: " & dms.data("fsaresponse", iResponse, 1) & " " & dms.data("fsaresponse", iResponse, 2) & vbNewLine

								Else

									sAlertList &= "Response: " & dms.data("fsaresponse", iResponse, 2) & vbNewLine

								End If

							Else

								bFinished = True

							End If

							iResponse += 1

						End While
					Catch ex As Exception
						Dim err As String = ex.Message
						WriteDiagnostics("Error utilising Interfaces.FordFsa: " & err, Nothing)
						' Lines gathered before the exception are kept, and the error line is
						' added after them.
						sAlertList &= "Unable to retrieve alerts for this VIN: " & err & vbNewLine
					End Try

					' A failed call adds its own message above, so this is only reached
					' when no rows were returned.
					If sAlertList = "" Then
						sAlertList = "There are no alerts for this VIN."
					End If
					DorleVo.clsDmsData.DmsMsgbox(sAlertList, MsgBoxStyle.Information, "Alert results")
				End If
				' Skipped when an exception escapes earlier, but still reached when the history
				' field is empty.
				objInterface.Terminate()
			End If
		Catch ex As Exception
			WriteDiagnostics("Error utilising Interfaces.FordFsa: " & ex.Message, Nothing)
		End Try
	End Sub
End Class
