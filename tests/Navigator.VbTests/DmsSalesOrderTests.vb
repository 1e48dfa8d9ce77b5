Imports System.Reflection
Imports System.Windows.Forms
Imports DmsSalesOrder
Imports DorleVo
Imports Xunit

' Jobs of DmsSalesOrder (018): each screen opened as its main-menu row (Vehicles) opens it.
<Collection("DmsServer")>
Public Class DmsSalesOrderTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>Runs the main-menu row of this caption as a click runs it (its class and method).</summary>
    Private Shared Sub OpenFromMenu(caption As String)
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim row = CType(menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsSalesOrder.dll", row.DllFile)
            CallByName(Activator.CreateInstance(GetType(Approval).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    Private Shared Sub ResetUser()
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub Job3_ListsTheDealsAwaitingApprovalOfTheManager()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            Dim messages As New List(Of String)
            Using answers = _server.Answering(New Dictionary(Of String, String))
                Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                               If Not answers.Calls.Any(Function(c) c.Key = "WIN.REPORT.POPULATE") Then Return False
                                                               f.Close()
                                                               Return True
                                                           End Function, messages)
                    OpenFromMenu("Deal Approvals")
                End Using
                Assert.Equal("WIN.SALESMANAGER.APPROVAL.LISTþ7þ1", answers.Calls.First(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub
End Class
