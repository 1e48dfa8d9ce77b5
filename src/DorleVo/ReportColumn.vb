''' <summary>
''' How one column of a DmsReport is shown, read from the column's type code (see
''' DmsReport.SetColumnTypes): display type, sort, totals, hidden, multi-line and editable.
''' </summary>
Public Class ReportColumn

    Public Enum DisplayType
        StringValue
        DecimalValue
        Currency
        ShortDate
        DateTime
        FullDate
        Bool
        Lookup
        Pill
        ComboBox
    End Enum

    Public Enum SortType
        None
        Ascending
        Descending
    End Enum

    Public Enum Total
        Sum
        Average
        Count
        Min
        Max
    End Enum

    Public Property Name As String
    Public Property DisplayTy As DisplayType = DisplayType.StringValue
    Public Property Hidden As Boolean
    Public Property MultiLine As Boolean
    Public Property AllowEdit As Boolean
    Public Property Sorted As Boolean
    Public Property Sort As SortType = SortType.None
    Public Property IsTotal As Boolean
    Public Property TotalType As Total

    ''' <summary>The grid column's caption, which is the column name the report sent.</summary>
    Public ReadOnly Property ColumnCaption As String
        Get
            Return Name
        End Get
    End Property

End Class

''' <summary>Column types DmsReportBuilder writes into row 2 of a report record.</summary>
Public Enum ReportColumnType
    Str
    Dec
    SumTotal
End Enum
