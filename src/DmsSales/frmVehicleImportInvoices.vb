' Copies a CSV file the user chooses into the server's incoming folder, named after this machine's
' host name, then passes that name and the staff number to an asynchronous import report call.
Imports TalvoTia.frmDmsBase
Imports Navigator.Core.Common.Helpers
Imports System.Net
Imports System.IO
Public Class frmVehicleImportInvoices

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        With OpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            ' Cancelling the dialog stops here, so nothing is written or started.
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

        End With
        Dim fs As FileStream = File.OpenRead(OpenFileDialog1.FileName)
        Dim byteContents(fs.Length - 1) As Byte
        fs.Read(byteContents, 0, fs.Length)
        fs.Close()

        ' The name depends only on the host, so repeated imports from one machine reuse it.
        Dim destinationFile As String = FolderHelper.CombinedPath(FolderHelper.ServerIncomingDirectory, $"{ Dns.GetHostName()}.csv")

        dms.WriteFile(destinationFile, byteContents)

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = $"{ Dns.GetHostName()}.csv"
        dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo


        DmsReport1.PopulateCallAsync("WIN.VEHICLES.IMPORT.INVOICES", dms.record("tmp"), False)
    End Sub

End Class
