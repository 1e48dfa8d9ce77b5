' Uploads a locally chosen CSV file to the server and passes it to a server program for one of
' three imports: invoice batches, direct debit receipts, or direct debit settlements. Each tab
' follows the same path. A Locate button stores the chosen path in a dms record field. The action
' button then checks the required fields and stamps the branch and staff numbers. It copies the
' file's bytes to a server path named after this machine's host name, stores that path, calls the
' server program with the record, and reads a status from field 1 and a message from field 2 of
' the reply. The direct debit tabs appear only under a licence check, and an invoice import also
' emails each invoice listed in its reply.
Imports System.IO
Imports System.Net
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common.Helpers

Public Class frmSalesLedgerImportInvoices

    Private Sub frmSalesLedgerImportInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Enable/disable additional tabs dependent on licence
        If CBool(dms.hasLicence("RIVERVALE")) Then
            ' Both direct debit tabs are enabled and made visible together, so without the licence
            ' neither tab can be reached or shown.
            tbImportDDR.PageEnabled = True
            tbImportDDR.PageVisible = True
            tbImportDDS.PageEnabled = True
            tbImportDDS.PageVisible = True
        Else
            tbImportDDR.PageEnabled = False
            tbImportDDR.PageVisible = False
            tbImportDDS.PageEnabled = False
            tbImportDDS.PageVisible = False
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click

        ' Field 1 holds the nominal date and field 6 the local filename set by btnLocateFile; both
        ' must be non-empty before anything is uploaded.
        If dms.data("Data", 1, 0, 0) = "" Or dms.data("Data", 6, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Nominal Date and Filename should be entered!", MsgBoxStyle.Exclamation, "Import Invoice Batch")
            Exit Sub
        End If

        ' The buttons stay disabled during the import; every failure path below re-enables them
        ' before exiting, while success closes the form instead.
        btnCancel.Enabled = False
        btnImport.Enabled = False

        ' Fields 3 and 4 carry the user's branch and staff numbers to the server program alongside
        ' the data fields.
        dms.data("Data", 3, 0, 0) = CStr(dmsuser.BranchNo)
        dms.data("Data", 4, 0, 0) = dmsuser.StaffNo

        Try

            'Open a stream to the local file & load
            Using fs As FileStream = File.OpenRead(dms.data("Data", 6, 0, 0))
            ' The upper bound is length minus one, so the array holds exactly fs.Length bytes; an
            ' empty file gives a zero-length array.
            Dim b(fs.Length - 1) As Byte
            fs.Read(b, 0, fs.Length)

            'Write the file to the server
            Dim serverPath As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"{Dns.GetHostName}.csv")
            dms.WriteFile(serverPath, b)
            dms.data("Data", 5, 0, 0) = serverPath
            End Using

        Catch ex As Exception
            ' Any exception while reading or writing lands here, so this message appears for every
            ' failure, not only a locked file.
            clsDmsData.DmsMsgbox("Error: The File You Have Selected Is Currently In Use!", MsgBoxStyle.Exclamation, "Import Invoices")
            btnCancel.Enabled = True
            btnImport.Enabled = True
            Exit Sub
        End Try

        ' Import the invoices
        dms.CreateRecordOnly("Result")

        ' A status of "0" in field 1 means failure with the reason in field 2; any other status
        ' treats field 2 as the batch number.
        dms.Record("Result") = dms.CallProg("WIN.SL.IMPORT.INVOICES", dms.Record("Data"))

        If dms.data("Result", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Invoices")
            btnCancel.Enabled = True
            btnImport.Enabled = True
            Exit Sub
        End If

        '***********************
        'Email .PDF copy of invoice
        '***********************

        If dms.data("Result", 3, 0, 0) <> "" Then
            ' Field 3 of the reply is multivalued with invoice numbers, paired by position with
            ' field 4; an entry missing either value is skipped, and the parameter record's value
            ' marks become carriage returns in the email text.
            Dim fn As New Functions
            'Read the email file definition
            dms.createrecord("StatementEmail", "PARAMETERS", "SL.STATEMENT.EMAIL." & dmsuser.CompanyNo, clsDmsData.ReadAction.ReadRecord)

            For ctr = 1 To dms.Dcount("Result", 3, 0)
                If dms.data("Result", 3, ctr, 0) <> "" And dms.data("Result", 4, ctr, 0) <> "" Then
                    lblEmail.Text = "Emailing Invoice : " & dms.data("Result", 3, ctr, 0)
                    fn.EmailDocument("INVOICE", dms.data("Result", 3, ctr, 0), CStr(dmsuser.BranchNo), dms.data("Result", 4, ctr, 0), "Invoice No: " & dms.data("Result", 3, ctr, 0), dms.Record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, "")
                End If
            Next
        End If

        clsDmsData.DmsMsgbox("Invoices Imported - batch no " & dms.data("Result", 2, 0, 0))

        Me.Close()

    End Sub

    Private Sub btnLocateFile_Click(sender As Object, e As EventArgs) Handles btnLocateFile.Click

        With OpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            .ShowDialog()
        End With

        ' The chosen path goes into field 6, which btnImport_Click checks and opens.
        dms.data("Data", 6, 0, 0) = OpenFileDialog1.FileName

    End Sub

    Private Sub btnDDRCancel_Click(sender As Object, e As EventArgs) Handles btnDDRCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDDRLocate_Click(sender As Object, e As EventArgs) Handles btnDDRLocate.Click

        With OpenFileDialog2
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            .ShowDialog()
        End With

        ' The receipt record uses field 3 for the local path, field 4 for the server path, field 5
        ' for the settlement date, and fields 1 and 2 for branch and staff.
        dms.data("Recipt", 3, 0, 0) = OpenFileDialog2.FileName

    End Sub

    ''' <summary>
    ''' Unlike the invoice import, the buttons are not disabled and the form stays open after a
    ''' successful run.
    ''' </summary>
    Private Sub btnDDRImport_Click(sender As Object, e As EventArgs) Handles btnDDRImport.Click

        If dms.data("Recipt", 3, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Filename should be entered!", MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
            Exit Sub
        End If

        If dms.data("Recipt", 5, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Settlement date should be entered!", MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
            Exit Sub
        End If

        dms.data("Recipt", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.data("Recipt", 2, 0, 0) = dmsuser.StaffNo

        Try
            'Open a stream to the local file & load
            Using fs As FileStream = File.OpenRead(dms.data("Recipt", 3, 0, 0))
            Dim b(fs.Length - 1) As Byte
            fs.Read(b, 0, fs.Length)

            'Write the file to the server
            Dim serverPath As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"{Dns.GetHostName}.csv")
            dms.WriteFile(serverPath, b)
            dms.data("Recipt", 4, 0, 0) = serverPath
            End Using

        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: The File You Have Selected Is Currently In Use!", MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
            Exit Sub
        End Try

        ' Read in the recipts
        dms.CreateRecordOnly("Return")
        ' Status "0" reports an error and exits, "1" reports success, and any other value reports
        ' an upload failure; RefreshControls runs for every status except "0".
        dms.Record("Return") = dms.CallProg("WIN.SL.IMPORT.DIRECT.DEBIT", dms.Record("Recipt"))

        If dms.data("Return", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
            Exit Sub
        ElseIf dms.data("Return", 1, 0, 0) = "1" Then
            clsDmsData.DmsMsgbox("Direct Debit Recipts Imported - Message: " & dms.data("Return", 2, 0, 0))
        Else
            clsDmsData.DmsMsgbox("Error: Failed to Upload -" & dms.data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
        End If

        dms.RefreshControls()

    End Sub

    Private Sub btnDDSCancel_Click(sender As Object, e As EventArgs) Handles btnDDSCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDDSLocate_Click(sender As Object, e As EventArgs) Handles btnDDSLocate.Click

        With OpenFileDialog3
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            .ShowDialog()
        End With

        dms.data("Settlement", 3, 0, 0) = OpenFileDialog3.FileName

    End Sub

    ''' <summary>
    ''' The settlement record mirrors the receipt record's fields 1 to 4, but no date is required
    ''' here.
    ''' </summary>
    Private Sub btnDDSettle_Click(sender As Object, e As EventArgs) Handles btnDDSettle.Click

        If dms.data("Settlement", 3, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Filename should be entered!", MsgBoxStyle.Exclamation, "Import Direct Debit Settlements")
            Exit Sub
        End If

        dms.data("Settlement", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.data("Settlement", 2, 0, 0) = dmsuser.StaffNo

        Try
            'Open a stream to the local file & load
            Using fs As FileStream = File.OpenRead(dms.data("Settlement", 3, 0, 0))
            Dim b(fs.Length - 1) As Byte
            fs.Read(b, 0, fs.Length)

            'Write the file to the server
            Dim serverPath As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"{Dns.GetHostName}.csv")
            dms.WriteFile(serverPath, b)
            dms.data("Settlement", 4, 0, 0) = serverPath
            End Using

        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: The File You Have Selected Is Currently In Use!", MsgBoxStyle.Exclamation, "Import Direct Debit Settlement")
            Exit Sub
        End Try

        ' Read in the Settlement
        If clsDmsData.DmsMsgbox("Caution", MsgBoxStyle.YesNo, "Are you sure?") <> MsgBoxResult.No Then
            ' Reached only when the confirmation is not answered No; the file has already been
            ' uploaded before the question is asked, so declining leaves it on the server without
            ' calling the program.
            dms.CreateRecordOnly("Return")
            dms.Record("Return") = dms.CallProg("WIN.SL.SETTLE.DIRECT.DEBIT", dms.Record("Settlement"))

            If dms.data("Return", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Direct Debit Settlement")
                Exit Sub
            ElseIf dms.data("Return", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("Direct Debit Recipts Imported - Message: " & dms.data("Return", 2, 0, 0))
            Else
                clsDmsData.DmsMsgbox("Error: Failed to Upload -" & dms.data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Direct Debit Recipts")
            End If

            dms.RefreshControls()
        End If

    End Sub

    Private Sub btnUnreconciled_Click(sender As Object, e As EventArgs) Handles btnUnreconciled.Click
        'Show a form listing unreconciled recipts
        Using frmRe = New frmUnreconciledDD
            ' The unreconciled list opens modally and is disposed when the Using block ends.
            frmRe.ShowDialog()
        End Using

    End Sub
End Class
