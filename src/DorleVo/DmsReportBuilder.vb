''' <summary>
''' Builds a report as one DMS record, writing column names to attribute 1, type codes to attribute
''' 2 and each data row from attribute 3 on, then turns the record into a DataView.
''' </summary>
Public Class DmsReportBuilder
    Private ReadOnly _dms As New clsDmsData
    Private _colCount = 1
    Private _rowCount = 3

    Public Sub New()
        _dms.CreateRecordOnly("Report")
    End Sub

    Public Function AddColumn(name As String, colType As ReportColumnType) As DmsReportBuilder
        Dim colBuilder = New ReportColumnBuilder().WithName(name).WithType(colType)
        Me.AddColumn(colBuilder)
        Return Me
    End Function

    Private Sub AddColumn(col As ReportColumnBuilder)
        ' Column n sits at value position n in both header attributes, counting from 1.
        _dms.data("Report", 1, _colCount, 0) = col.ColumnName
        _dms.data("Report", 2, _colCount, 0) = col.ColumnType
        _colCount += 1
    End Sub

    Public Function AddRow(rowData As String()) As DmsReportBuilder
        Dim col As Integer = 1
        ' Cells fill value positions from 1 with no check against the number of columns added.
        For Each row In rowData
            _dms.data("Report", _rowCount, col, 0) = row
            col += 1
        Next
        _rowCount += 1
        Return Me
    End Function

    Public Function Build() As DataView
        Return _dms.GetDataSet(_dms.Record("Report")).Tables(0).DefaultView
    End Function

End Class
