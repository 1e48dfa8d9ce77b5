''' <summary>
''' Lets the user pick a CSV price file and then imports it. The search button stores the chosen
''' path in the "FileName" record. The import button reads that file and hands its full text to the
''' WIN.PARTS.RETAIL.PRICE.IMPORT program through dms.CallProg.
''' </summary>
Public Class frmRetailImportPriceChange

    Private Sub frmRetailImportPriceChange_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        Try
            dms.CreateRecordOnly("FileName")
            OpenFileDialog1.DefaultExt = "csv"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The path is saved only when the user confirms the dialog.
                dms.data("FileName", 1, 0, 0) = OpenFileDialog1.FileName

            End If

        Catch ex As Exception
            WriteDiagnostics("frmRetailImportPriceChange_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnImport_Click(sender As System.Object, e As System.EventArgs) Handles btnImport.Click

        Try

            ' An empty path means no file was chosen, so the import stops here.
            If dms.data("FileName", 1, 0, 0) = "" Then Exit Sub

            dms.PleaseWait("Updating Prices...")
            dms.CreateRecordOnly("tmp")
            ' The whole file is read into one string and sent as the record's StringVal.
            Dim fs As String = System.IO.File.ReadAllText(dms.data("FileName", 1, 0, 0))
            dms.record("tmp").StringVal = fs

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.PARTS.RETAIL.PRICE.IMPORT", dms.record("tmp"))
            dms.PleaseWaitClear()
            DorleVo.clsDmsData.DmsMsgbox("Import Complete", MsgBoxStyle.Information, "Price Import")
            ' The form closes only after a successful import.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailImportPriceChange_btnImport_Click - Error: " & ex.Message, Nothing)
            ' Clearing the wait message here keeps it from staying on screen after an error, and
            ' the form stays open so the user can retry.
            dms.PleaseWaitClear()
            DorleVo.clsDmsData.DmsMsgbox("Import Failed: " & ex.Message, MsgBoxStyle.Critical, "Price Import")
        End Try

    End Sub
End Class
