' On load, runs the program WIN.VEHICLE.STOCK.VISUAL.DATA through the inherited dms object and
' shows its reply as a tree. LoadStock stores the reply in the "stock" record, then HandleData
' reads it by attribute, value and subvalue to nest make, model, variant and registration nodes
' under one root. An exception in either step is logged and swallowed, so the tree may stay empty
' or partly built.
Option Explicit On
Public Class frmVehicleStock
    Inherits TalvoTia.frmDmsBase
    Private Sub frmVehicleStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadStock()
    End Sub
    Private Sub LoadStock()
        Try
            Dim sProg As String = "WIN.VEHICLE.STOCK.VISUAL.DATA"
            Dim sStock() As String
            With dms

                .CreateRecordOnly("stock")
                ' A placeholder record holding DUMMY is what gets passed as the program's
                ' argument.
                .CreateRecordOnly("dummy")
                .set_data("dummy", 1, 0, 0, "DUMMY")
                .set_record("stock", .CallProg(sProg, .get_record("dummy")))
                sStock = .get_record("stock").StringVal.Split(DorleVo.clsDmsData.AM)
            End With
            If sStock.Length > 0 Then HandleData(sStock)
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmVehicleStock.LoadStock - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub HandleData(ByVal Data() As String)
        Try

            With Me.tvStock
                .Nodes.Add(New TreeNode With {.Text = "Stock List"})
                ' Each value of attribute 1 is the attribute number of a make. For example, value
                ' 2 puts the name at attribute 2, models at 3, variants at 4 and registrations at
                ' 5.
                For i As Integer = 1 To dms.get_Dcount("stock", 1, 0)
                    Dim iMake As Integer = Integer.Parse(dms.get_data("stock", 1, i, 0))
                    Dim sMake As String = dms.get_data("stock", iMake, 0, 0)
                    Dim tvMake As New TreeNode With {.Text = sMake}
                    For j As Integer = 1 To dms.get_Dcount("stock", iMake + 1, 0)
                        Dim tvModel As New TreeNode(dms.get_data("stock", iMake + 1, j, 0))
                        For k As Integer = 1 To dms.get_Dcount("stock", iMake + 2, j)
                            Dim tvVariant As New TreeNode(dms.get_data("stock", iMake + 2, j, k))
                            ' Registrations are pipe-separated, with ~ standing for a space, so
                            ' "A~1|B~2" gives nodes "A 1" and "B 2".
                            Dim sReg() As String = dms.get_data("stock", iMake + 3, j, k).Split("|"c)
                            For l As Integer = 0 To sReg.Length - 1
                                Dim tv As New TreeNode(sReg(l).Replace("~", " "))
                                tvVariant.Nodes.Add(tv)
                            Next
                            tvModel.Nodes.Add(tvVariant)
                        Next

                        tvMake.Nodes.Add(tvModel)
                    Next
                    ' Item(0) is the root added above only while the tree started empty.
                    Me.tvStock.Nodes.Item(0).Nodes.Add(tvMake)
                Next
                Me.tvStock.Nodes.Item(0).Expand()
            End With
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmVehicleStock.HandleData - Error: " & ex.Message, Nothing)

        End Try
    End Sub
End Class
