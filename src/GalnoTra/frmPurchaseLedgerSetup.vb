' Loads the company's remittance email text into an HTML editor when the form opens, then stores a
' label and the edited body back into the same parameter record when Save is clicked.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class frmPurchaseLedgerSetup

    Private Sub frmPurchaseLedgerSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("PlEmail", "PARAMETERS", "EMAIL.REMITTANCE." & dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.Create)
        ' Field 2 holds the body; each value-mark separator becomes a line break before display.
        Dim strEmailREmittance As String = Regex.Replace(dms.get_data("PlEmail", 2, 0, 0), DorleVo.clsDmsData.VM, Environment.NewLine)
        DmsHTMLEmail1.HTMBody = strEmailREmittance
    End Sub

    Private Sub tabEmailRemittance_Click(sender As Object, e As EventArgs) Handles tabEmailRemittance.Click

    End Sub

    Private Sub frmPurchaseLedgerSetup_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' This write runs on every close, including the one Save triggers.
        dms.WriteRecord("PlEmail")
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Field 1 gets a fixed label and field 2 the editor's HTML.
        dms.set_data("PLEmail", 1, 0, 0, "Remittance")
        dms.set_data("PLEmail", 2, 0, 0, DmsHTMLEmail1.HTMBody)

        dms.WriteRecord("PlEmail")
        Me.Close()

    End Sub
End Class
