' Drives the setup form on a workstation whose data folder is new and empty, then checks what the
' connection factory reads back. The entered server name is stored normalised, and the secure
' checkbox decides whether the fallback handshake is secure. The test changes the process-wide
' XDG_DATA_HOME, so its collection runs without parallelism and the variable is restored in
' Finally.
Imports System.IO
Imports System.Windows.Forms
Imports Navigator.Core.Common.Connection_Management.Connection
Imports Navigator.Core.Common.Helpers
Imports Xunit

<CollectionDefinition("AppData", DisableParallelization:=True)>
Public Class AppDataCollection
End Class

' LocalApplicationData (XDG_DATA_HOME under Mono) points at a new, empty folder: a new workstation.
<Collection("AppData")>
Public Class NavigatorSetupTests
    <Fact>
    Public Sub PointsANewWorkstationAtItsDmsServer()
        Dim old = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' A unique folder under temp, so no earlier ini file can be found.
        Dim root = Path.Combine(Path.GetTempPath(), "setup-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", root)
        Try
            Using form As New Global.NavigatorSetup.NavigatorSetup
                form.Show()
                ' Showing the form creates the ini file, and it is still empty.
                Assert.Equal("", File.ReadAllText(FolderHelper.IniFileLocation))
                form.Controls("TextBox1").Text = "dms 01"
                CType(form.Controls("btnConfirm"), Button).PerformClick()
                Assert.False(form.Visible)
            End Using
            Using factory As New ConnectionFactory("")
                ' The entered "dms 01" is stored as "dms01.": the space is removed and a dot is
                ' appended.
                Assert.Equal("dms01.", factory.GetServerNameFromIniFile())
                ' Leaving chkSecure untouched gives a secure handshake.
                Assert.True(factory.DoHandShakeUsingFallBack().IsSecure)
            End Using
            Using form As New Global.NavigatorSetup.NavigatorSetup
                form.Show()
                ' Confirming a second time with chkSecure cleared rewrites the ini, so the next
                ' handshake is not secure.
                CType(form.Controls("chkSecure"), CheckBox).Checked = False
                CType(form.Controls("btnConfirm"), Button).PerformClick()
            End Using
            Using factory As New ConnectionFactory("")
                Assert.False(factory.DoHandShakeUsingFallBack().IsSecure)
            End Using
        Finally
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", old)
            If Directory.Exists(root) Then Directory.Delete(root, True)
        End Try
    End Sub
End Class
