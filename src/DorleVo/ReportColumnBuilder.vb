''' <summary>
''' Collects a column name and a type code for DmsReportBuilder, which writes ColumnName and
''' ColumnType into the report's header attributes.
''' </summary>
Public Class ReportColumnBuilder
    Public ColumnName As String
    Public ColumnType As String

    Private _colName As String
    Private _colType As ReportColumnType

    Public Sub New()

    End Sub

    Public Function WithName(name As String) As ReportColumnBuilder
        ColumnName = name
        Return Me
    End Function

    Public Function WithType(colType As ReportColumnType) As ReportColumnBuilder

        ' Dec maps to D, SumTotal to TR and Str to an empty string; any other value leaves
        ' ColumnType as it was, Nothing on a new builder.
        Select Case colType
            Case ReportColumnType.Dec
                ColumnType = "D"
            Case ReportColumnType.Str
                ColumnType = ""
            Case ReportColumnType.SumTotal
                ColumnType = "TR"
        End Select

        Return Me
    End Function


End Class
