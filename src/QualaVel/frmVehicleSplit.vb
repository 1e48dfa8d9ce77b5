' Seeds a "Data" record with the stock number and current staff number, sends it to
' WIN.VEHICLES.SPLIT when Split is clicked, then reports the returned error or new stock number.
Imports TalvoTia
Imports DorleVo.clsDmsData
Public Class frmVehicleSplit
    Inherits frmDmsBase

    Sub New(ByVal StockNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0) = StockNo
        dms.data("Data", 6, 0) = dmsuser.StaffNo
    End Sub

    Private Sub frmVehicleSplit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplit.Click
        ' Fields 3 and 4 must both be non-empty before the call is made.
        If dms.data("Data", 3, 0) = "" Or dms.data("Data", 4, 0) = "" Then
            DmsMsgbox("Must fill in model and value", MsgBoxStyle.Exclamation, "Split Vehicle")
            Exit Sub
        End If
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.callProg("WIN.VEHICLES.SPLIT", dms.record("Data"))
        ' Result field 1 of "0" marks failure, with the message in field 2; any other value is
        ' success, with field 2 holding the new stock number.
        If dms.data("Result", 1, 0) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2, 0), MsgBoxStyle.Exclamation, "Split Vehicle")
        Else
            DmsMsgbox("Vehicle Split complete - stock no " & dms.data("Result", 2, 0) & " created.", MsgBoxStyle.Information, "Split Vehicle")
            Me.Close()
        End If
    End Sub
End Class
