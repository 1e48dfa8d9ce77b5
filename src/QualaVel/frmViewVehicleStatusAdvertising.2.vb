' Each label click prompts for a value, writes non-empty input into value 9 (model) or 10 (spec)
' of vehicle field 231, then reloads the form through populateData.
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DorleVo
Imports DmsObjects.EventArgs

Partial Public Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase



    Private Async Sub modellb_Click(sender As Object, e As EventArgs) Handles modellb.Click
        Dim input As String = ChangeValue("New Model", "Enter Value")
        If input <> "" Then
            dms.data("vehicle", 231, 9, 0) = input
        End If
        ' The reload runs even when the prompt returned empty text.
        Await populateData()
    End Sub
    Private Async Sub speclb_Click(sender As Object, e As EventArgs) Handles speclb.Click
        Dim input As String = ChangeValue("New Spec", "Enter Value")
        If input <> "" Then
            dms.data("vehicle", 231, 10, 0) = input
        End If
        Await populateData()
    End Sub


End Class
