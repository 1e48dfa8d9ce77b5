' Reads the branch's Garsatro login parameters when the form opens, then on Update sends login
' fields, vehicle record fields and the chosen model and colour to the web service's
' addeditvehicle call. The reply is stored in the XmlString record. The form closes only if the
' call succeeds; any error is logged and the form stays open.
Imports DorleVo.clsDmsData

Public Class frmGarsatroEditVehicle


    Private Sub frmGarsatroEditVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fetch GarsatroLogin Table Info
            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & dmsuser.BranchNo, ReadAction.Read)
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroEditVehicle_frmGarsatroEditVehicle_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Get model code
            Dim modelCode As String = txtModel.SelectedText.Split("("c)(1)
            modelCode = modelCode.Trim(")"c)
            ' Get Start/End Date
            Dim reg() As String = dms.get_dataDate("Vehicle", 9, 0, 0).Split("/"c)
            Dim reg2() As String = dms.get_dataDate("Vehicle", 10, 0, 0).Split("/"c)
            ' Turns day/month/two-digit-year into a timestamp, e.g. "05/03/24" becomes "2024-03-05
            ' 00:00:00".
            Dim startDate As String = "20" & reg(2) & "-" & reg(1) & "-" & reg(0) & " 00:00:00"
            Dim endDate As String = "20" & reg2(2) & "-" & reg2(1) & "-" & reg2(0) & " 00:00:00"

            Dim d As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            dms.record("XmlString").StringVal = d.addeditvehicle(dms.get_data("GarsatroLogin", 1, 0, 0), _
                                                                 dms.get_data("GarsatroLogin", 2, 0, 0), _
                                                                 dms.get_datanumeric("Vehicle", 1, 0, 0), _
                                                                 dms.get_data("Vehicle", 2, 0, 0), _
                                                                 modelCode, _
                                                                 txtColour.SelectedText, _
                                                                 dms.get_data("Vehicle", 5, 0, 0), _
                                                                 dms.get_data("Vehicle", 6, 0, 0), _
                                                                 CStr(dms.get_datanumeric("Vehicle", 7, 0, 0)), _
                                                                 dms.get_datamr2("Vehicle", 4, 0, 0), _
                                                                 startDate, endDate)
            ' Reached only after the service call returns without an exception.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroEditVehicle_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
    End Sub
End Class
