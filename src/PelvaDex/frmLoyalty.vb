' Loads two loyalty scheme values from fields 1 and 2 of the PARAMETERS LOYALTY.SCHEME record into
' numeric inputs, saves them back, and runs WIN.LOYALTY.POINTS.LIST to fill the report grid. The
' "settings" record is shared by all handlers: Load reads it, Save writes it, Run passes it to the
' report, and Print reloads it afterwards.
Option Strict Off
Option Explicit On
Imports System.Data
Public Class frmLoyalty
    Inherits TalvoTia.frmDmsBase


    Private Sub FrmLoyalty_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.createrecord("settings", "PARAMETERS", "LOYALTY.SCHEME", DorleVo.clsDmsData.ReadAction.ReadNoLockOrCreate)

        ' A blank or non-numeric field leaves the control at its designer default.
        If IsNumeric(dms.get_data("settings", 1, 0, 0)) Then
            NumericWorth.Value = CDec(dms.get_data("settings", 1, 0, 0))
        End If

        If IsNumeric(dms.get_data("settings", 2, 0, 0)) Then
            NumericAmount.Value = CDec(dms.get_data("settings", 2, 0, 0))
        End If

        ' Fields 1 to 3 of TMPLOYALTY are blanked and written every time the form opens.
        dms.createrecord("tmp", "PARAMETERS", "TMPLOYALTY", DorleVo.clsDmsData.ReadAction.ReadNoLockOrCreate)
        dms.set_data("tmp", 1, 0, 0, "")
        dms.set_data("tmp", 2, 0, 0, "")
        dms.set_data("tmp", 3, 0, 0, "")
        dms.WriteRecord("tmp")
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dms.set_data("settings", 1, 0, 0, CStr(NumericWorth.Value))
        dms.set_data("settings", 2, 0, 0, CStr(NumericAmount.Value))
        dms.WriteRecord("settings")
    End Sub

    Private Sub BtnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        WowchersReport.PopulateCallAsync("WIN.LOYALTY.POINTS.LIST", dms.get_record("settings"), False)
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Try
            dms.CreateRecordOnly("tmp")
            Dim tbl As DataView = WowchersReport.DataSource
            Dim df As New DmsObjects.Functions
            For Each row As DataRow In tbl.Table.Rows
                ' Column 0 of each report row is the document reference; an exception on any row
                ' skips the remaining rows and is only logged.
                Dim documentRef As String = CStr(row.Item(0))
                df.GetDocument("LOYALTY", documentRef, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
            Next row

            dms.CreateRecordOnly("clear")
            ' A fresh record with field 4 set to "2" goes to the same program that Run uses.
            dms.set_data("clear", 4, 0, 0, "2")
            dms.CallProg("WIN.LOYALTY.POINTS.LIST", dms.get_record("clear"))
            ' Settings is rebuilt from the stored record so that later Save or Run calls start
            ' from saved values.
            dms.CreateRecordOnly("settings")
            dms.createrecord("settings", "PARAMETERS", "LOYALTY.SCHEME", DorleVo.clsDmsData.ReadAction.ReadNoLockOrCreate)

        Catch ex As Exception
            WriteDiagnostics("frmLoyalty Print - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
