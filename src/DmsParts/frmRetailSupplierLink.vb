''' <summary>
''' Lists the retail suppliers of the user's branch and opens the link editor for a chosen row or a
''' new one. After each editor dialog closes, Populate runs the report again so the list shows what
''' was saved.
''' </summary>
Public Class frmRetailSupplierLink

    Private Sub frmRetailSupplierLink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub

    Private Sub Populate()
        Try
            dms.CreateRecordOnly("tmp")
            ' The request record carries only the branch number, in field 1, as the report's
            ' parameter.
            dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
            DmsReport1.PopulateCallAsync("WIN.RETAIL.SUPPLIER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmRetailSupplierLink_populate - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Report rows count from zero, while the editor takes a one-based value position.
            Using f As New frmRetailSupplierLinkUpdate(RowNo + 1)
                f.ShowDialog()
            End Using
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailSupplierLink_DmsReport1_RowSelected - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' A new link takes the position after the last listed row, so three rows shown gives
            ' position 4.
            Using f As New frmRetailSupplierLinkUpdate(DmsReport1.Splits(0).Rows.Count + 1)
                f.ShowDialog()
            End Using
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailSupplierLink_btnAdd_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

End Class
