''' <summary>
''' A touch popup that lists the strings in Opts and reports which one the user picks. Load fills
''' the list while _loading suppresses selection handling. A tap raises TextSelected and then closes
''' the form. Escape raises Escaped and then closes it. Losing focus closes the form without either
''' event. Each close raises ClosingDown, and every handler logs its errors through WriteDiagnostics
''' instead of rethrowing them.
''' </summary>
Public Class frmVehicleGraphicsOptionsTablet
    Inherits TalvoTia.frmDmsBaseTouch

#Region "Events"
    Public Event TextSelected(Text As String)
    Public Event ClosingDown()

    Public Event Escaped()
#End Region

#Region "Declarations"
    ''' <summary>
    ''' Starts True so selection changes raised while Load fills the list are ignored; it is cleared
    ''' only at the end of Load, so if Load fails it stays True and taps never raise TextSelected.
    ''' </summary>
    Private _loading As Boolean = True

    ''' <summary>
    ''' Must be set before the form loads and hold at least one item; a null array throws
    ''' in Load, and the error is only logged.
    ''' </summary>
    Public Opts As String()

#End Region


#Region "Constructor"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        dms = New DorleVo.clsDmsData
        dmsuser = New DmsObjects.User(False)
    End Sub
#End Region

    Private Sub lbOptions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbOptions.SelectedIndexChanged
        Try
            If _loading Then
                Exit Sub
            End If

            ' Raised before Close, so a listener receives TextSelected ahead of ClosingDown; an
            ' index of -1 makes the indexer throw, which is only logged.
            RaiseEvent TextSelected(CStr(Me.lbOptions.Items(Me.lbOptions.SelectedIndex)))

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            _loading = True

            Me.lbOptions.Items.Clear()

            For Each Opt As String In Me.Opts
                Me.lbOptions.Items.Add(Opt)
            Next

            ' No item starts selected, so a tap on any option, the first included, raises
            ' SelectedIndexChanged.
            Me.lbOptions.SelectedIndex = -1

            ' The list needs focus so Escape reaches lbOptions_KeyDown and a tap elsewhere fires
            ' the LostFocus handlers that close the form.
            Me.lbOptions.Focus()

            _loading = False

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_Closed(sender As Object, e As EventArgs) Handles Me.Closed
    End Sub

    ''' <summary>
    ''' The event argument is never cancelled, so every close goes through and raises ClosingDown
    ''' exactly here.
    ''' </summary>
    Private Sub frmCustomerVehicleGraphicsOptions_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            RaiseEvent ClosingDown()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lbOptions_LostFocus(sender As Object, e As EventArgs) Handles lbOptions.LostFocus
        Try
            ' A dismissal by focus loss raises neither TextSelected nor Escaped, so a listener
            ' sees only ClosingDown.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_LostFocus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_LostFocus(sender As Object, e As EventArgs) Handles MyBase.LostFocus
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_LostFocus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lbOptions_KeyDown(sender As Object, e As KeyEventArgs) Handles lbOptions.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                ' Order is Escaped, then ClosingDown from the Closing handler.
                RaiseEvent Escaped()
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_KeyDown - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
