Imports System.Windows.Forms
Imports DorleVo
Imports QualaVel
Imports Xunit

Partial Public Class QualaVelTests

    ''' <summary>Raises the click of the toolbar button with the tag given, as a click on it does.</summary>
    Private Shared Sub ClickToolBar(f As Form, tag As String)
        Dim bar = DmsPurchaseOrderTests.Child(Of ToolBar)(f, "ToolBar1")
        Dim button = bar.Buttons.Cast(Of ToolBarButton).First(Function(b) CStr(b.Tag) = tag)
        GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(button)})
    End Sub

    <Fact>
    Public Sub UpdateSpecAndPrice_AddsAnOptionAndShowsTheNewPrices()
        Dim steps As New List(Of String)
        ' A new vehicle (field 4): its spec is updated with its price.
        Dim details = Enumerable.Repeat("", 127).ToArray()
        details(3) = "New" : details(99) = "1234.1"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("StockýMake", "1234ýFORD")},
                {"WIN.VEHICLE.DETAILS", String.Join("þ", details)},
                {"WIN.VEHICLE.PRICE", "1þþ20000þ18000þþþþþþþþ0"}})
            WorkStockVehicle(Sub(view) Click(view, "btnUpdateSpec2"),
                             Sub(f)
                                 If TypeOf f Is frmAddFactoryOption Then
                                     steps.Add("option")
                                     f.Close()
                                 ElseIf TypeOf f Is frmUpdateVehicleSpecAndPrice AndAlso steps.Count = 0 Then
                                     steps.Add("spec")
                                     ClickToolBar(f, "1")
                                 ElseIf TypeOf f Is frmUpdateVehicleSpecAndPrice Then
                                     steps.Add("spec again")
                                     ClickToolBar(f, "99")
                                 Else
                                     f.Close()
                                 End If
                             End Sub)
            Assert.Equal(2, answers.Calls.Where(Function(c) c.Key = "WIN.VEHICLE.PRICE").Count())
        End Using
        Assert.Equal({"spec", "option", "spec again"}, steps)
    End Sub

End Class
