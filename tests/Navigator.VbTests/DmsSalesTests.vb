Imports System.Reflection
Imports System.Windows.Forms
Imports DmsSales
Imports DorleVo
Imports Xunit

' Jobs of DmsSales (028): each screen opened as its main-menu row (Vehicles) opens it.
<Collection("DmsServer")>
Public Class DmsSalesTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>Runs the main-menu row of this caption as a click runs it (class, then its method or Show), with the user logged in; the user restored after.</summary>
    Private Shared Function OpenFromMenu(caption As String) As Object
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim row = CType(menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsSales.dll", row.DllFile)
            Dim target = Activator.CreateInstance(GetType(DmsSalesToolkit).Assembly.GetType(row.ClassName, True))
            If row.Method = "" Then CType(target, Form).Show() Else CallByName(target, row.Method, CallType.Method)
            Return target
        End Using
    End Function

    Private Shared Sub ResetUser()
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub Job3_ShowsTheSalesKpisOfTheBranch()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.SALES.KPI.SCREEN", "NoSuchKpi"}})
                Dim f = CType(OpenFromMenu("Sales KPIs"), Form)
                Try
                    ModalDialogs.WaitFor(Function() answers.Calls.Any(Function(c) c.Key = "WIN.SALES.KPI.SCREEN"))
                    Assert.Equal("1", answers.Calls.First(Function(c) c.Key = "WIN.SALES.KPI.SCREEN").Value)
                Finally
                    f.Close()
                End Try
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub

    <Fact>
    Public Sub Job6_ListsTheShowroomLogOfTheUser()
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            NavigatorMainWindowTests.LogInStaff7()
            ResetUser()
            Dim messages As New List(Of String)
            Using answers = _server.Answering(New Dictionary(Of String, String))
                Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                               If n = 0 Then
                                                                   DmsPurchaseOrderTests.Child(Of DmsButton)(f, "DmsButton1").PerformClick()
                                                               ElseIf answers.Calls.Any(Function(c) c.Key = "WIN.REPORT.POPULATE") Then
                                                                   f.Close()
                                                               Else
                                                                   Return False
                                                               End If
                                                               Return True
                                                           End Function, messages)
                    OpenFromMenu("Showroom Log")
                End Using
                Assert.StartsWith("WIN.STAFF.ACTIVITYþ7", answers.Calls.Single(Function(c) c.Key = "WIN.REPORT.POPULATE").Value)
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            ResetUser()
        End Try
    End Sub
End Class
