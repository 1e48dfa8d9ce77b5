' Each extension method passes its call straight on to the matching indexed property of a
' DmsTable, DmsTableTabletTablet or DmsReport and adds no checks of its own. Any handling of a bad
' row or column is therefore left to those properties. Getters return the property's value
' unchanged. Setters take the new value as their last argument, after the indexes.
Imports System.Runtime.CompilerServices

''' <summary>
''' The get_/set_ accessor calls (and other names) the callers use on DmsTable's and DmsReport's
''' indexed properties. Visual Basic does not let code call a property's accessors by name, so
''' these hand each call on to the property.
''' </summary>
Public Module DmsGridAccessors

    ''' <summary>
    ''' Offset defaults to 1, so get_data(r, c) reads data(r, c, 1). set_data below has no default,
    ''' so its callers must always pass the offset.
    ''' </summary>
    <Extension()>
    Public Function get_data(tbl As DmsTable, rowno As Integer, colno As Integer, Optional offset As Integer = 1) As String
        Return tbl.data(rowno, colno, offset)
    End Function

    <Extension()>
    Public Sub set_data(tbl As DmsTable, rowno As Integer, colno As Integer, offset As Integer, value As String)
        tbl.data(rowno, colno, offset) = value
    End Sub

    <Extension()>
    Public Sub set_ColHeaderDesc(tbl As DmsTable, ColNo As Integer, value As String)
        tbl.ColHeaderDesc(ColNo) = value
    End Sub

    <Extension()>
    Public Sub set_ColWidth(tbl As DmsTable, ColNo As Integer, value As Integer)
        tbl.ColWidth(ColNo) = value
    End Sub

    <Extension()>
    Public Sub set_ColJustification(tbl As DmsTable, ColNo As Integer, value As HorizontalAlignment)
        tbl.ColJustification(ColNo) = value
    End Sub

    ''' <summary>
    ''' rowno is passed on as an Object without conversion, so RowChecked decides which kinds of row
    ''' key it accepts.
    ''' </summary>
    <Extension()>
    Public Function get_RowChecked(tbl As DmsTable, rowno As Object) As Boolean
        Return tbl.RowChecked(rowno)
    End Function

    <Extension()>
    Public Sub set_RowChecked(tbl As DmsTable, rowno As Object, value As Boolean)
        tbl.RowChecked(rowno) = value
    End Sub

    ''' <summary>
    ''' The tablet grid gets only these three column setters. This module gives it no data or
    ''' RowChecked forwarders.
    ''' </summary>
    <Extension()>
    Public Sub set_ColHeaderDesc(tbl As DmsTableTabletTablet, ColNo As Integer, value As String)
        tbl.ColHeaderDesc(ColNo) = value
    End Sub

    <Extension()>
    Public Sub set_ColWidth(tbl As DmsTableTabletTablet, ColNo As Integer, value As Integer)
        tbl.ColWidth(ColNo) = value
    End Sub

    <Extension()>
    Public Sub set_ColJustification(tbl As DmsTableTabletTablet, ColNo As Integer, value As HorizontalAlignment)
        tbl.ColJustification(ColNo) = value
    End Sub

    <Extension()>
    Public Function get_Item(rpt As DmsReport, RowNo As Integer, ColNo As Integer) As String
        Return rpt.Item(RowNo, ColNo)
    End Function

    ''' <summary>
    ''' Overload resolution picks this version for a String column name and the one above for an
    ''' Integer column number.
    ''' </summary>
    <Extension()>
    Public Function get_Item(rpt As DmsReport, RowNo As Integer, ColName As String) As String
        Return rpt.Item(RowNo, ColName)
    End Function

    ' cell and item_value: other names callers use for Item(RowNo, ColNo).
    <Extension()>
    Public Function cell(rpt As DmsReport, RowNo As Integer, ColNo As Integer) As String
        Return rpt.Item(RowNo, ColNo)
    End Function

    <Extension()>
    Public Function item_value(rpt As DmsReport, RowNo As Integer, ColNo As Integer) As String
        Return rpt.Item(RowNo, ColNo)
    End Function

End Module
