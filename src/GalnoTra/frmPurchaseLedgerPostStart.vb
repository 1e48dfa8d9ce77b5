' Asks whether to start: Cancel closes with a Cancel result, while the other button runs
' "WIN.AFFINDA.CREATE" for the user's company and then closes.
Imports TalvoTia.frmDmsBase
Imports System
Imports System.IO

Public Class frmPurchaseLedgerPostStart


    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.CompanyNo
        dms.CallProg("WIN.AFFINDA.CREATE", dms.record("tmp"))
        Me.Close()
    End Sub

End Class
