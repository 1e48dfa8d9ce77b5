''' <summary>
''' Loading fills the project list asynchronously from WIN.DMS.PROJECTS.LIST, which is sent a
''' temporary record whose first field is "1"; selecting a row opens a modal management form for
''' that row's first column.
''' </summary>
Public Class frmDmsProjects

    Private Sub frmDmsProjects_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = "1"

        rptProjects.PopulateCallAsync("WIN.DMS.PROJECTS.LIST", dms.record("tmp"), False)
    End Sub

    Private Sub rptProjects_RowSelected(ByVal RowNo As Integer) Handles rptProjects.RowSelected
        Dim NewProject As New frmDmsProjectManagement(rptProjects(RowNo, 0))
        NewProject.ShowDialog()
    End Sub


End Class
