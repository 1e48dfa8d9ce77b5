Imports System.Windows.Forms
Imports DmsAssets
Imports DorleVo
Imports Xunit

' Jobs of DmsAssets (007): Hire System and Contracts rows of the main menu, run as a click runs
' them, behind the licence check, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsAssetsTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>Runs the main-menu row of this caption; stepOf drives each modal form seen.</summary>
    Private Shared Sub RunRow(caption As String, stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String))
        NavigatorMainWindowTests.LogInStaff7()
        Using driver = DmsPurchaseOrderTests.Drive(stepOf, messages),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsAssets.dll", row.DllFile)
            CallByName(Activator.CreateInstance(GetType(Hire).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    Private Shared Sub Click(f As Form, name As String)
        CType(DmsPurchaseOrderTests.Member(f, name), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    <Fact>
    Public Sub Job4_SearchesHireAgreementsOfTheBranch()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("AgreementýCustomer", "H12ýSMITH")}})
            Dim searched = Function()
                               SyncLock answers.Calls
                                   Return answers.Calls.Any(Function(c) c.Value.StartsWith("WIN.HIRE.AGREEMENT.SEARCH"))
                               End SyncLock
                           End Function
            Dim stepOf = Function(f As Form, n As Integer) As Boolean
                             Dim find = f.MdiChildren.OfType(Of frmHireAgreementFind).FirstOrDefault()
                             Select Case n
                                 Case 0 : Click(f, "btnSearch")
                                 Case 1 : If find Is Nothing Then Return False
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(find, "btnSearch").PerformClick()
                                 Case Else : If Not searched() Then Return False
                                     Click(f, "btnClose")
                             End Select
                             Return True
                         End Function
            RunRow("Hire System", stepOf, messages)
            Assert.True(searched())
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of frmHireSystemMain))
    End Sub
End Class
