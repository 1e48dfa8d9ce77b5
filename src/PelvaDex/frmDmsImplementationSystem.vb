' Lists projects in DmsReport1 when the form loads, opens a project editor for a selected row, and
' reloads the list once that editor closes. Toolbar buttons close the form, show a contained
' library window that is reused until disposed, or open a learning path editor modally.
Imports Navigator.Core.Common
Public Class frmDmsImplementationSystem
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLibrary.ItemClick
        ShowLibrary()
    End Sub
    Private Sub ShowLibrary()
        ' Static keeps the library form between clicks; the next line recreates it once it has
        ' been closed and disposed.
        Static f As New frmDmsImplementationLibrary
        If IsNothing(f) OrElse f.IsDisposed Then f = New frmDmsImplementationLibrary
        Try
            f.MakeContained(Me)
            f.Show()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub
    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    Private Sub btnLearningPath_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLearningPath.ItemClick
        Dim f As New frmDmsImplementationLearningPathEdit
        f.ShowDialog()
    End Sub
    Private Async Function PopulateProjects() As Task
        'Run SP and populate DmsReport1
        dms.CreateRecordOnly("tmp")
        ' The tmp record carries the call's parameters, so it is filled before the call.
        dms.data("tmp", 1, 0, 0) = "1"
        Await DmsReport1.PopulateCallAsync("DMS.PROJECTS.LIST", dms.record("tmp"), False)
    End Function

    Private Async Sub frmDmsImplementationSystem_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await PopulateProjects()
    End Sub

    Private Async Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        ' Column 0 of the selected row is passed to the editor.
        Using f As New frmDmsImplementationEditProject(DmsReport1(rowNo, 0))

            f.ShowDialog()
        End Using
        ' Reloading after the dialog closes shows any edits.
        Await PopulateProjects()
    End Sub
End Class
