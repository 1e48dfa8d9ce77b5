#Region "Imports"

Imports System.Windows.Forms
Imports System.Collections

#End Region

''' <summary>
''' Orders ListViewItems by one column. When SortType is _Default it picks number, date or text
''' comparison from the values it sees.
''' </summary>
Class TableSorter
    Implements IComparer

#Region "Variables"

    Private ColumnToSort As Integer
    Private OrderOfSort As SortOrder = SortOrder.Ascending
    Private ObjectCompare As CaseInsensitiveComparer
    Private m_SortType As TypeofSort = TypeofSort._Default
    Private DefaultSort As Boolean = True
    Private listviewX, listviewY As ListViewItem

#End Region

#Region "Public Enumerations"

    Public Enum TypeofSort
        _Default
        Text
        Date_
        Time_
        Number
    End Enum

#End Region

#Region "Objects"

    Public Sub New()

        ' Initialise the column to '0'.
        ColumnToSort = 0
        ' This replaces the Ascending initial value. Until Order is set, Compare returns 0 for
        ' every pair.
        OrderOfSort = SortOrder.None
        ObjectCompare = New CaseInsensitiveComparer()

    End Sub

#End Region

#Region "Functions"

#Region "Compare"

    ''' <summary>
    ''' Compare Function
    ''' </summary>
    ''' <param name="x"></param>
    ''' <param name="y"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare

        Try

            ' Cast the objects to be compared to ListViewItem objects
            listviewX = CType(x, ListViewItem)
            listviewY = CType(y, ListViewItem)

            Dim compareResult As Integer
            Dim tmpx As String
            Dim tmpy As String

            ' Column 0 compares each row's Tag as a string, not the text shown in the first
            ' column.
            If ColumnToSort = 0 Then
                tmpx = CStr(listviewX.Tag)
                tmpy = CStr(listviewY.Tag)
            Else
                ' A row with too few subitems throws here. The outer Catch then logs the error and
                ' the pair compares as equal.
                tmpx = listviewX.SubItems(ColumnToSort).Text
                tmpy = listviewY.SubItems(ColumnToSort).Text
            End If

            ' Automatically determine the type of sort to make based upon 
            ' the type of data
            If m_SortType = TypeofSort._Default Then
                ' The detected type is kept on the instance. It stays in force for later pairs and
                ' later sorts until SortType is set back to _Default.
                SetSortType(tmpx, tmpy)
            End If

            ' Retry with the newly determined sort type when a comparison fails
            Do

                Select Case m_SortType

                    Case TypeofSort.Number

                        ' Test for type of column to sort. If it is numeric, use a numeric 
                        ' comparison (string by default)
                        Try

                            ' Numeric order puts "2" before "10", where text order would not.
                            ' Equal values give 0.
                            compareResult = Decimal.Compare(CDec(tmpx), CDec(tmpy))
                            Exit Do

                        Catch

                            ' If a value fails to convert, the type is detected again from this
                            ' pair alone. The loop then retries with that type, or with text if
                            ' the values still look numeric.
                            SetSortType(tmpx, tmpy)
                            If m_SortType = TypeofSort.Number Then m_SortType = TypeofSort.Text

                        End Try

                    Case TypeofSort.Date_

                        Try

                            compareResult = DateTime.Compare(DateTime.Parse(tmpx), DateTime.Parse(tmpy))
                            Exit Do

                        Catch

                            ' If either date fails to parse, no new detection is made.
                            compareResult = CompareUnparsedDates(tmpx, tmpy, ObjectCompare)
                            Exit Do

                        End Try

                    Case Else

                        ' Do a string Comparison
                        Try

                            ' The comparison ignores case, so "abc" and "ABC" compare as 0.
                            compareResult = ObjectCompare.Compare(tmpx, tmpy)
                            Exit Do

                        Catch

                            SetSortType(tmpx, tmpy)

                        End Try

                End Select

            Loop

            ' Calculate correct return value based on object comparison
            If OrderOfSort = SortOrder.Ascending Then

                ' Ascending sort is selected, return normal result of compare operation
                Return compareResult

            ElseIf OrderOfSort = SortOrder.Descending Then

                ' Descending sort is selected, return negative result of compare operation
                Return (-compareResult)

            Else

                ' Return '0' to indicate they are equal
                Return 0

            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsTable_Compare - Error: " & ex.Message)
            ' In an Integer function Nothing is 0, so any failure makes the pair compare as equal.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Orders a pair in which a date failed to parse: a value that parses sorts before one that
    ''' does not, and two unparsed values compare as text.
    ''' </summary>
    Friend Shared Function CompareUnparsedDates(x As String, y As String, textCompare As IComparer) As Integer
        Dim dx, dy As DateTime
        Dim okx As Boolean = DateTime.TryParse(x, dx)
        Dim oky As Boolean = DateTime.TryParse(y, dy)
        If okx = oky Then Return textCompare.Compare(x, y)
        Return If(okx, -1, 1)
    End Function

    Private Sub SetSortType(tmpx As String, tmpy As String)
        Try
            ' If both values are numeric
            If IsNumeric(tmpx) And IsNumeric(tmpy) Then
                m_SortType = TypeofSort.Number
                ' If both values are Date/Time Values
            ElseIf IsDate(tmpx) And IsDate(tmpy) Then
                m_SortType = TypeofSort.Date_
                ' Use basic string compare
            Else
                m_SortType = TypeofSort.Text
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTable_SetSortType - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#End Region

#Region "Properties"

#Region "SortColumn"

    ''' <summary>
    ''' SortColumn
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SortColumn() As Integer
        Get
            Try
                Return ColumnToSort
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_SortColumn - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As Integer)
            Try
                ' Changing the column keeps any type already detected. Set SortType to _Default to
                ' detect again.
                ColumnToSort = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_SortColumn - Error: " & ex.Message)
            End Try
        End Set
    End Property

#End Region

#Region "Order"

    ''' <summary>
    ''' Order
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Order() As SortOrder
        Get
            Try
                Return OrderOfSort
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_Order - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As SortOrder)
            Try
                OrderOfSort = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_Order - Error: " & ex.Message)
            End Try
        End Set
    End Property

#End Region

#Region "SortType"

    ''' <summary>
    ''' SortType
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SortType() As TypeofSort
        Get
            Try
                Return m_SortType
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_SortType - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As TypeofSort)
            Try
                m_SortType = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTable_SortType - Error: " & ex.Message)
            End Try
        End Set
    End Property

#End Region

#End Region

End Class
