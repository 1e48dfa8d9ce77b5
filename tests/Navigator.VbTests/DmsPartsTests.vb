Imports System.Windows.Forms
Imports DmsParts
Imports DorleVo
Imports Xunit

' Jobs of DmsParts (026): each screen opened as its main-menu row opens it (Parts/Retail and the
' row's method), behind the licence check, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsPartsTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>The main-menu row of this caption run as a click runs it; each form seen is handed to stepOf, which closes it when done.</summary>
    Private Shared Function OpenFromMenu(caption As String, stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As List(Of String)
        Dim seen As New List(Of String)
        NavigatorMainWindowTests.LogInStaff7()
        Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       seen.Add(f.GetType().Name)
                                                       Return stepOf(f, n)
                                                   End Function, messages),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsParts.dll", row.DllFile)
            CallByName(Activator.CreateInstance(GetType(Parts).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
        Return seen
    End Function

    Private Shared Function CloseIt(f As Form, n As Integer) As Boolean
        f.Close()
        Return True
    End Function

    <Fact>
    Public Sub Explore()
        For Each c In {"Parts Sales", "Parts Goods In", "Stock Orders", "Part Records", "Kits Maintenance", "Stock Check", "Return Old Units", "Parts Managers Toolkit", "Shop Managers Toolkit"}
            Dim messages As New List(Of String)
            Using answers = _server.Answering(Function(p, d) Nothing)
                Dim seen = OpenFromMenu(c, AddressOf CloseIt, messages)
                Console.WriteLine("### " & c & " seen=" & String.Join(",", seen) & " msgs=" & String.Join("|", messages) & " calls=" & String.Join(",", answers.Calls.Select(Function(k) k.Key)))
            End Using
        Next
    End Sub
End Class
