''' <summary>
''' Shows one technician as a Windows Forms tile whose labels and background colour reflect that
''' technician's job state. Every property setter except TechnicianNo stores its value and then
''' calls updateData, which rebuilds the whole display from all the fields. Callers can therefore
''' set properties in any order, and the last set wins. Intermediate combinations are briefly
''' rendered along the way. The Paint handler draws a border, and clicks on the tile or its text
''' fields raise TechnicianSelected with the tile itself.
''' </summary>
Public Class TechnicianObj

    Private _TechnicianNo As String
    Private _TechnicianName As String
    Private _CurrentJobNo As String
    Private _JobStart As String
    Private _NonProductiveStatus As String
    Private _absent As Boolean
    Private _ClockedIn As Boolean
    Private _JobStatus As Integer
    ''' <summary>
    ''' Displayed only while a current job number is set.
    ''' </summary>
    Private _TimeText As String


    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ''' <summary>
    ''' The setter does not refresh the display, because updateData never shows the number.
    ''' </summary>
    Public Property TechnicianNo() As String
        Get
            Return _TechnicianNo
        End Get
        Set(value As String)
            _TechnicianNo = value
        End Set
    End Property
    Public Property TechnicianName() As String
        Get
            Return _TechnicianName
        End Get
        Set(value As String)
            _TechnicianName = value
            updateData()
        End Set
    End Property
    ''' <summary>
    ''' Whether this is empty decides which of updateData's two layouts is used.
    ''' </summary>
    Public Property CurrentJobNo() As String
        Get
            Return _CurrentJobNo
        End Get
        Set(value As String)
            _CurrentJobNo = value
            updateData()
        End Set
    End Property
    ''' <summary>
    ''' Free text that is shown after the job number and never parsed.
    ''' </summary>
    Public Property CurrentJobStart() As String
        Get
            Return _JobStart
        End Get
        Set(value As String)
            _JobStart = value
            updateData()
        End Set
    End Property
    Public Property NonProductiveStatus() As String
        Get
            Return _NonProductiveStatus
        End Get
        Set(value As String)
            _NonProductiveStatus = value
            updateData()
        End Set
    End Property
    Public Property Absent() As Boolean
        Get
            Return _absent
        End Get
        Set(value As Boolean)
            _absent = value
            updateData()
        End Set
    End Property
    Public Property ClockedIn() As Boolean
        Get
            Return _ClockedIn
        End Get
        Set(value As Boolean)
            _ClockedIn = value
            updateData()
        End Set
    End Property

    ''' <summary>
    ''' This value only affects the background while a job is current: 1 gives yellow, 2 gives misty
    ''' rose, and any other value, including the default 0, gives light green.
    ''' </summary>
    Public Property JobStatus As Integer
        Get
            Return _JobStatus
        End Get
        Set(value As Integer)
            _JobStatus = value
            updateData()
        End Set
    End Property

    Public Property TimeText() As String
        Get
            Return _TimeText
        End Get
        Set(value As String)
            _TimeText = value
            updateData()
        End Set
    End Property


    ''' <summary>
    ''' For example, CurrentJobNo "J12" with JobStart "08:30" produces "Job : J12, Started : 08:30".
    ''' </summary>
    Private Sub updateData()
        Try
            txtTechniciansName.Text = _TechnicianName
            ' In Visual Basic, Nothing compares equal to "", so an unset job number also takes the
            ' no-job branch.
            If _CurrentJobNo <> "" Then
                txtCurrentJob.Text = "Job : " & _CurrentJobNo & ", Started : " & _JobStart
                txtNonProductive.Text = ""
                txtCurrentJob.Visible = True
                txtNonProductive.Visible = False
                txtTime.Visible = True
                txtTime.Text = TimeText
                Select Case _JobStatus
                    Case 1
                        Me.BackColor = Color.Yellow
                    Case 2
                        Me.BackColor = Color.MistyRose
                    Case Else
                        Me.BackColor = Color.LightGreen
                End Select
            Else
                ' Absence only changes the colour when there is no job; a technician with a job
                ' keeps the job-status colour.
                If _absent Then Me.BackColor = Color.LightGray Else Me.BackColor = Color.LightSalmon
                txtCurrentJob.Text = ""
                txtCurrentJob.Visible = False
                txtNonProductive.Visible = True
                txtNonProductive.Text = _NonProductiveStatus
                txtTime.Visible = False
            End If
        Catch ex As Exception
            ' Any exception is caught here, so a property setter never throws to its caller.
            WriteDiagnostics("TechnicianObj.vb_updateData - Error: " & ex.Message)
        End Try
    End Sub


    Public Event TechnicianSelected(ByVal Technician As TechnicianObj)

    Private Sub txtCurrentJob_Click(sender As Object, e As EventArgs) Handles txtCurrentJob.Click

    End Sub

    Private Sub TechnicianObj_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Try
            ' Subtracting 1 keeps the right and bottom edges inside the control, because
            ' DrawRectangle covers width plus one pixels.
            e.Graphics.DrawRectangle(Pens.DarkBlue, 0, 0, Me.Width - 1, Me.Height - 1)

        Catch ex As Exception
            WriteDiagnostics("TechnicianObj.vb_TechnicianObj_Paint - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Because this handles the background and all three text fields, a click anywhere on the tile
    ''' selects the technician.
    ''' </summary>
    Private Sub TechnicianObj_Click(sender As Object, e As EventArgs) Handles MyBase.Click, txtTechniciansName.Click, txtCurrentJob.Click, txtNonProductive.Click
        Try
            RaiseEvent TechnicianSelected(Me)
        Catch ex As Exception
            WriteDiagnostics("TechnicianObj.vb_TechnicianObj_Click - Error: " & ex.Message)
        End Try

    End Sub

End Class
