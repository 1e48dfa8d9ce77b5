Imports Xunit
<Collection("DmsServer")>
Public Class ZzDebugDmsPurchaseOrderTests
    Public Sub New(server As DmsServerFixture)
    End Sub
    <Fact>
    Public Sub Dbg()
        NavigatorMainWindowTests.LogInStaff7()
        Dim errs As New List(Of String)
        For Each mk As Func(Of Windows.Forms.Form) In New Func(Of Windows.Forms.Form)() {
            Function() New DmsPurchaseOrder.frmPostPurchaseOrder("1"), Function() New DmsPurchaseOrder.frmPurchaseOrdersystem(),
            Function() New DmsPurchaseOrder.frmPurchaseOrderCreate(), Function() New DmsPurchaseOrder.frmPurchaseOrderSelectNominal(),
            Function() New DmsPurchaseOrder.frmPurchaseOrderAddLine(), Function() New DmsPurchaseOrder.frmPurchaseExpenseOrderView("1"),
            Function() New DmsPurchaseOrder.frmPostSubContractInv("1"), Function() New DmsPurchaseOrder.frmPurchaseOrderView("1"),
            Function() New MinoZa.frmSetupProvenance(), Function() New MinoZa.frmHpiTestInterface(), Function() New MinoZa.frmDisplayExperian("AB12CDE")}
            Try
                Using f = mk()
                    f.Show()
                End Using
            Catch ex As Exception
                errs.Add(ex.ToString().Split({vbLf}, StringSplitOptions.None).Take(6).Aggregate(Function(a, b) a & b))
            End Try
        Next
        IO.File.WriteAllText("/tmp/dbg021.txt", String.Join(vbLf & "#### ", errs)) : Assert.Empty(errs)
    End Sub
End Class
