' Lists vehicle stock records supplied in DisplayData and returns the chosen one in SelectedStock.
' The caller fills DisplayData before loading: element 0 holds the row count, and each later
' element holds one VM-separated record. Picking a row returns its first two columns joined by VM,
' and the button returns an empty string.
Imports DorleVo.clsDmsData
Imports DorleVo.DmsTable

Public Class frmVehicleStockPicker
		Inherits TalvoTia.frmDmsBase

		Public SelectedStock As String
		Public DisplayData() As String

		Private Sub frmVehicleStockPicker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
			Try
				Dim Records As Integer = 0
        ' A missing or non-numeric count leaves Records at 0, so no rows are added.
        Try : Records = Integer.Parse(DisplayData(0)) : Catch : End Try

        With DmsTable1
          .ColHeaderDesc(1) = "Stock No"
          .ColHeaderDesc(2) = "Vehicle"
          .ColHeaderDesc(3) = "Bought From"
          .ColWidth(1) = 120
          .ColJustification(1) = HorizontalAlignment.Right
          .ColWidth(2) = 320
          .ColWidth(3) = 120

          For Row As Integer = 1 To Records
            ' A record with fewer than three fields throws here, which stops any further rows from
            ' being added.
            Dim Values() As String = DisplayData(Row).Split(VM)
            .AddRow(New String() {Values(0), Values(1), Values(2)}, False, False)
          Next
        End With

			Catch ex As Exception
				WriteDiagnostics("QualaVel.frmVehicleStockPicker.frmVehicleStockPicker_Load - Error: " & ex.Message, Nothing)
			End Try

		End Sub

		Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
			Try
				SelectedStock = String.Empty
				Close()

			Catch ex As Exception
				WriteDiagnostics("QualaVel.frmVehicleStockPicker.DmsButton1_Click - Error: " & ex.Message, Nothing)
			End Try
		End Sub

		Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
			Try
				' For example, columns 1234 and Ford Focus give "1234" & VM & "Ford Focus".
				SelectedStock = DmsTable1.data(RowNo, 1, 1) & VM & DmsTable1.data(RowNo, 2, 1)
				Close()

			Catch ex As Exception
				WriteDiagnostics("QualaVel.frmVehicleStockPicker.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
			End Try
		End Sub

	End Class
