' Shows one warranty claim's payment lines and lets the user send the claim back for update. When
' the form is shown, it fetches the claim record into "WarrClaim", using the claim number given at
' construction. It then flattens that record's fields 13 to 18 into a table bound to rptPayments.
' The Update button sends that same "WarrClaim" record to the update program, so it depends on the
' Shown handler having loaded it first.
Imports DorleVo
Imports PrideRel
Imports DmsObjects

Public Class frmWarrantyClaimView
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _ClaimNo As String

    Public Sub New(ClaimNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ClaimNo = ClaimNo
    End Sub

    Private Sub frmWarrantyClaimView_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            dms.CreateRecordOnly("WarrClaim")
            dms.CreateRecordOnly("tmp")
            ' The "tmp" record carries the claim number in field 1 as the single argument to the
            ' fetch program.
            dms.set_data("tmp", 1, 0, 0, _ClaimNo)
            dms.set_record("WarrClaim", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.GET", dms.get_record("tmp")))

            Dim ds As New DataSet
            Dim dt As DataTable
            dt = ds.Tables.Add("Data")
            With dt
                .Columns.Add("Date", GetType(DateTime))
                .Columns.Add("Amount", GetType(String))
                .Columns.Add("W/Off", GetType(String))
                .Columns.Add("Account", GetType(String))
                .Columns.Add("Ref", GetType(String))
                .Columns.Add("Batch", GetType(String))

                Dim n As Integer
                Dim r As DataRow

                .BeginLoadData()
                ' The row count comes from field 13 alone, and fields 14 to 18 are read at the
                ' same position n. If field 13 holds 3 values, rows 1 to 3 are built; if it holds
                ' none, the grid stays empty.
                For n = 1 To dms.get_Dcount("WarrClaim", 13, 0)
                    r = dt.NewRow
                    r("Date") = dms.get_data("WarrClaim", 13, n, 0)
                    r("Amount") = dms.get_data("WarrClaim", 14, n, 0)
                    r("W/Off") = dms.get_data("WarrClaim", 15, n, 0)
                    r("Account") = dms.get_data("WarrClaim", 16, n, 0)
                    r("Ref") = dms.get_data("WarrClaim", 17, n, 0)
                    r("Batch") = dms.get_data("WarrClaim", 18, n, 0)
                    dt.Rows.Add(r)
                Next
                dt.AcceptChanges()
                dt.EndLoadData()
            End With
            rptPayments.DataSource = ds.Tables("Data").DefaultView
        Catch ex As Exception
            ' Errors are only logged, so the form stays open with whatever was bound before the
            ' failure.
            WriteDiagnostics($"frmWarrantyClaimView_Shown - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.UPDATE", dms.get_record("WarrClaim")))
            ' The form closes only when the update call did not throw; otherwise it stays open
            ' after logging.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics($"frmWarrantyClaimView.vb_btnUpdate_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

End Class
