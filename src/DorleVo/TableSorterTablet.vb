''' <summary>
''' Compares two ListViewItem rows by one column for ListView sorting, treating the column as
''' numbers, dates or text.
''' </summary>
Friend Class TableSorterTablet : Implements System.Collections.IComparer
    'Class to provide sorting for the ListView control.

    Private ColumnToSort As Integer
    Private OrderOfSort As SortOrder = SortOrder.Ascending
    Private ObjectCompare As System.Collections.CaseInsensitiveComparer
    ''' <summary>
    ''' Starts as _Default so the first Compare call detects the type; the detected type is then
    ''' kept for every later pair until a conversion fails.
    ''' </summary>
    Private m_SortType As TypeofSort = TypeofSort._Default
    Private DefaultSort As Boolean = True

    'Objects of Listview Items
    Private listviewX As System.Windows.Forms.ListViewItem
    Private listviewY As System.Windows.Forms.ListViewItem

    ''' <summary>
    ''' Order is reset to None here after its field default of Ascending, so Compare returns 0 for
    ''' every pair until Order is set.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Initialize the column to '0' (First Column).
        ColumnToSort = 0

        'Initialize the sort order to 'none'.
        OrderOfSort = SortOrder.None

        'Initialize the CaseInsensitiveComparer object.
        ObjectCompare = New System.Collections.CaseInsensitiveComparer()
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
    'Method to compare 2 listview item objects and sort them
        Try
            'objects of Listview Items
            listviewX = CType(x, System.Windows.Forms.ListViewItem)
            listviewY = CType(y, System.Windows.Forms.ListViewItem)

            Dim iCompare As Integer
            Dim listviewXSubItemText As String
            Dim listviewYSubItemText As String

            'if Column To Sort is 0 then first column will be sorted based on tag property
            If ColumnToSort = 0 Then
                ' The first column is compared by each row's Tag, not its shown text.
                listviewXSubItemText = CType(listviewX.Tag, String)
                listviewYSubItemText = CType(listviewY.Tag, String)

            Else ' else Sorting will be done based on the column clicked
                ' An out-of-range column index for either row is caught below, logged and counted
                ' as equal.
                listviewXSubItemText = listviewX.SubItems(ColumnToSort).Text
                listviewYSubItemText = listviewY.SubItems(ColumnToSort).Text

            End If

            ' set the sort type for the first time.
            If m_SortType = TypeofSort._Default Then
                SetSortType(listviewXSubItemText, listviewYSubItemText)
            End If
            'NOTE: in the compare method calling ObjectCompare.Compare
            'doesn't yield the right result type we must compare manually
            'based on sort type.
            Do
                ' The loop repeats only after a failed conversion has re-detected the type from
                ' this pair.
                Select Case m_SortType
                    Case TypeofSort.Number

                        Try
                            ' Values compare as Decimal, so "9" sorts before "10", unlike text
                            ' order. Equal values give 0.
                            iCompare = Decimal.Compare(CDec(listviewXSubItemText), CDec(listviewYSubItemText))
                            Exit Do
                        Catch
                            ' A value that is not numeric, such as "12" against "n/a", switches
                            ' the type to Text for this and later pairs, as does one too large
                            ' for Decimal.
                            SetSortType(listviewXSubItemText, listviewYSubItemText)
                            If m_SortType = TypeofSort.Number Then m_SortType = TypeofSort.Text
                        End Try

                    Case TypeofSort.Date_

                        Try
                            ' DateTime.Parse uses the current culture; in a pair that fails to
                            ' parse, a value that parses sorts first, and two that do not compare
                            ' as text. The Date type is kept.
                            iCompare = DateTime.Compare(DateTime.Parse(listviewXSubItemText), DateTime.Parse(listviewYSubItemText))
                        Catch
                            iCompare = TableSorter.CompareUnparsedDates(listviewXSubItemText, listviewYSubItemText, ObjectCompare)
                        End Try
                        Exit Do

                    Case Else

                        Try
                            ' Case-insensitive under the current culture, so "Report" and "report"
                            ' compare as equal.
                            iCompare = ObjectCompare.Compare(listviewXSubItemText, listviewYSubItemText)
                            Exit Do
                        Catch
                            SetSortType(listviewXSubItemText, listviewYSubItemText)
                        End Try

                End Select
            Loop
            'Check if the sort order is Ascending.
            If OrderOfSort = SortOrder.Ascending Then
                'Ascending sort is selected, return normal result of compare
                'operation.
                Return iCompare

                'Check if the sort order is Descending.
            ElseIf OrderOfSort = SortOrder.Descending Then
                'Descending sort is selected, return negative result of compare
                'operation.
                Return (-iCompare)

            Else
                'Return '0' to indicate they are equal.
                Return 0
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_Compare - Error: " & ex.Message)
            ' Any failure counts the pair as equal so the sort carries on.
            Return 0
        End Try
    End Function

    Private Sub SetSortType(ByVal tmpx As String, ByVal tmpy As String)
        Try
            'Check those two strings are they really double
            If IsNumeric(tmpx) And IsNumeric(tmpy) Then
                m_SortType = TypeofSort.Number
                'Check those two strings are they really dates
            ElseIf IsDate(tmpx) And IsDate(tmpy) Then
                m_SortType = TypeofSort.Date_
                'By default	typeof sort as string
            Else
                m_SortType = TypeofSort.Text
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsTableTablet_SetSortType - Error: " & ex.Message)
        End Try
    End Sub

    'Property to set or get the numeric value of the column to sort.
    Public Property SortColumn() As Integer
        Get
            Try
                Return ColumnToSort
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_SortColumn - Error: " & ex.Message)
                Return 0
            End Try
        End Get
        Set(ByVal Value As Integer)
            Try
                ' A type detected for an earlier column stays in force unless SortType is set back
                ' to _Default.
                ColumnToSort = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_SortColumn - Error: " & ex.Message)
            End Try
        End Set
    End Property

    'Property to set or get the order of sort.
    Public Property Order() As SortOrder
        Get
            Try
                Return OrderOfSort
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_Order - Error: " & ex.Message)
                Return SortOrder.None
            End Try
        End Get
        Set(ByVal Value As SortOrder)
            Try
                OrderOfSort = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_Order - Error: " & ex.Message)
            End Try
        End Set
    End Property

    'Property to indicate the sort type.
    'Can cause Slow down of sorting if set by user with large datasets
    Public Property SortType() As TypeofSort
        Get
            Try
                Return m_SortType
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_SortType - Error: " & ex.Message)
                Return TypeofSort._Default
            End Try
        End Get
        Set(ByVal Value As TypeofSort)
            Try
                ' Setting a type skips detection; setting _Default makes the next Compare detect
                ' again.
                m_SortType = Value
            Catch ex As Exception
                clsDmsData.LogError("DmsTableTablet_SortType - Error: " & ex.Message)
            End Try
        End Set
    End Property

    'Need to default sort to fix unrequired sorting caused by 
    'user on post-sorted columns after a 'Default' was carried out
    Public Enum TypeofSort
        _Default = 0
        Text = 1
        Date_ = 2
        Time_ = 3
        Number = 4
    End Enum

End Class
