''' <summary>
''' Fills the nominal report from the WIN.NL.VIEW.ACCOUNT call for the record's NominalCode when
''' View is clicked, then sets its heading and enables Print.
''' </summary>
Public Class frmNominalLedgerViewAccount
    Inherits TalvoTia.frmDmsBase

#Region "Variables"

#End Region

#Region "Form Events"

    Private Sub frmNominalLedgerViewAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Local Methods"

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        rptNominal.Print("")
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

    End Sub

    Private Async Sub btnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            ' If this call throws, the heading and the Print enabling below are skipped.
            Await rptNominal.PopulateCallAsync("WIN.NL.VIEW.ACCOUNT", dms.record("NominalCode"), False)
            rptNominal.Heading = "Nominal Code " & dms.data("NominalCode", 1, 0, 0)
            btnPrint.Enabled = True
        Catch ex As Exception
            ' Failures are only logged, and catching here stops the exception from leaving the
            ' Async Sub handler.
            WriteDiagnostics("GalnoTra.frmNominalLedgerViewAccount.btnView_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
