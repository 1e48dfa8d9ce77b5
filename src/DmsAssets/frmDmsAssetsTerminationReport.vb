' Seeds an "args" record with the user's branch number and the value 30, then fills the report
' from the WIN.ASSETS.TERMINATIONS call when the button is clicked. Selecting a row opens a
' maximized asset maintenance form for it. Load must fill "args" before Populate sends it.
Imports TalvoTia
Public Class frmDmsAssetsTerminationReport

    Private Sub frmDmsAssetsTerminationReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The record is created only when absent, so an existing one is reused and fields 1 and 2
        ' are overwritten.
        If Not (dms.RecordExists("args")) Then
            dms.CreateRecordOnly("args")
        End If
        dms.set_data("args", 1, 0, 0, CStr(dmsuser.BranchNo))
        dms.set_data("args", 2, 0, 0, CStr(30))
        dms.RefreshControls()
    End Sub

    Private Sub Populate()
        DmsReport1.PopulateCall("WIN.ASSETS.TERMINATIONS", dms.get_record("args"))
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer)
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Call Populate()
    End Sub

    Private mShowAssetRetrying As Boolean = False

    Private Sub ShowAsset(ByVal AssNo As String)
        Dim NewForm As frmDmsAssetsMaintainAsset
        NewForm = New frmDmsAssetsMaintainAsset
        Try
            If IsNothing(NewForm) OrElse NewForm.IsDisposed Then
                NewForm = New frmDmsAssetsMaintainAsset
            End If
            NewForm.MdiParent = Me.MdiParent
            NewForm.Hide()
            NewForm.AssetNo = AssNo
            NewForm.WindowState = FormWindowState.Maximized
            NewForm.BringToFront()
            dms.PleaseWaitClear()
            NewForm.Show()
        Catch ex As System.Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            NewForm.Dispose()
            NewForm = Nothing
            ' The flag allows one retry: the nested call sees it set and does not recurse again,
            ' and Finally clears it for the next selection.
            If Not mShowAssetRetrying Then
                mShowAssetRetrying = True
                Try
                    ShowAsset(AssNo)
                Finally
                    mShowAssetRetrying = False
                End Try
            End If
        End Try

    End Sub

    Private Sub DmsReport1_RowSelected_1(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Dim selAss As String
        ' The value at (RowNo, 1, 1) is passed on as the asset number.
        selAss = DmsReport1.data(RowNo, 1, 1)
        ShowAsset(selAss)
    End Sub
End Class
