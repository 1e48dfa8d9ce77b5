''' <summary>
''' Loads the parameters record whose key is "MG.LEADS.SETUP." plus the user's branch number into
''' the "Mg" record when the form opens, so each branch keeps its own setup. The button writes that
''' record back and closes the form.
''' </summary>
Public Class frmMgleadsSetup
    Inherits TalvoTia.frmDmsBase
    Private Sub frmMgleadsSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.createrecord("Mg", "PARAMETERS", "MG.LEADS.SETUP." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        dms.WriteRecord("Mg")
        Me.Close()
    End Sub
End Class
