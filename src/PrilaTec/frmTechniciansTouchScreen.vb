' Embeds a frmTechniciansTouchScreen2 inside Panel1 as a child form and rebuilds it on load and on
' each Timer1 tick. The ValetersScreen flag is copied into the child's TechniciansScreen property
' at every rebuild. A tick is skipped while the child's NoClose flag is set.
Imports TalvoTia.frmDmsBase
Imports System.Windows.Forms

Public Class frmTechniciansTouchScreen
    Dim TouchScreen As PrilaTec.frmTechniciansTouchScreen2

    Private Sub frmTechniciansTouchScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub
    ''' <summary>
    ''' Only populate reads this flag, so a change takes effect on the hosted form at the next
    ''' rebuild, though the setter retitles the window at once.
    ''' </summary>
    Private _ValeterScreen As Boolean = False
    Public Property ValetersScreen() As Boolean
        Get
            Return _ValeterScreen
        End Get
        Set(ByVal Value As Boolean)
            _ValeterScreen = Value
            If Value Then
                Me.Text = "Valeters Touch Screen"
            Else
                Me.Text = "Technicians Touch Screen"
            End If

        End Set
    End Property

    ''' <summary>
    ''' The previous child is closed and disposed before a new one is made, so repeated refreshes do
    ''' not leave old forms inside the panel.
    ''' </summary>
    Private Sub populate()
        Try
            If TouchScreen IsNot Nothing Then
                TouchScreen.Close()
                TouchScreen.Dispose()
            End If
            TouchScreen = New PrilaTec.frmTechniciansTouchScreen2
            TouchScreen.TechniciansScreen = _ValeterScreen
            ' A Form must have TopLevel set to False before Windows Forms lets it be added to
            ' another control's collection.
            TouchScreen.TopLevel = False
            Panel1.Controls.Clear()
            Panel1.Controls.Add(TouchScreen)
            TouchScreen.WindowState = FormWindowState.Normal
            TouchScreen.WindowState = FormWindowState.Maximized
            TouchScreen.Show()

            TouchScreen.populatescreen()
            ' Tick stops the timer before calling populate, and populate restarts it here, so a
            ' slow rebuild cannot overlap the next tick.
            Timer1.Enabled = True
            Timer1.Start()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansTouchScreen.vb_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' NoClose is true while a dialog opened from a tile is showing. Exiting here leaves
            ' the timer running, so the rebuild is retried on a later tick.
            If TouchScreen.NoClose Then Exit Sub
            Timer1.Stop()
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansTouchScreen.vb_Timer1_Tick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
