''' <summary>
''' Deal approvals for sales managers: Display lists the deals waiting for approval
''' (frmDealApprovals); Recall offers what can be done with one approved quote
''' (frmRecallApprovedQuote) and carries out the choice through SalesOrder.
''' </summary>
Public Class Approval
    Implements IDisposable

    Public Sub Display()
        Using frm As New frmDealApprovals
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub Recall(ByVal orderNo As String)
        If String.IsNullOrEmpty(orderNo) Then Exit Sub
        Using frm As New frmRecallApprovedQuote
            frm.ShowDialog()
            If frm.cancel Then Exit Sub
            Using so As New SalesOrder
                If frm.RaiseOrder Then
                    so.Id = orderNo
                    so.RaiseOrder()
                ElseIf frm.Reprint Then
                    so.Id = orderNo
                    so.PrintQuote(True)
                ElseIf frm.OnScreenPresentation Then
                    so.Id = orderNo
                    so.OnScreenPresentation()
                ElseIf frm.ViewOnly Then
                    so.ViewOnly = True
                    so.Retrieve(orderNo)
                Else
                    so.RetrieveApproval(orderNo)
                End If
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
