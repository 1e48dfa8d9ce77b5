''' <summary>
''' Holds one appointment, either by job number alone or by date, time and bay parsed from text, and
''' returns the date and time as short strings in the current culture.
''' </summary>
Public Class CustomerAppointmentInformation
    Private _date As DateTime
    Private ReadOnly _bay As String
    Private _AppointmentNumber As String

    Public Property AppointmentNumber As String
        Get
            Return _AppointmentNumber
        End Get
        Set(Value As String)
            _AppointmentNumber = Value
        End Set
    End Property

    Public ReadOnly Property DateOfAppointment As String
        Get
            Return _date.ToShortDateString()
        End Get
    End Property

    Public ReadOnly Property TimeOfAppointment
        Get
            Return _date.ToShortTimeString()
        End Get
    End Property

    Public ReadOnly Property Bay As String
        Get
            Return _bay
        End Get
    End Property

    ''' <summary>
    ''' Sets only the number, so _date keeps DateTime's default value and _bay stays Nothing.
    ''' </summary>
    Public Sub New(JobNo As String)
        AppointmentNumber = JobNo
    End Sub

    Public Sub New(DateOf As String, TimeOf As String, Bay As String)
        ' Date text must be day, month and year in that order, separated by backslashes.
        Dim Dates As String() = DateOf.Split("\"c)
        ' Time text such as "14:30" gives hour 14 and minute 30.
        Dim Times As String() = TimeOf.Split(":"c)

        _bay = Bay

        Dim iDay As Integer = Integer.Parse(Dates(0))
        Dim iMonth As Integer = Integer.Parse(Dates(1))
        Dim iYear As Integer = Integer.Parse(Dates(2))

        Dim iHour As Integer = Integer.Parse(Times(0))
        Dim iMin As Integer = Integer.Parse(Times(1))
        ' Seconds are always zero, and out-of-range parts make this constructor throw.
        _date = New DateTime(iYear, iMonth, iDay, iHour, iMin, 0)
    End Sub

End Class
