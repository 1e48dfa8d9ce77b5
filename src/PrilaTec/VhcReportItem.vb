''' <summary>
''' Plain holder for one health check report row. Setters store values as given, with no trimming,
''' validation or null checks, so unset strings read back as Nothing.
''' </summary>
Public Class VhcReportItem

    Private _JobNumber As String

    ''' <summary>
    ''' Gets or sets the JobNumber
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property JobNumber As String
        Get
            Return _JobNumber
        End Get
        Set(ByVal value As String)
            _JobNumber = value
        End Set
    End Property

    Private _CustomerName As String

    ''' <summary>
    ''' Gets or sets the CustomerName
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property CustomerName As String
        Get
            Return _CustomerName
        End Get
        Set(ByVal value As String)
            _CustomerName = value
        End Set
    End Property

    Private _RegNo As String

    ''' <summary>
    ''' Gets or sets the RegNo
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property RegNo As String
        Get
            Return _RegNo
        End Get
        Set(ByVal value As String)
            _RegNo = value
        End Set
    End Property

    Private _Model As String

    ''' <summary>
    ''' Gets or sets the Model
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property Model As String
        Get
            Return _Model
        End Get
        Set(ByVal value As String)
            _Model = value
        End Set
    End Property

    ''' <summary>
    ''' The appointment date is kept as text, so sorting or comparing compares strings, not dates.
    ''' Any parsing is up to the caller.
    ''' </summary>
    Private _AppointmentDate As String

    ''' <summary>
    ''' Gets or sets the AppointmentDate
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property AppointmentDate As String
        Get
            Return _AppointmentDate
        End Get
        Set(ByVal value As String)
            _AppointmentDate = value
        End Set
    End Property

    ''' <summary>
    ''' Until set, Status holds the VhcStatus member whose value is zero.
    ''' </summary>
    Private _Status As VhcStatus

    ''' <summary>
    ''' Gets or sets the Status
    ''' </summary>
    ''' <value>VhcStatus</value>
    ''' <returns>VhcStatus</returns>
    Public Property Status As VhcStatus
        Get
            Return _Status
        End Get
        Set(ByVal value As VhcStatus)
            _Status = value
        End Set
    End Property

    ''' <summary>
    ''' Colour status is free text separate from Status, and nothing here keeps the two consistent.
    ''' </summary>
    Private _VhcColourStatus As String

    ''' <summary>
    ''' Gets or sets the VhcColourStatus
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property VhcColourStatus As String
        Get
            Return _VhcColourStatus
        End Get
        Set(ByVal value As String)
            _VhcColourStatus = value
        End Set
    End Property

End Class
