' Imports a purchase-invoice file through the program that CallProg runs for
' IMPORT.AUTOENTRY.INVOICES, and exports nominal shortcuts and suppliers as CSV files. The import
' keeps the chosen path and the nominal data in the "Data" record, which the Load handler creates
' before any button writes to it. The import result comes back in the "Result" record, where field
' 1 holds the status and field 2 holds the batch number or the message.
Imports System.IO
Imports DorleVo
Public Class frmPurchaseLedgerImport
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Dim ofd As New OpenFileDialog
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Field 3 holds the file path until the import reads it. If the dialog is cancelled,
            ' any earlier path stays in place.
            dms.set_data("Data", 3, 0, 0, ofd.FileName)
        End If
    End Sub

    Private Sub frmPurchaseLedgerImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Data")
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        ' Both checks only look for an empty string, so the file path is not checked to see
        ' whether the file exists.
        If dms.get_data("Data", 1, 1, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Must have Nominal Data Entered!", vbExclamation, "Invoice Import")
            Exit Sub
        End If
        If dms.get_data("Data", 3, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Must have File Selectedd!", vbExclamation, "Invoice Import")
            Exit Sub
        End If

        Dim text As String = File.ReadAllText(dms.get_data("Data", 3, 0, 0))
        dms.set_data("Data", 1, 3, 0, TalvoTia.frmDmsBase.DmsUser.StaffNo)
        dms.set_data("Data", 1, 4, 0, TalvoTia.frmDmsBase.DmsUser.BranchNo)
        ' The file's whole text goes into field 2, and then the path field is removed, so the
        ' record that is passed on carries only the content, the staff number and the branch
        ' number.
        dms.set_data("Data", 2, 0, 0, text)
        dms.Delete("Data", 3, 0, 0)
        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("IMPORT.AUTOENTRY.INVOICES", dms.get_record("Data")))
        ' The form closes only when the status is "1". On any other status it stays open, so the
        ' user can retry with the same nominal data.
        If dms.get_data("Result", 1, 0, 0) = "1" Then
            clsDmsData.DmsMsgbox("Invoices Posted - Batch No: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, "Import Invoices")
            Me.Close()
        Else
            clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Import Invoices")
        End If

    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Result")
        dms.set_data("tmp", 1, 0, 0, DmsUser.CompanyNo)
        dms.set_record("Result", dms.CallProg("WIN.AUTOENTRY.EXPORT.SHORTCUTS", dms.get_record("tmp")))
        Dim s As String = dms.get_record("Result").StringVal
        ' Each AM-separated part becomes one CSV line.
        s = s.Replace(clsDmsData.AM, vbLf).Replace(clsDmsData.VM, "")
        If File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_NominalCodes.csv") Then
            File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_NominalCodes.csv")
        End If
        File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_NominalCodes.csv", s)
        ' The "tmp" record with the company number is reused for the second export call.
        dms.set_record("Result", dms.CallProg("WIN.AUTOENTRY.EXPORT.SUPPLIERS", dms.get_record("tmp")))
        s = dms.get_record("Result").StringVal
        s = s.Replace(clsDmsData.AM, vbLf).Replace(clsDmsData.VM, "")
        If File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_Suppliers.csv") Then
            File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_Suppliers.csv")
        End If
        File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AutoEntry_Suppliers.csv", s)
        clsDmsData.DmsMsgbox("Shortcuts and Suppliers exported into Documents Folder for import", MsgBoxStyle.OkOnly, "Export")
    End Sub

    ''' <summary>
    ''' The document-post form opens modally, so this form waits until that form is closed.
    ''' </summary>
    Private Sub DmsButton2_Click_1(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Dim frm As New frmPurchaseLedgerDocumentPost
        frm.ShowDialog()
    End Sub
End Class
