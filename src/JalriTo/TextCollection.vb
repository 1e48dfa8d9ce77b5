' Stores TextItem objects in a Visual Basic Collection keyed by their customerID, for lookup by
' 1-based position or by customer.
Option Explicit On
Option Strict On
Imports DorleVo


#Region "TextCollection Class"      '**********************************************************************************************************************
Public Class TextCollection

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
        ' Starts a fresh collection rather than removing items one by one.
        _items = New Collection()
    End Sub

    Public Function Item(ByVal IndexNo As Integer) As TextItem
        ' Unlike the string overload, there is no Try here, so a position outside 1 to itemCount
        ' raises the Collection's exception to the caller.
        Return CType(_items(IndexNo), TextItem)
    End Function

    Public Function Item(ByVal CustomerID As String) As TextItem
        Try
            ' Key lookup ignores case; an unknown ID is caught and gives Nothing.
            Return CType(_items(CustomerID), TextItem)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.Item - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Methods"   '*******************************************************************************************************

    Public Sub Add(ByVal TItem As TextItem)
        Try
            Dim TheKey As String = TItem.customerID
            ' A customerID already present makes Collection.Add throw; the exception is caught, so
            ' the new item is dropped and the first one kept.
            _items.Add(TItem, TheKey)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.Add - Error: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
#End Region         '**********************************************************************************************************
