' Holds CallItem objects in a Visual Basic Collection keyed by each item's customerID, so a call
' can be found either by position or by customer. Callers fill it with Add, read it with Item and
' empty it with EraseItems.
Option Explicit On
Option Strict On
Imports DorleVo

#Region "CallCollection Class"      '**********************************************************************************************************************
Public Class CallCollection

#Region "Private Data Fields"    '*****************************************************************************************
    Dim _items As New Collection()
#End Region

#Region "Diagnostics"   '****************************************************************************************************
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub
#End Region

#Region "Properties" '*******************************************************************************************************
    Public ReadOnly Property itemCount() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Sub EraseItems()
        ' Swaps in a new collection rather than removing items, so itemCount drops to 0 at once.
        _items = New Collection()
    End Sub

    Public Function Item(ByVal IndexNo As Integer) As CallItem
        Try
            ' Positions are 1-based; an out-of-range position is caught and gives Nothing.
            Return CType(_items(IndexNo), CallItem)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.Item - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    Public Function Item(ByVal CustomerID As String) As CallItem
        Try
            ' Looks up by key, which Collection compares without regard to case; an unknown ID is
            ' caught and gives Nothing.
            Return CType(_items(CustomerID), CallItem)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.Item - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

#End Region

#Region "Methods"   '*******************************************************************************************************

    Public Sub Add(ByVal CItem As CallItem)
        Dim TheKey As String = CItem.customerID
        ' A second item with an existing customerID makes Collection.Add throw, and since there is
        ' no Try here, the exception reaches the caller.
        _items.Add(CItem, TheKey)
    End Sub

#End Region

End Class
#End Region         '**********************************************************************************************************
