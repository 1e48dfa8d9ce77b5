' Lets the user pick a price tape file and fetch it. On load, the form logs in to the FTP server
' named in settings, lists the pricetapes folder and fills a one-column table with the names
' ending in .vtf. Selecting a row puts that file name in a scratch record and passes it to the
' server program WIN.FTP.PARTS.FILE. The reply is stored in the record "Result", with a wait
' message shown during the call.
Imports DmsParts
Imports DorleVo
Imports TalvoTia
Namespace Global.DormeRo
Public Class frmPartsPriceUpdate
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmPartsPriceUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' http://filezilla-project.org/client_libdoc/namespaceEnterpriseDT_1_1Net_1_1Ftp.html
            ' http://www.codeproject.com/Articles/6138/FTP-Connection-Component
            ' http://www.codeproject.com/Tips/506196/FTP-connection-in-C-Sharp

            Dim FTP As New EnterpriseDT.Net.Ftp.FTPConnection
            FTP.UserName = "ftpuser"
            FTP.Password = "<FTP_PASSWORD>"
            FTP.ServerAddress = Global.DmsParts.My.Settings.PartsFtpServer
            ' Connect must come before Login, and if either step or the listing throws, control
            ' jumps to the Catch and the table is not filled.
            FTP.Connect()
            FTP.Login()


            Dim FileList() As String = FTP.GetFiles("pricetapes")
            With SolrifenTable1
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "File"
                .ColWidth(1) = 200
                .resizeTable()
                For Each NewFile As String In FileList
                    ' EndsWith is case-sensitive here, so a name such as PRICE.VTF is not listed.
                    If NewFile.EndsWith(".vtf") = True Then
                        SolrifenTable1.AddRow(New String() {NewFile})
                    End If
                Next
            End With

        Catch myEx As Exception
            WriteDiagnostics("frmPartsPriceUpdate_frmPartsPriceUpdate_Load - Error: " & myEx.Message)
        End Try
    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub SolrifenTable1_RowSelected(ByVal RowNo As Integer) Handles SolrifenTable1.RowSelected

        Try



            ' The table has only one column, so column 1 of the chosen row is the file name.
            Dim FName As String = SolrifenTable1.data(RowNo, 1)
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = FName


            dms.CreateRecordOnly("Result")
            dms.PleaseWait("Retrieving File")
            dms.record("Result") = dms.CallProg("WIN.FTP.PARTS.FILE", dms.record("tmp"))
            dms.PleaseWaitClear()

        Catch myEx As Exception
            WriteDiagnostics("frmPartsPriceUpdate_SolrifenTable1_RowSelected - Error: " & myEx.Message)
        End Try
    End Sub
End Class
End Namespace
