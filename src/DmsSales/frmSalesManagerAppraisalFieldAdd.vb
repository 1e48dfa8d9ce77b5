' Gathers option descriptions for the "Field" record, then passes that record to
' WIN.APPRAISAL.FIELD.WRITE when the form closes.
Imports DorleVo

Public Class frmSalesManagerAppraisalFieldAdd
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Hide()
        ' Added options reach the write program only here.
        Call dms.CallProg("WIN.APPRAISAL.FIELD.WRITE", dms.record("Field"))
        Close()

    End Sub

    Private Sub btnAddOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddOptions.Click

        Dim Option1 As String = dms.InputBox("Option", "Option Description", "")
        ' Blank input changes nothing; otherwise the same text fills positions 4 and 5.
        If Option1 <> "" Then
            dms.data("Field", 4, -1, 0) = Option1
            dms.data("Field", 5, -1, 0) = Option1
        End If
    End Sub

End Class
