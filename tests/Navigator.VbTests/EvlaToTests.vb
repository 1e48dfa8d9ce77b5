Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports EvlaTo
Imports Navigator.Core.Common.Helpers
Imports Xunit

' EvlaTo's jobs (issue 7, 1-4), against the DMS server stand-in, behind the licence check.
<Collection("DmsServer")>
Public Class EvlaToTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ' Job 1: a DMS document (WIN.GETDOC) laid on its form, the form read from the server, e-mailed
    ' in the background: the PDF goes to the server's webs folder and WIN.SEND.HTML.EMAIL sends it.
    <Fact>
    Public Sub EmailsADmsDocumentOnItsServerForm()
        LocalFolders.PutServerForm("INVOICE1", "<Report><Variables><ViewOnly Value=""0""/><Customer/></Variables><Pages><Page1/></Pages></Report>")
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.GETDOC", "INVOICE1þCustomerýTotalþMr SmithýUKP 12.00"}, {"WIN.SEND.HTML.EMAIL", "1"}})
            Using form As New DmsForm
                form.EmailMultiForm(New List(Of EmailDocumentParameters) From {New EmailDocumentParameters With {.Type = "INVOICE1", .Id = "1234", .BranchNumber = "1"}},
                                    "cust@example.com", "Your invoice", "Please find it attached", "", True).Wait()
            End Using
            Dim progs = answers.Calls.Select(Function(c) c.Key).ToList()
            Assert.Equal("INVOICE1þ", answers.Calls.First(Function(c) c.Key = "WIN.GETDOC").Value.Substring(0, 9))
            Assert.Contains("1234", answers.Calls.First(Function(c) c.Key = "WIN.GETDOC").Value)
            Dim send = answers.Calls.Single(Function(c) c.Key = "WIN.SEND.HTML.EMAIL").Value.Split("þ"c)
            Assert.Equal("cust@example.com", send(0))
            Assert.Equal("Your invoice", send(4))
            Dim attachment = New clsDmsData().ReadFile(send(5))
            Assert.Equal("%PDF", Encoding.ASCII.GetString(attachment, 0, 4))
        End Using
    End Sub
End Class

''' <summary>The workstation folders of the program (as its start leaves them) and server forms.</summary>
Friend Module LocalFolders
    Sub Prepare()
        For Each folder In {FolderHelper.TempFormsDirectory, FolderHelper.TempDocsDirectory, FolderHelper.TempImageDirectory}
            Directory.CreateDirectory(folder)
        Next
        If Not File.Exists(Path.Combine(FolderHelper.AppDataDirectory, "serverrootpath.txt")) Then FolderHelper.SetServerRootFolder("d:\dms")
    End Sub

    ''' <summary>A form layout (.mrt) on the server, with no local copy yet.</summary>
    Sub PutServerForm(name As String, layout As String)
        File.Delete(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory, name & ".mrt"))
        Call New clsDmsData().WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory, name & ".mrt"), Encoding.UTF8.GetBytes(layout))
    End Sub
End Module
