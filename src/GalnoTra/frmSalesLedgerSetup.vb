''' <summary>
''' Loads the company's statement email text into the HTML editor when the form opens, and writes
''' the editor's body back on Save; Save relies on the "StatementEmail" record that Load sets up.
''' </summary>
Public Class frmSalesLedgerSetup
    Private Sub frmSalesLedgerSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("StatementEmail", "PARAMETERS", "SL.STATEMENT.EMAIL." & dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.Warning)
        ' Value marks in field 1 become line breaks for display.
        Dim strText As String = System.Text.RegularExpressions.Regex.Replace(dms.get_data("StatementEmail", 1, 0, 0), DorleVo.clsDmsData.VM, Environment.NewLine)
        Me.DmsHTMLEmail1.HTMBody = strText
    End Sub

    Private Sub tabStatements_Click(sender As Object, e As EventArgs) Handles tabStatements.Click

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.set_data("StatementEmail", 1, 0, 0, DmsHTMLEmail1.HTMBody)
        dms.WriteRecord("StatementEmail")
    End Sub

End Class
