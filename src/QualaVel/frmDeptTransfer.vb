' Sends a vehicle's stock number and a few settings to a host program through the dms record
' store, and closes the form once the host reports success. The constructor builds the "Data"
' record: stock number in field 1, a 0 or 1 flag in field 3 and the current date in field 6. The
' Transfer button then passes that record to the host program.
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmDeptTransfer
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal Vehicle As PrideRel.DynamicArray, ByVal StockNo As String)
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		
		'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Vehicle")

        dms.record("Vehicle") = Vehicle

        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0, 0) = StockNo
        ' A zero in vehicle field 97 disables the VAT qualifying box and presets flag 0. Any other
        ' value enables the box and presets 1.
        If dms.datanumeric("Vehicle", 97, 0, 0) = 0 Then
            chkVatQualifying.enabled = False
            dms.data("Data", 3, 0, 0) = CStr(0)
        Else
            chkVatQualifying.enabled = True
            dms.data("Data", 3, 0, 0) = CStr(1)
        End If

        dms.data("Data", 6, 0, 0) = CStr(DorleVo.clsDmsData.Date())
    End Sub

	Private Sub frmDeptTransfer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

	End Sub
	
	Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
		Try
			
			Me.Close()
			
		Catch excep As Exception 
			WriteDiagnostics("QualaVel.frmDeptTranfer.btnCancel_Click() - Error: " & excep.Message, Nothing)
		End Try
	End Sub
	
	Private Sub btnTransfer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransfer.Click
		Try
			
			dms.CreateRecordOnly("Result")
			
			' This relies on the "Data" record built by the constructor.
			dms.record("Result") = dms.CallProg("WIN.VEHICLES.TRANSFER.TO.DEPT", dms.record("Data"))
			
			' Only a first field equal to 1 closes the form. A non-numeric value makes CDbl throw,
			' which is logged below and leaves the form open.
			If CDbl(dms.data("Result", 1, 0, 0)) = 1 Then
				
				Me.Close()
				
			Else
				DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Transfer Department")
			End If
			
		Catch excep As Exception 
			' Failures are only written to diagnostics, so the user sees no message.
			WriteDiagnostics("QualaVel.frmDeptTranfer.btnTransfer_Click() - Error: " & excep.Message, Nothing)
		End Try
	End Sub
	
	Private Sub Label3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.Click
		
	End Sub
End Class
