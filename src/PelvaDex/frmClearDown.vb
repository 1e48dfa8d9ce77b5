' Lets the user pick a make, then a model, then a model year through chained dropdowns, and mark
' that selection as current or not current. Load creates the "tmp" and "Vehicle" records that
' every later handler reads or writes, so it must run first. Fields 1 to 3 of "tmp" are read as
' the chosen make, model and year. updateModel copies them plus a flag into "Vehicle" and passes
' it to MODEL.CLEAR.DOWN.
Imports DorleVo

Public Class frmClearDown

    Public Sub frmClearDown_load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("tmp")
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
        clear()
    End Sub
    Private Sub ddlMake_Changed() Handles ddlMake.Changed
        Try
            ' The model list is keyed by the make, so make "X" gives "X.MODELS". The year list is
            ' emptied because it belonged to the previous model.
            ddlModel.LookupItemName = dms.get_data("tmp", 1, 0, 0) & ".MODELS"
            ddlModelYear.LookupItemName = Nothing
            btnIsCurrent.Enabled = False
            btnNotCurrent.Enabled = False
            ddlModel.Enabled = True
            ddlModelYear.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlModel_Changed() Handles ddlModel.Changed
        Try
            ' The year key joins make and model, so "X" and "Y" give "X.Y.MODEL DATES".
            ddlModelYear.LookupItemName = dms.get_data("tmp", 1, 0, 0) & "." & dms.get_data("tmp", 2, 0, 0) & ".MODEL DATES"
            btnIsCurrent.Enabled = False
            btnNotCurrent.Enabled = False
            ddlModelYear.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlModelYear_Changed() Handles ddlModelYear.Changed
        Try
            ' Both buttons are enabled only when all three fields are non-empty.
            If dms.get_data("tmp", 1, 0, 0) <> "" AndAlso dms.get_data("tmp", 2, 0, 0) <> "" AndAlso dms.get_data("tmp", 3, 0, 0) <> "" Then
                btnIsCurrent.Enabled = True
                btnNotCurrent.Enabled = True
            Else
                btnIsCurrent.Enabled = False
                btnNotCurrent.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnNotCurrent_Click(sender As Object, e As EventArgs) Handles btnNotCurrent.Click
        Try
            updateModel(False)
            ' The message reads the dropdowns' shown text, so clear must run after it.
            clsDmsData.DmsMsgbox(String.Format("All {0} {1} {2} have been set as [Not Current]", ddlMake.SelectedText, ddlModel.SelectedText, ddlModelYear.SelectedText), MsgBoxStyle.Information, "Action Completed")
            clear()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Action Failed")
        End Try
    End Sub

    Private Sub btnIsCurrent_Click(sender As Object, e As EventArgs) Handles btnIsCurrent.Click
        Try
            updateModel(True)
            clsDmsData.DmsMsgbox(String.Format("All {0} {1} {2} have been set as [Current]", ddlMake.SelectedText, ddlModel.SelectedText, ddlModelYear.SelectedText), MsgBoxStyle.Information, "Action Completed")
            clear()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Action Failed")
        End Try
    End Sub

    Private Sub updateModel(isCurrent As Boolean)
        Try
            ' Fields 1 to 3 mirror "tmp". Field 4 carries "1" for current and "0" for not current.
            dms.set_data("Vehicle", 1, 0, 0, dms.get_data("tmp", 1, 0, 0))
            dms.set_data("Vehicle", 2, 0, 0, dms.get_data("tmp", 2, 0, 0))
            dms.set_data("Vehicle", 3, 0, 0, dms.get_data("tmp", 3, 0, 0))
            If isCurrent = True Then
                dms.set_data("Vehicle", 4, 0, 0, "1")
            Else
                dms.set_data("Vehicle", 4, 0, 0, "0")
            End If
            dms.CallProg("MODEL.CLEAR.DOWN", dms.get_record("Vehicle"))
        Catch ex As Exception
            ' Rethrowing lets the button handler report the failure and skip clear, which keeps
            ' the selection.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the make dropdown stays usable. The lookups are dropped so stale lists cannot be
    ''' chosen.
    ''' </summary>
    Private Sub clear()
        btnIsCurrent.Enabled = False
        btnNotCurrent.Enabled = False
        ddlModel.Enabled = False
        ddlModel.LookupItemName = Nothing
        ddlModelYear.Enabled = False
        ddlModelYear.LookupItemName = Nothing
    End Sub
End Class
