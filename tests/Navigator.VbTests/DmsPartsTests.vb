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

    ''' <summary>Opens the row, closing its screen at once; the screen's type and the server programs it asked for.</summary>
    Private Function Opened(caption As String) As (Seen As List(Of String), Calls As List(Of String))
        Dim messages As New List(Of String)
        Using answers = _server.Answering(Function(p, d) Nothing)
            Dim seen = OpenFromMenu(caption, AddressOf CloseIt, messages)
            Assert.Empty(messages)
            SyncLock answers.Calls
                Return (seen, answers.Calls.Select(Function(k) k.Key).ToList())
            End SyncLock
        End Using
    End Function

    <Fact>
    Public Sub Job1_OpensTheCounterSaleWithThePickListCount()
        Dim r = Opened("Parts Sales")
        Assert.Equal({"FrmPartsSales"}, r.Seen)
        Assert.Contains("WIN.POS.PICKLIST.COUNT", r.Calls)
    End Sub

    <Fact>
    Public Sub Job2_OpensGoodsInWithTheBranchBarcodeSettings()
        Dim r = Opened("Parts Goods In")
        Assert.Equal({"frmPartsGoodsIn"}, r.Seen)
        Assert.Contains("WIN.BARCODE.PARAMS", r.Calls)
    End Sub

    <Fact>
    Public Sub Job3_OpensStockOrders()
        Assert.Equal({"frmStockOrderMain"}, Opened("Stock Orders").Seen)
    End Sub

    <Fact>
    Public Sub Job5_OpensThePartRecordWithItsLookups()
        Dim r = Opened("Part Records")
        Assert.Equal({"frmViewPart"}, r.Seen)
        Assert.Contains("WIN.GET.LOOKUP", r.Calls)
        Assert.Equal({"frmPartsKitsMaintenance"}, Opened("Kits Maintenance").Seen)
    End Sub

    <Fact>
    Public Sub Job6_OpensTheStockCheck()
        Assert.Equal({"frmPartsStockCheck"}, Opened("Stock Check").Seen)
    End Sub

    <Fact>
    Public Sub Job7_OpensOldUnitReturns()
        Assert.Equal({"frmPartsReturnOldUnits"}, Opened("Return Old Units").Seen)
    End Sub

    <Fact>
    Public Sub Job10_OpensTheShopManagersToolkit()
        Assert.Equal({"frmRetailShopManagersToolkit"}, Opened("Shop Managers Toolkit").Seen)
    End Sub
End Class
