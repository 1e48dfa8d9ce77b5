''' <summary>
''' Edits one line of the "Bonus" record, which holds three fields per line, with the line number
''' fixed when the form is built. Close saves only if all three fields on that line are non-empty.
''' Delete clears them and saves. Cancel closes without writing.
''' </summary>
Public Class frmBonus

	Private _LineNo As Integer

	Public Sub New(LineNo As Integer)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Create record
		dms.createrecord("Bonus", "PROFILE.TABLES", "VEHICLES.BONUS.TYPES", DorleVo.clsDmsData.ReadAction.Read)
		txtDescription.Vmc = LineNo
		txtNomCode.Vmc = LineNo
		txtSupplier.Vmc = LineNo

		_LineNo = LineNo

	End Sub

	Private Sub frmBonus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

	End Sub

	Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
		Try
			' Or evaluates all three lookups, and any empty field stops the save.
			If dms.get_data("Bonus", 1, _LineNo, 0) = "" Or dms.get_data("Bonus", 2, _LineNo, 0) = "" Or dms.get_data("Bonus", 3, _LineNo, 0) = "" Then
				clsDmsData.DmsMsgbox("All Fields must be filled in!", vbOKOnly Or vbExclamation, "Bonus Setup")
				Exit Sub
			End If
			dms.WriteRecord("Bonus")
			Me.Close()
		Catch ex As Exception
			WriteDiagnostics("QualaVelParameters.frmBonus.btnClose_Click - Error: " & ex.Message, Nothing)
			clsDmsData.DmsMsgbox(ex.Message, vbOKOnly Or vbExclamation, "Error Saving Bonus")
		End Try
	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		Try
			Me.Close()
		Catch ex As Exception
			WriteDiagnostics("QualaVelParameters.frmBonus.btnCancel_Click - Error: " & ex.Message, Nothing)
		End Try
	End Sub

	Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
		Try
			' If any step throws, the record is not written and the form stays open.
			dms.Delete("Bonus", 1, _LineNo, 0)
			dms.Delete("Bonus", 2, _LineNo, 0)
			dms.Delete("Bonus", 3, _LineNo, 0)
			dms.WriteRecord("Bonus")
			Me.Close()
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, vbOKOnly Or vbExclamation, "Error Deleting Bonus")
		End Try
	End Sub

End Class
