''' <summary>
''' A pop-up picker that shows the strings in Opts, one per row, and reports the user's choice to
''' its owner through events. The caller fills Opts and then shows the form. Load copies Opts into
''' the list box and clears _loading; after that, a selection raises TextSelected and closes the
''' form. Escape raises Escaped before closing, and a loss of focus closes it silently. Closing
''' raises ClosingDown whenever the form closes, and each handler logs its own exceptions rather
''' than rethrowing them.
''' </summary>
Public Class frmCustomerVehicleGraphicsOptions
    Inherits TalvoTia.frmDmsBase

    Public Event TextSelected(Text As String)
    Public Event ClosingDown()
    Public Event Escaped()

    ''' <summary>
    ''' Starts True, so nothing is reported before Load has run to its end.
    ''' </summary>
    Private _loading As Boolean = True
    Public Opts() As String

    Private Sub lbOptions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbOptions.SelectedIndexChanged
        Try
            ' A change made during Load is not a choice and is not reported.
            If _loading Then Exit Sub
            ' TextSelected is raised before Close, so the owner gets the choice before
            ' ClosingDown.
            RaiseEvent TextSelected(lbOptions.Items(lbOptions.SelectedIndex))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            _loading = True
            lbOptions.Items.Clear()
            ' Opts must be filled before the form is shown; Nothing makes Load throw and log,
            ' leaving _loading True so no selection is ever reported.
            For Each Opt As String In Opts
                lbOptions.Items.Add(Opt)
            Next
            Me.Width = 200
            ' Each row gets 16 pixels of form height; for example, 5 options give 80.
            Me.Height = (16 * lbOptions.Items.Count)
            ' No item starts selected, so a click on any option, the first included, raises
            ' SelectedIndexChanged.
            lbOptions.SelectedIndex = -1
            lbOptions.Focus()
            _loading = False
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_Closed(sender As Object, e As EventArgs) Handles Me.Closed

    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            RaiseEvent ClosingDown()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lbOptions_LostFocus(sender As Object, e As EventArgs) Handles lbOptions.LostFocus
        Try
            ' Clicking away dismisses the picker with neither TextSelected nor Escaped, so the
            ' owner sees only ClosingDown.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_LostFocus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicleGraphicsOptions_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.frmCustomerVehicleGraphicsOptions_LostFocus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lbOptions_KeyDown(sender As Object, e As KeyEventArgs) Handles lbOptions.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                ' Escaped comes before Close, so the owner can tell a cancel from a focus loss;
                ' ClosingDown follows.
                RaiseEvent Escaped()
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicleGraphicsOptions.lbOptions_KeyDown - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
