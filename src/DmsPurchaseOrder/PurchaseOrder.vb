' Opens one of three purchase-order screens as a modal dialog on behalf of callers elsewhere in
' the program. Each shared method builds its form, shows it, and disposes it once the dialog
' closes. Any exception is caught, and its message is prefixed with the class and method name
' before it goes to WriteDiagnostics.
Option Strict Off
Option Explicit On
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Imports DorleVo

Imports PrideRel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DmsObjects.clsDmsObjects

Public Class PurchaseOrder

   Private Shared Sub WriteDiagnostics(ByVal ex As String)
   End Sub
   ''' <summary>
   ''' Passes the literal "1" to the form's constructor rather than a caller-supplied order number,
   ''' unlike GoodsInSubContract.
   ''' </summary>
   Public Shared Sub PostSubContract()
       Try
           ' The Using block matters because a form shown with ShowDialog is only hidden on close,
           ' not disposed.
           Using frm As New frmPostPurchaseOrder("1")
               With frm
                   .BringToFront()
                   .ShowDialog()
               End With
           End Using
       Catch ex As Exception

           ' The prefix names the failing entry point, since all three methods report through the
           ' same sink.
           WriteDiagnostics("PurchaseOrder_PostSubContract - Error: " & ex.Message)
       End Try
   End Sub
   Public Shared Sub GoodsInSubContract(ByVal OrderNo As String)
       Try
           Using frm As New frmPostSubContractInv(OrderNo)
               With frm
                   .BringToFront()
                   .ShowDialog()
               End With
           End Using
       Catch ex As Exception

           WriteDiagnostics("PurchaseOrder_GoodsInSubContract - Error: " & ex.Message)
       End Try
   End Sub

   Public Shared Sub showPurchaseOrderSystem()
       Try
           Using frm As New frmPurchaseOrdersystem()
               With frm
                   .BringToFront()
                   .ShowDialog()
               End With
           End Using
       Catch ex As Exception

           WriteDiagnostics("PurchaseOrder_showPurchaseOrderSystem - Error: " & ex.Message)
       End Try
   End Sub


   Public Sub New()
       MyBase.New()

   End Sub

   End Class
