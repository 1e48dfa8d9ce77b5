' Copies a user-chosen CSV of invoices into the server images folder and asks the server program
' WIN.PL.IMPORT.INVOICES to import it, then shows the returned batch number or error. The shared
' "Data" record carries state between handlers: the locate button stores the chosen path in field
' 6, and import adds branch, staff and the copied file's path before the call.
Imports System.Windows.Forms
Imports System.IO
Imports System.Net
Imports Navigator.Core.Common.Helpers

Public Class frmPurchaseLedgerImportInvoices


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim strImportFile As String

        If dms.data("Data", 1) = "" Or dms.data("Data", 6) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Nominal Date and Filename should be entered!", vbExclamation, "Import Invoice Batch")
            Exit Sub
        End If

        ' Both buttons are turned back on only on a returned error or a failed file read; success
        ' closes the form.
        btnCancel.Enabled = False
        btnImport.Enabled = False

        dms.data("Data", 3) = CStr(dmsuser.BranchNo)
        dms.data("Data", 4) = dmsuser.StaffNo

        Dim imageData() As Byte
        Try
            Dim Myfs As FileStream = File.OpenRead(dms.data("Data", 6))
            ' VB upper bounds are inclusive, so a 10-byte file gives indices 0 to 9.
            ReDim imageData(CInt(Myfs.Length - 1))
            Myfs.Read(imageData, 0, CInt(Myfs.Length))
            Myfs.Close()
        Catch
            btnCancel.Enabled = True
            btnImport.Enabled = True
            ' Buttons are re-enabled first so the user can retry after the rethrow.
            Throw
        End Try

        ' Naming by host name gives each machine its own file, and repeat imports from one machine
        ' reuse that name.
        strImportFile = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"{Dns.GetHostName()}.csv")

        dms.WriteFile(strImportFile, imageData)

        dms.data("Data", 5) = strImportFile
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.PL.IMPORT.INVOICES", dms.record("Data"))
        ' A "0" in field 1 marks failure, and field 2 then holds the message; otherwise field 2 is
        ' the batch number.
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " + dms.data("Result", 2), MsgBoxStyle.Exclamation, "Import Invoices")
            btnCancel.Enabled = True
            btnImport.Enabled = True
            Exit Sub
        End If

        DorleVo.clsDmsData.DmsMsgbox("Invoices Imported - batch no " + dms.data("Result", 2))

        Me.Close()
    End Sub

    Private Sub btnLocateFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocateFile.Click
        With OpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            .ShowDialog()
            ' The dialog result isn't checked, so field 6 takes whatever FileName holds after a
            ' cancel.
            dms.data("Data", 6) = OpenFileDialog1.FileName
        End With
    End Sub

End Class
