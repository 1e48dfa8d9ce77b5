' On load, the form makes sure the app-data folder exists. If it was started with /INSTALL and a
' server setting already exists, it closes at once. Otherwise it fills the server box and secure
' checkbox from the ini file. With no ini file, it seeds the box from a ServerName value in the
' current user's registry and writes that to a new ini file. Confirm writes the cleaned server
' name plus a secure line, then closes.
Imports System.IO
Imports Navigator.Core.Common.Helpers

Public Class NavigatorSetup

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If FolderHelper.DirectoryExist(FolderHelper.AppDataDirectory) = False Then
            FolderHelper.CreateDirectory(FolderHelper.AppDataDirectory)
        End If

        Dim arg = String.Empty

        ' Index 0 holds the program path, so index 1 is the first real argument.
        If Environment.GetCommandLineArgs().GetLength(0) > 1 Then
            arg = Environment.GetCommandLineArgs()(1)
        End If

        ' And evaluates both sides, so Install runs every time, but the form closes only when a
        ' setting exists and the first argument is exactly "/INSTALL".
        If Install() And arg = "/INSTALL" Then
            Close()
        End If

        Dim ininame As String = FolderHelper.IniFileLocation
        If System.IO.File.Exists(ininame) Then
            Dim sr As New StreamReader(ininame)
            Dim data As String = sr.ReadToEnd
            Dim server = String.Empty
            Dim secureOn = False
            ' A failed parse leaves the empty server and unchecked defaults.
            Try
                ' A file with no newline is read as a bare server name with secure off.
                If data.IndexOf(System.Environment.NewLine) > 0 Then
                    server = data.Split(System.Environment.NewLine)(0)
                    secureOn = data.Split(System.Environment.NewLine)(1).Trim = "1"
                Else
                    secureOn = False
                    server = data
                End If
            Catch
            End Try
            TextBox1.Text = server
            chkSecure.Checked = secureOn
            sr.Close()
        Else
            Try
                ' CreateSubKey opens or creates each key, and a missing value converts to Nothing,
                ' leaving the box empty.
                TextBox1.Text = CType(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software").CreateSubKey("Solrifen").CreateSubKey("Setup").GetValue("ServerName"), String)
            Catch
            End Try

            ' Only the server is written here, with no secure line, so the next load reads secure
            ' as off.
            System.IO.File.Delete(ininame)
            Dim sw As New StreamWriter(ininame)
            sw.Write(TextBox1.Text)
            sw.Close()
        End If
    End Sub

    Private Function Install() As Boolean
        Dim ininame As String = Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation
        If File.Exists(ininame) Then
            Return True
        End If
        Try
            ' The "" default makes a missing value count as no setting.
            If Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software").CreateSubKey("Solrifen").CreateSubKey("Setup").GetValue("ServerName", "") <> "" Then
                Return True
            End If
        Catch
        End Try
        Return False
    End Function

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter
        TextBox1.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        TextBox1.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub SolrifenButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Dim ininame As String = FolderHelper.IniFileLocation
        System.IO.File.Delete(ininame)
        Dim sw As New StreamWriter(ininame)
        ' For example, "srv" is saved as "srv.", while "srv.local" is left as it is.
        If TextBox1.Text.Contains(".") = False Then
            TextBox1.Text = TextBox1.Text & "."
        End If
        ' The trailing line, "1" when secure, is what Load reads back as the secure flag.
        sw.Write(TextBox1.Text.Replace(" ", "") & Environment.NewLine & If(chkSecure.Checked, "1", "0"))
        sw.Close()

        Close()
    End Sub

End Class
