' Holds one technician's identity, current job and clock state as plain settable properties.
Imports TalvoTia.Extensions
Public Class Technician

    Public Property TechnicianNo As String
    Public Property TechnicianName As String
    Public Property CurrentJobNo As String
    Public Property CurrentJobStart As String
    Public Property NonProductiveStatus As String
    Public Property Absent As Boolean
    Public Property ClockedIn As Boolean
    Public Property JobStatus As Integer
    Public Property TimeText As String

    ''' <summary>
    ''' The Using block disposes the clock form as soon as its modal dialog closes.
    ''' </summary>
    Public Sub ShowClock()
        Using _form As New frmTechniciansClock
            _form.ShowDialog()
        End Using
    End Sub

End Class
