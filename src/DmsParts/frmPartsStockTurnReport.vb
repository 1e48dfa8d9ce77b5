''' <summary>
''' Asks a server program for a parts stock-turn report covering the user's branch, and keeps the
''' reply in a Report record.
''' </summary>
Public Class frmPartsStockTurnReport
    Inherits TalvoTia.frmDmsBase

    Private Sub frmPartsStockTurnReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' The branch number goes into position 3 of the Data record, which is then the
            ' program's only input.
            dms.data("Data", 3, 0, 0) = CStr(dmsuser.BranchNo)
            dms.CreateRecordOnly("Report")
            dms.record("Report") = dms.CallProg("WIN.PARTS.STOCK.TURN", dms.record("Data"))
        Catch ex As Exception
            ' Failures are only logged, so the user gets no error message.
            WriteDiagnostics("frmPartsStockTurnReport_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
