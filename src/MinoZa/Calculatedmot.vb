''' <summary>
''' Holds the outcome of an MOT check as four values that are each set separately. Nothing here
''' derives one value from another, so callers must keep them consistent.
''' </summary>
Public Class Calculatedmot
    Private _ValidMot As Boolean
    Private _MotDateString As String
    Private _PassedAnMot As Boolean
    Private _MotDaysLeft As String

    Public Property ValidMot As Boolean
        Get
            Return _ValidMot
        End Get
        Set(value As Boolean)
            _ValidMot = value
        End Set
    End Property

    Public Property MotDateString As String
        Get
            Return _MotDateString
        End Get
        Set(value As String)
            _MotDateString = value
        End Set
    End Property

    Public Property PassedAnMot As Boolean
        Get
            Return _PassedAnMot
        End Get
        Set(value As Boolean)
            _PassedAnMot = value
        End Set
    End Property

    ''' <summary>
    ''' This is a string like MotDateString, so any text, numeric or not, is stored unchecked.
    ''' </summary>
    Public Property MotDaysLeft As String
        Get
            Return _MotDaysLeft
        End Get
        Set(value As String)
            _MotDaysLeft = value
        End Set
    End Property
End Class
