' Fills a parts report with the current user's branch data when the form loads and again whenever
' Populate is called, and exports the report as CSV on request. Both paths build a "tmp" record
' whose field 1 is the branch number. They pass it to the report's asynchronous call. Errors are
' written to diagnostics rather than raised.
Imports DorleVo
Public Class frmPartsOldUnitsReport
    Inherits TalvoTia.frmDmsBase

    Private Sub frmPartsOldUnitsReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            dms.CreateRecordOnly("tmp")
            ' Field 1 carries the branch number, which scopes the report to that branch.
            dms.data("tmp", 1) = dmsuser.BranchNo
            rptPartsToReturn.PopulateCallAsync("WIN.PARTS.LIST.OLD.UNITS.FOR.RETURN", dms.record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitsReport_frmPartsOldUnitsReport_Load - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the load steps so other code can refresh the report after the form is open.
    ''' </summary>
    Public Sub Populate()

        Try

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dmsuser.BranchNo
            rptPartsToReturn.PopulateCallAsync("WIN.PARTS.LIST.OLD.UNITS.FOR.RETURN", dms.record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitsReport_Populate - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles rptPartsToReturn.RowSelected

    End Sub

    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        Try

            ' Any export error is only logged, so the user sees no message.
            rptPartsToReturn.ExportCsv()

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitsReport_Export_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
