''' <summary>
''' Asks before Navigator closes and whether the user clocks out as well. OK closes, Cancel keeps
''' Navigator open.
''' </summary>
Public Class frmNavigatorClose
    Inherits DevExpress.XtraEditors.XtraForm

    Private ReadOnly lblQuestion As New Label()
    Private ReadOnly chkClockOut As New CheckBox()
    Private ReadOnly btnClose As New Button()
    Private ReadOnly btnCancel As New Button()

    Public Sub New()
        Me.Name = "frmNavigatorClose"
        Me.Text = "Close Navigator"
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(320, 120)

        lblQuestion.Text = "Are you sure you want to close Navigator?"
        lblQuestion.SetBounds(12, 12, 296, 20)
        chkClockOut.Text = "Clock out"
        chkClockOut.SetBounds(12, 44, 296, 20)
        btnClose.Text = "Close"
        btnClose.DialogResult = Windows.Forms.DialogResult.OK
        btnClose.SetBounds(152, 84, 75, 25)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
        btnCancel.SetBounds(233, 84, 75, 25)

        Me.Controls.AddRange(New Control() {lblQuestion, chkClockOut, btnClose, btnCancel})
        Me.AcceptButton = btnClose
        Me.CancelButton = btnCancel
    End Sub

    ''' <summary>
    ''' True when the user ticked Clock out; the logout then records the clock-off.
    ''' </summary>
    Public ReadOnly Property ClockOut As Boolean
        Get
            Return chkClockOut.Checked
        End Get
    End Property

End Class
