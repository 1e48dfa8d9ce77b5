''' <summary>
''' Shows a borderless, always-on-top notification at the lower right of the primary screen,
''' announcing that a VHC for a job was submitted or authorised. When constructed, each instance
''' claims the lowest free slot number from a shared list under a lock. The slot sets the toaster's
''' vertical offset, and FormClosed releases it so later toasters can reuse the gap. Load fills the
''' labels and starts a timer that closes the form unless View was clicked. View hides the toaster,
''' opens the reception VHC screen and then closes the toaster.
''' </summary>
Public Class frmVhcToaster
    Inherits TalvoTia.frmDmsBase

    ' -------------------------------------------------------------------------
    ' Multiple notifications can be shown simultaneously;
    ' each toaster stacks above the previous ones so they never overlap.
    ' -------------------------------------------------------------------------
    Private Shared _stackLock As New Object()
    ''' <summary>
    ''' Slot indexes held by open toasters; both the constructor and FormClosed change it, always
    ''' inside _stackLock.
    ''' </summary>
    Private Shared _usedSlots As New System.Collections.Generic.List(Of Integer)()

    Private Const ToasterWidth As Integer = 420
    Private Const ToasterHeight As Integer = 180
    Private Const AutoCloseMs As Integer = 20000   ' 20 seconds

    ' -------------------------------------------------------------------------
    ' Event-type constants
    ' -------------------------------------------------------------------------
    Public Const EventSubmitted As String = "submitted"
    Public Const EventAuthorised As String = "authorised"

    ' -------------------------------------------------------------------------
    ' Private state
    ' -------------------------------------------------------------------------
    Private ReadOnly _jobNo As String
    Private ReadOnly _regNo As String
    Private ReadOnly _customerName As String
    Private ReadOnly _eventType As String   ' EventSubmitted | EventAuthorised
    Private _viewClicked As Boolean = False
    Private _stackIndex As Integer

    ' -------------------------------------------------------------------------
    ' Constructor
    ' -------------------------------------------------------------------------
    Public Sub New(jobNo As String, regNo As String, customerName As String, eventType As String)
        InitializeComponent()

        _jobNo = jobNo
        _regNo = regNo
        _customerName = customerName
        ' A null event type becomes empty, and lowercasing lets "Authorised" match
        ' EventAuthorised; any other value gets the submitted title.
        _eventType = If(eventType, "").ToLower()

        SyncLock _stackLock
            ' Finds the lowest unused index, so with slots {0, 2} taken the loop tests 0, then 1,
            ' and claims 1.
            _stackIndex = 0
            While _usedSlots.Contains(_stackIndex)
                _stackIndex += 1
            End While
            _usedSlots.Add(_stackIndex)
        End SyncLock

        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        StartPosition = FormStartPosition.Manual
        TopMost = True
        ' Each slot moves the toaster up by its height plus an 8 px gap: slot 1 puts the top at
        ' Bottom - 188 * 2, which is Bottom - 376.
        Size = New Size(ToasterWidth, ToasterHeight)
        ' Each successive toaster sits one height above the previous one
        Location = New Point(
            Screen.PrimaryScreen.WorkingArea.Right - ToasterWidth,
            Screen.PrimaryScreen.WorkingArea.Bottom - (ToasterHeight + 8) * (_stackIndex + 1))
    End Sub

    Private Sub frmVhcToaster_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Title reflects the event type
        If _eventType = EventAuthorised Then
            lblTitle.Text = "VHC Authorised by Customer"
        Else
            lblTitle.Text = "New VHC Submitted"
        End If

        lblJob.Text = "Job " & _jobNo
        lblVehicle.Text = _regNo
        lblCustomer.Text = _customerName

        lblVehicle.Visible = Not String.IsNullOrWhiteSpace(_regNo)
        lblCustomer.Visible = Not String.IsNullOrWhiteSpace(_customerName)

        ' Auto-close timer — does not close once the user has clicked View VHCs
        Dim closeTimer As New Timer With {.Interval = AutoCloseMs}
        ' The timer stops on its first tick, so it fires only once; it skips Close after View
        ' because the View handler closes the form itself.
        AddHandler closeTimer.Tick, Sub()
                                        closeTimer.Stop()
                                        If Not _viewClicked Then Me.Close()
                                    End Sub
        closeTimer.Start()
    End Sub

    Private Sub frmVhcToaster_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        SyncLock _stackLock
            ' Frees this toaster's slot so the next one created can take the gap.
            _usedSlots.Remove(_stackIndex)
        End SyncLock
    End Sub

    ' -------------------------------------------------------------------------
    ' View VHCs — opens the reception VHC screen
    ' -------------------------------------------------------------------------
    Private Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        _viewClicked = True
        ' The error case only shows a message, so the Close at the end runs whether or not the
        ' reception screen opened.
        Me.Hide()
        Try
            Dim recForm As New Reception()
            recForm.ShowReceptionVhc()
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Unable to open the VHC screen: " & ex.Message, MsgBoxStyle.Critical, "VHC")
        End Try
        Me.Close()
    End Sub

    ' -------------------------------------------------------------------------
    ' Dismiss — close without opening anything
    ' -------------------------------------------------------------------------
    Private Sub btnDismiss_Click(sender As Object, e As EventArgs) Handles btnDismiss.Click
        ' Closing raises FormClosed, which releases the slot.
        Me.Close()
    End Sub

End Class
