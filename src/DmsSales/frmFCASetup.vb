' Lets a branch choose its FCA compliance setting; a list position held in Compliance picks the
' shown tab and the value saved to FCA.
Imports DorleVo.clsDmsData
Public Class frmFCASetup

    Private Sub frmFCASetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.createrecord("FCA", "PARAMETERS", "FCA.SETUP." & dmsuser.BranchNo, ReadAction.OpenForEdit)
        dms.createrecord("Compliance_List", "DMS.TEXT", "FCA", ReadAction.OpenForEdit)
        dms.CreateRecordOnly("Compliance")
        If dms.get_data("FCA", 1, 0, 0) <> "" Then
            dms.set_data("Compliance", 1, 0, 0, dms.locate("Compliance_List", dms.get_data("FCA", 1, 0, 0), 2, 0))
            selectTab()
        End If
    End Sub

    Private Sub selectTab()
        ' The position is one-based, so a value of 1 selects the first tab page.
        XtraTabControl1.SelectedTabPage = XtraTabControl1.TabPages(CInt(dms.get_datanumeric("Compliance", 1, 0, 0) - 1))
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged

        ' Copies the list entry at the chosen position, not the position itself, into FCA.
        dms.set_data("FCA", 1, 0, 0, dms.get_data("Compliance_List", 2, dms.get_datanumeric("Compliance", 1, 0, 0), 0))
        selectTab()


    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' Only the FCA record is written before the form closes.
        dms.WriteRecord("FCA")
        Me.Close()
    End Sub
End Class
