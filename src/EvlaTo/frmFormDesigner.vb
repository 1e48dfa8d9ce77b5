' Lists the current branch's form templates in DmsReport2 through the "WIN.FORMSLIST" call, and
' lets the user edit, delete or copy them to another branch. Populate writes the branch number
' into field 1 of the "Branch" record. The other methods read it back to build file names of the
' form row name plus branch number plus ".mrt". Clicking a row stores its index and enables Delete
' and Copy, while selecting a row opens the designer at once. Changing branch saves a per-machine
' user record and then repopulates.
Imports DorleVo
Imports Extensions
Public Class frmFormDesigner

    ''' <summary>
    ''' Row index from the last RowClicked, read by Delete and Copy. It is only current while those
    ''' buttons are enabled, because Populate disables them.
    ''' </summary>
    Private _currentRow As Integer

    Private Sub FrmFormDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Populate()
        Catch ex As Exception
            LogError("frmFormDesigner_frmFormDesigner_Load - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub Populate()
        Try
            ' Later methods read this field back to name files, so Populate must run before them.
            ' Load calls it first for that reason.
            dms.datanumeric("Branch", 1, 0, 0) = DmsUser.BranchNo
            DmsReport2.PopulateCallAsync("WIN.FORMSLIST", dms.record("Branch"), False)
            ' The new list makes the clicked row stale, so Delete and Copy wait for a new click.
            btnDelete.Enabled = False
            btnCopyToBranch.Enabled = False
        Catch ex As Exception
            LogError("frmFormDesigner_populate - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsReport2_RowClicked(rowNo As Integer) Handles DmsReport2.RowClicked
        Try
            _currentRow = rowNo
            btnDelete.Enabled = True
            btnCopyToBranch.Enabled = True
        Catch ex As Exception
            LogError("frmFormDesigner_DmsReport2_RowClicked - Error: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Column 0 holds the form name, so a row named INVOICE on branch 3 gives "INVOICE3.mrt" under
    ''' both the temp and server folders. When column 2 is "1", the report is loaded from the server
    ''' copy's bytes. Otherwise it is loaded from the temp path.
    ''' </summary>
    Private Sub OpenDesigner(rowNo As Integer)
        Dim form1 As New DmsForm
        form1.DownLoadForm(DmsReport2(rowNo, 0))
        Dim s As String = DmsReport2(rowNo, 0) & dms.data("Branch", 1, 0, 0) & ".mrt"
        Dim formName As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, s)
        Dim formPath As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.ServerFormsDirectory, s)
        If DmsReport2(rowNo, 2) = "1" Then
            Dim Bytes As Byte() = dms.ReadFile(formPath)
            Using Report As New Stimulsoft.Report.StiReport
                Report.Load(Bytes)
                ' These are global settings that apply to the designer session started next, so
                ' they are set before Design.
                Stimulsoft.Report.StiOptions.Designer.AllowUseDragDrop = False
                Stimulsoft.Report.StiOptions.Viewer.AllowUseDragDrop = False

                ' The saves below run once Design returns, so they store the report as the user
                ' left it.
                Report.Design()
                ' A failed write is reported to the user, as is a failed local save below
                ' (clsDmsData.WriteFile keeps network errors to itself and asks for a retry).
                Try
                    ' The edited report goes back to the server path as bytes, and then a fresh
                    ' local copy replaces the temp file.
                    dms.WriteFile(formPath, Report.SaveToByteArray)
                Catch
                    clsDmsData.DmsMsgbox("Err=" & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try
                ' The old temp copy is removed first, so the file on disk comes only from this
                ' Save.
                If IO.File.Exists(formName) Then
                    IO.File.Delete(formName)
                End If
                Try

                    Report.Save(formName)
                Catch
                    clsDmsData.DmsMsgbox("Err=" & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try
            End Using
        Else

            Using Report As New Stimulsoft.Report.StiReport
                ' This branch reads the temp-folder file, so it must already exist at formName.
                Report.Load(formName)
                ' The report is tied to its temp path before editing.
                Report.ReportFile = formName
                Stimulsoft.Report.StiOptions.Designer.AllowUseDragDrop = False
                Stimulsoft.Report.StiOptions.Viewer.AllowUseDragDrop = False

                Report.Design()
                Try
                    dms.WriteFile(formPath, Report.SaveToByteArray)
                Catch
                    clsDmsData.DmsMsgbox("Err=" & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try
                If IO.File.Exists(formName) Then
                    IO.File.Delete(formName)
                End If
                Try

                    Report.Save(formName)
                Catch
                    clsDmsData.DmsMsgbox("Err=" & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try

            End Using
        End If
    End Sub
    Private Sub DmsReport2_RowSelected(rowNo As Integer) Handles DmsReport2.RowSelected
        ' This opens the row passed by the event, not the stored _currentRow.
        OpenDesigner(rowNo)
    End Sub
    Private Sub BtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub BtnChangeBranch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        Try
            ChangeBranch()
        Catch ex As Exception
            LogError("frmFormDesigner_btnChangeBranch_ItemClick - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub ChangeBranch()
        Try
            Dim selector As New frmSelectBranch
            If selector.ShowDialog = DialogResult.OK Then
                ' The key joins "USER*" with the machine name, which gives one record per machine,
                ' read or created. Fields 1 to 4 take the date, staff, company and branch.
                dms.createrecord("User", "PARAMETERS", "USER*" & Environment.MachineName, clsDmsData.ReadAction.ReadOrCreate)
                dms.data("User", 1, 0, 0) = clsDmsData.Date
                dms.data("User", 2, 0, 0) = DmsUser.StaffNo
                dms.data("User", 3, 0, 0) = selector.CompanyNo
                dms.data("User", 4, 0, 0) = selector.BranchNo
                dms.WriteRecord("User")
                ' The in-memory user is updated after the write, so Populate then stores the new
                ' branch in the "Branch" record and lists its forms.
                DmsUser.BranchNo = selector.BranchNo
                DmsUser.CompanyNo = selector.CompanyNo
                Populate()
            End If
        Catch ex As Exception
            LogError("frmFormDesigner_ChangeBranch - Error: " & ex.Message)

        End Try
    End Sub
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If clsDmsData.DmsMsgbox("Delete form (returns to Navigator Standard Form)?", MsgBoxStyle.YesNo, "Form Designer") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("Data")
                ' Built from the current branch, for example "INVOICE3.mrt", and sent as field 1
                ' to "WIN.DELETE.FORM".
                Dim name As String = String.Format("{0}{1}.mrt", DmsReport2(_currentRow, 0), dms.data("Branch", 1, 0, 0))
                dms.data("Data", 1, 0, 0) = name
                dms.CallProg("WIN.DELETE.FORM", dms.record("Data"))
                Try
                    ' Errors are ignored here because the local temp copy may not exist.
                    IO.File.Delete(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, name))
                Catch

                End Try
                Populate()
            End If
        Catch ex As Exception
            LogError("frmFormDesigner_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnCopyToBranch_Click(sender As Object, e As EventArgs) Handles btnCopyToBranch.Click
        Try
            If clsDmsData.DmsMsgbox("Copy this form to another branch?", MsgBoxStyle.YesNo, "Form Designer") = MsgBoxResult.Yes Then
                Dim selector As New frmSelectBranch
                If selector.ShowDialog = DialogResult.OK Then
                    dms.CreateRecordOnly("Data")
                    ' Field 1 names the source under the current branch and field 2 names the
                    ' target, so copying to branch 7 sends "INVOICE3.mrt" and "INVOICE7.mrt".
                    dms.data("Data", 1, 0, 0) = DmsReport2(_currentRow, 0) & dms.data("Branch", 1, 0, 0) & ".mrt"
                    dms.data("Data", 2, 0, 0) = DmsReport2(_currentRow, 0) & selector.BranchNo & ".mrt"
                    Dim name As String = String.Format("{0}{1}.mrt", DmsReport2(_currentRow, 0), selector.BranchNo)
                    Dim f As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, name)
                    dms.CallProg("WIN.COPY.FORM", dms.record("Data"))
                    Try
                        ' This removes any local temp copy under the target branch's name and
                        ' ignores errors if none exists.
                        IO.File.Delete(f)
                    Catch
                    End Try
                    ' Refreshing the list disables Delete and Copy again until the user clicks a
                    ' new row.
                    Populate()
                End If
            End If
        Catch ex As Exception
            LogError("frmFormDesigner_btnCopyToBranch_Click - Error: " & ex.Message)

        End Try
    End Sub
End Class
