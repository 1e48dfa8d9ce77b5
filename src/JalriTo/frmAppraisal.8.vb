' A button click handler on the appraisal form awaits GetGlassVal without blocking the form.
Imports System.Net.Mail
Imports TalvoTia.frmDmsBase
Imports DevExpress.Utils.Extensions


Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    Private Async Sub DmsButton2_Click_1(sender As Object, e As EventArgs)
        Await GetGlassVal()
    End Sub

End Class
