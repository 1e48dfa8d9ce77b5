Imports PrideRel

''' <summary>
''' A record held by clsDmsData, seen through its text: assigning clsDmsData.record(name) gives a
''' DmsRecord on that same record, so setting StringVal changes the record itself.
''' </summary>
Public Class DmsRecord
    Private ReadOnly _record As DynamicArray

    Public Sub New(ByVal record As DynamicArray)
        _record = record
    End Sub

    Public Property StringVal() As String
        Get
            Return _record.StringVal
        End Get
        Set(ByVal value As String)
            _record.StringVal = value
        End Set
    End Property

    Public Shared Widening Operator CType(ByVal record As DynamicArray) As DmsRecord
        Return If(record Is Nothing, Nothing, New DmsRecord(record))
    End Operator
End Class
