' Button click writes the user's branch and a "1" into the shared "Data" record, requests the
' CSI_REPORT document with that record's string value, then closes the form.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects


Public Class frmCsiReport

    Inherits TalvoTia.frmDmsBase

    Private Sub frmCsiReport_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            dms.set_data("Data", 1, 3, 0, CStr(dmsuser.BranchNo))
            dms.set_data("Data", 1, 4, 0, "1")
            Dim oFunctions As New Functions
            ' Both set_data calls must run first, since StringVal is read from the same "Data"
            ' record.
            oFunctions.GetDocument("CSI_REPORT", dms.get_record("Data").StringVal, False, CStr(dmsuser.BranchNo), False, 5, 1, True)
            Me.Close()
        Catch ex As Exception
            ' On any error the form stays open and the message is only logged.
            WriteDiagnostics("JalriTo.frmCsiReport.btnReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
