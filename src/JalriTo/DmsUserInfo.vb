' Holds one user's session details: name, machine, and the date and time they entered the program.
' Date and time are kept in server internal form and only converted when read, through
' clsDmsData.Oconv. DmsOtherUsers accepts parallel arrays of the same details but keeps none of
' them.
Imports DorleVo

Public Class DmsUserInfo

    Private _name As String
    Private _machine As String
    Private _dateon As String
    Private _timeon As String
    Private _dms As New clsDmsData

#Region " Component Support "
    Private Const _CLSID As String = "JalriTo.DmsUserInfo"

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub
#End Region


    Public Sub New(ByVal Uname As String, ByVal MachineName As String, ByVal DateOn As String, ByVal TimeOn As String)
        MyBase.New()
        _dateon = DateOn
        _machine = MachineName
        _name = Uname
        _timeon = TimeOn
    End Sub

#Region " Properties "
    Public ReadOnly Property Username() As String
        Get
            Return _name
        End Get
    End Property

    Public ReadOnly Property MachineName() As String
        Get
            Return _machine
        End Get
    End Property

    Public ReadOnly Property DateEnteredProgram() As String
        Get
            Try
                ' Oconv with "D4/" yields a slash-separated date, read here as day, month and
                ' four-digit year in that order. The rebuilt Date is then formatted with the
                ' current culture's short date pattern. Any conversion or parse error returns
                ' Nothing.
                Dim parts() As String = _dms.Oconv(_dateon, "D4/").Split("/"c)
                Dim y As Integer = Integer.Parse(parts(2))
                Dim m As Integer = Integer.Parse(parts(1))
                Dim d As Integer = Integer.Parse(parts(0))
                Dim result As Date = New Date(y, m, d, 0, 0, 0)
                Return result.ToShortDateString
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsMimeto.DateEnteredProgram - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property TimeEnteredProgram() As String
        Get
            ' "MTS" converts the internal time to a time string. There is no error handling here,
            ' so a failure from Oconv reaches the caller.
            Return _dms.Oconv(_timeon, "MTS")
        End Get
    End Property
#End Region
End Class

Public Class DmsOtherUsers
    Public Sub New(ByVal Users() As String, ByVal Machines() As String, ByVal Dates() As String, ByVal Times() As String)

    End Sub
End Class
