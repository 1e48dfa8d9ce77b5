' Prepares a list record and a new numbered matrix record when the form loads, writes both and
' closes when Create is clicked, and closes without writing on Cancel.
Imports TalvoTia

Public Class frmRetailMatrixDefine

    Private Sub frmRetailMatrixDefine_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecord("MatrixMain", "PROFILE.TABLES", "RETAIL.MATRIX.LIST")
            ' The new matrix number is one more than Dcount for MatrixMain; if Dcount returns 4,
            ' the matrix record key becomes RETAIL.MATRIX.5.
            txtMatrixDescription.Vmc = dms.Dcount("MatrixMain") + 1
            dms.CreateRecord("Matrix", "PROFILE.TABLES", "RETAIL.MATRIX." & txtMatrixDescription.Vmc)
        Catch ex As Exception
            WriteDiagnostics("frmRetailMatrixDefine_frmRetailMatrixDefine_Load - Error: " & ex.Message)
            ' Disabling Create stops later writes of records that failed to prepare.
            btnCreate.Enabled = False
            clsDmsData.DmsMsgbox("The matrix records could not be prepared: " & ex.Message, MsgBoxStyle.Critical, "Define Matrix")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreate.Click
        Try
            ' Matrix is written before MatrixMain, so if that write throws, MatrixMain is not
            ' written and the form stays open.
            dms.WriteRecord("Matrix")
            dms.WriteRecord("MatrixMain")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMatrixDefine_btnCreate_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The matrix could not be saved: " & ex.Message, MsgBoxStyle.Critical, "Define Matrix")
        End Try
    End Sub
End Class
