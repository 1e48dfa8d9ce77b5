''' <summary>
''' On load, creates the "Data" record for the PARAMETERS key "CODEWEAVER.API." plus the user's
''' branch number, read as mandatory; DmsButton1 writes that same record back and closes the form.
''' </summary>
Public Class frmCodeWeaversSetup

    Private Sub frmCodeWeaversSetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.createrecord("Data", "PARAMETERS", "CODEWEAVER.API." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Mandatory)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        dms.WriteRecord("Data")
        Me.Close()
    End Sub
End Class
