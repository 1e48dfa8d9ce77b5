' A panel that stacks controls vertically below its title label, such as the job cards above. _Top
' holds the next free y position and starts just under lblStatus. The constructor and Reset set it
' there, and AddControl places each control at it and then moves it down. The panel only grows to
' fit and never shrinks.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class tCardPanel


    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub


    Public Sub New(ByVal Description As String, ByVal PanelType As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.PanelDescription = Description
        Me.PanelType = PanelType

        ' Leaves a 5-pixel gap below the title label for the first stacked control.
        Me._Top = lblStatus.Top + lblStatus.Height + 5

    End Sub

    Private _PanelDescription As String


    Public Property PanelDescription() As String
        Get
            Return _PanelDescription
        End Get
        Set(ByVal Value As String)
            _PanelDescription = Value
            Me.lblStatus.Text = Value
        End Set
    End Property


    Private _PanelType As String
    Public Property PanelType() As String
        Get
            Return _PanelType
        End Get
        Set(ByVal Value As String)
            _PanelType = Value
        End Set
    End Property


    Dim _Top As Integer
    Public Sub AddControl(ByVal Ctl As Control)
        Try
            Me.Controls.Add(Ctl)
            Ctl.Top = _Top
            ' For example, a label at top 0 with height 20 gives a start of 25. A 40-pixel card is
            ' then placed at 25, and the next slot is 70.
            _Top = _Top + Ctl.Height + 5
            ' Each control is stretched to the panel width less 5 pixels.
            Ctl.Width = Me.Width - 5
            If _Top > Me.Height Then
                Me.Height = _Top
            End If
        Catch ex As Exception
            WriteDiagnostics("tCardPanel.vb_AddControl - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub Reset()
        Try
            _Top = lblStatus.Top + lblStatus.Height + 5
            ' Clear also removes the title label, so it is added back alone and the stack restarts
            ' under it.
            Me.Controls.Clear()


            Me.Controls.Add(lblStatus)
        Catch ex As Exception
            WriteDiagnostics("tCardPanel.vb_Reset - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tCardPanel_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub
End Class
