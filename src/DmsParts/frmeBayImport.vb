' Lets the user pick a CSV file and sends its contents, with the user's branch and staff numbers,
' to WIN.PARTS.ECOMMERCE.IMPORT. The path is kept in the "Data" record that is created on load,
' and the import is built from that same record. The program's reply lands in "TmP", where an
' empty first field means success.
Imports TalvoTia
Imports DorleVo
Imports PrideRel
Public Class frmeBayImport


    Private Sub btnSendSms_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        Try
            Dim ofd As New OpenFileDialog
            ofd.ShowHelp = True
            ofd.Filter = "CSV File (*.csv)|*.csv"
            ofd.Title = "Select eCommerce CSV File"
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Cancelling keeps any previously stored path.
                dms.data("Data", 1, 3, 0) = ofd.FileName
            Else
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmeBayImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Data")
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        ' The file type must already be set in slot 4.
        If dms.data("Data", 1, 3, 0) = "" Then clsDmsData.DmsMsgbox("No File Selected!", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        If dms.data("Data", 1, 4, 0) = "" Then clsDmsData.DmsMsgbox("No File Type Selected", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        Dim s As String = My.Computer.FileSystem.ReadAllText(dms.data("Data", 1, 3, 0))
        dms.data("Data", 1, 1, 0) = dmsuser.BranchNo
        dms.data("Data", 1, 2, 0) = dmsuser.StaffNo
        ' Only Environment.NewLine pairs become clsDmsData.AM, so "a\r\nb" becomes "a" AM "b",
        ' while lone line feeds stay as they are.
        dms.data("Data", 2, 0, 0) = s.Replace(Environment.NewLine, clsDmsData.AM)
        dms.CreateRecordOnly("TmP")
        dms.record("TmP") = dms.CallProg("WIN.PARTS.ECOMMERCE.IMPORT", dms.record("Data"))
        If StringExtensions.IsNullOrEmpty(dms.data("TmP", 1, 0, 0)) Then
            clsDmsData.DmsMsgbox("Import finished", MsgBoxStyle.OkOnly, "Import Complete")
            Me.Close()
        Else
            ' The form stays open after an error so the user can retry.
            clsDmsData.DmsMsgbox(dms.data("TmP", 1, 0, 0), MsgBoxStyle.Exclamation, "Import Error")
        End If


    End Sub
End Class
