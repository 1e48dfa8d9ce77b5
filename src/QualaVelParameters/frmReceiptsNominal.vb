' Lists the current branch's vehicle payment codes and opens frmReceipt to add or edit one line.
' Populate fills rptBonus asynchronously from WIN.VEHICLES.PAYMENT.CODES.GET, passing the branch
' number in a "Pars" record, and rereads the "Bonus" record. It runs on load and again after each
' dialog closes, so the grid and the line count reflect what the dialog wrote.
Imports DorleVo
Imports TalvoTia
Public Class frmReceiptsNominal
   
    Private Sub frmMaintBonuses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            
            Populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRecieptsNominal.frmMaintBonuses_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Populate()
        Try
            dms.CreateRecordOnly("Pars")
            ' The branch number goes into field 1 of the parameter record, which is what selects
            ' the rows the call returns.
            dms.set_data("Pars", 1, 0, 0, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo))
            rptBonus.PopulateCallAsync("WIN.VEHICLES.PAYMENT.CODES.GET", dms.get_record("Pars"), False)
            ' Rereading "Bonus" here keeps the line count used by Add in step with any lines saved
            ' by the dialog.
            dms.createrecord("Bonus", "PARAMETERS", "VEHICLES.PAYMENT.CODES." & TalvoTia.frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.read)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRecieptsNominal.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRecieptsNominal.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim LineNo As Integer
            LineNo = dms.get_Dcount("Bonus", 1, 0) + 1
            Dim frm As New frmReceipt(LineNo)
            frm.ShowDialog()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRecieptsNominal.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptBonus_RowSelected(ByVal RowNo As Integer) Handles rptBonus.RowSelected
        Try
            ' The grid's first column holds the line number, which becomes the line the dialog
            ' edits.
            Dim LineNo As Integer = CInt(rptBonus.Item(RowNo, 0))

            Dim frm As New frmReceipt(LineNo)
            frm.ShowDialog()

            ' Reloads even after Cancel, which costs an extra fetch but leaves the grid
            ' consistent.
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRecieptsNominal.rptBonus_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
