''' <summary>
''' Holds an Easter Sunday parsed from a delimited string and derives the nearby holidays from it.
''' The constructor takes the second field after splitting on clsDmsData.AM and reads it as day,
''' then month, then year, separated by slashes. Monday adds one day to it and GoodFriday subtracts
''' two.
''' </summary>
Public Class EasterInfo

    Private _sunday As Date

    Public Sub New(ByVal Data As String)
        Try
            Dim StrEaster As String = Data.Split(CChar(clsDmsData.AM))(1)
            Dim sDay As String = StrEaster.Split("/"c)(0)
            Dim sMonth As String = StrEaster.Split("/"c)(1)
            Dim sYear As String = StrEaster.Split("/"c)(2)
            Dim nDay As Integer = System.Int32.Parse(sDay)
            Dim nMonth As Integer = System.Int32.Parse(sMonth)
            Dim nYear As Integer = System.Int32.Parse(sYear)
            ' If any split or parse fails, the error is caught and _sunday keeps Date's default
            ' value, which every property then builds on.
            _sunday = New Date(nYear, nMonth, nDay)

        Catch Ex As Exception
            LogError("clsDmsData_New - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub LogError(ByVal Err As String)

    End Sub
    Public ReadOnly Property Sunday() As Date
        Get
            Return _sunday
        End Get
    End Property

    Public ReadOnly Property Monday() As Date
        Get
            Return _sunday.AddDays(1)
        End Get
    End Property

    Public ReadOnly Property GoodFriday() As Date
        Get
            Return _sunday.AddDays(-2)
        End Get
    End Property

End Class
