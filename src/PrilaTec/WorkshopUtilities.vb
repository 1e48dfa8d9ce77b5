''' <summary>
''' Two plain data holders for workshop scheduling: one for an appointment's times, job, customer,
''' status, vehicle and requests, and one for a job's identifiers, technician, appointment window
''' and job time.
''' </summary>
Public Class WorkshopControllerAppointment

    Property StartTime As Date
    Property EndTime As Date
    Property JobNo As String
    Property Customer As String
    Property JobStatus As String
    Property VehicleReg As String
    ''' <summary>
    ''' Not initialised, so it is Nothing until a list is assigned.
    ''' </summary>
    Property JobRequests As List(Of String)

End Class

Public Class WorkshopControllerJob

    Public Property JobNo As String

    Public Property CustomerId As String

    Public Property Technician As String

    Public Property AppointmentStart As DateTime

    Public Property AppointmentEnd As DateTime

    Public Property JobTime As Double

    ''' <summary>
    ''' Leaves both appointment times at DateTime.MinValue and the strings at Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(job As String)

        JobNo = job
        AppointmentStart = DateTime.Now
        ' DateTime.Now is read again here, so the window is one hour plus the tiny gap between the
        ' two reads.
        AppointmentEnd = DateTime.Now.AddHours(1)

    End Sub

End Class
