' Shows a message box in place of MsgBox. The constructor shows a separate background form, fills
' the prompt and title labels, and turns on the one to three buttons that match the requested
' MsgBoxStyle. Each visible button carries its MsgBoxResult in Tag; clicking one stores that value
' in result and closes the form. Closing also closes the background form, and once closed, the
' form recorded as the last active one is brought to front and activated again. Callers read
' result after the form has closed.
Imports DevExpress.XtraEditors.Controls

Public Class frmDmsMessageBox
    Private _buttons As MsgBoxStyle
    ''' <summary>
    ''' Shown from the constructor, so it appears before this form is shown, and closed in the
    ''' Closing handler.
    ''' </summary>
    Dim frmBackground As New frmBlackBackground()
    Dim _activeform As Form
    Sub New(prompt As Object, Optional buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional title As Object = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Try
            ' If reading the setting fails, _activeform stays Nothing and the Closed handler skips
            ' reactivation.
            _activeform = Extensions.Global.Settings.LastForm
        Catch ex As Exception

        End Try
        frmBackground.Show()
        Me.PanelControl1.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.MidnightBlue)
        Me.BringToFront()
        _buttons = buttons
        Me.lblText.Text = CStr(prompt)
        ' CStr(Nothing) gives an empty string, so the default title leaves the title label blank.
        Me.lblTitle.Text = CStr(title)
        Me.DmsButton1.Visible = False
        Me.DmsButton2.Visible = False
        Me.DmsButton3.Visible = False
        Me.picicon.Visible = False
        ' Only exact style values match: OkCancel Or Critical is 1 + 16 = 17, which falls to Case
        ' Else and gets a single OK button with no icon.
        Select Case _buttons
            Case MsgBoxStyle.OkOnly
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
            Case MsgBoxStyle.OkCancel
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
                SetupButton(Me.DmsButton2, "Cancel", MsgBoxResult.Cancel, False)
            Case MsgBoxStyle.YesNo
                SetupButton(Me.DmsButton1, "Yes", MsgBoxResult.Yes, True)
                SetupButton(Me.DmsButton2, "No", MsgBoxResult.No, False)
            Case MsgBoxStyle.YesNoCancel
                SetupButton(Me.DmsButton1, "Yes", MsgBoxResult.Yes, True)
                SetupButton(Me.DmsButton2, "No", MsgBoxResult.No, False)
                SetupButton(Me.DmsButton3, "Cancel", MsgBoxResult.Cancel, False)
            Case MsgBoxStyle.RetryCancel
                SetupButton(Me.DmsButton1, "Retry", MsgBoxResult.Retry, True)
                SetupButton(Me.DmsButton2, "Cancel", MsgBoxResult.Cancel, False)
            Case MsgBoxStyle.AbortRetryIgnore
                SetupButton(Me.DmsButton1, "Abort", MsgBoxResult.Abort, True)
                SetupButton(Me.DmsButton2, "Retry", MsgBoxResult.Retry, False)
                SetupButton(Me.DmsButton3, "Ignore", MsgBoxResult.Ignore, False)
            Case MsgBoxStyle.Critical
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
                SetupIcon(_buttons)
            Case MsgBoxStyle.Exclamation
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
                SetupIcon(_buttons)
            Case MsgBoxStyle.SystemModal
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
            Case Else
                SetupButton(Me.DmsButton1, "OK", MsgBoxResult.Ok, True)
        End Select
    End Sub
    ''' <summary>
    ''' The Tag set here is what ButtonClick turns back into the result; within each style, only the
    ''' first button is made the default.
    ''' </summary>
    Private Sub SetupButton(btn As DmsButton, text As String, result As MsgBoxResult, _default As Boolean)
        btn.Text = text
        btn.Tag = result
        btn.Visible = True
        btn.DefaultButton = _default
        AddHandler btn.Click, AddressOf ButtonClick
    End Sub
    ''' <summary>
    ''' Called only for Critical and Exclamation, so the Case Else branch only repeats the hidden
    ''' state set in the constructor.
    ''' </summary>
    Private Sub SetupIcon(style As MsgBoxStyle)
        Select Case style
            Case MsgBoxStyle.Critical
                Me.picicon.Image = (System.Drawing.SystemIcons.Error.ToBitmap)
                Me.picicon.Visible = True
            Case MsgBoxStyle.Exclamation
                Me.picicon.Image = (System.Drawing.SystemIcons.Warning.ToBitmap)
                Me.picicon.Visible = True
            Case Else
                Me.picicon.Visible = False
        End Select

    End Sub
    ''' <summary>
    ''' Stays 0, which is not a MsgBoxResult member, if the form closes without a button click, e.g.
    ''' from the window's close box.
    ''' </summary>
    Private _result As MsgBoxResult
    Public ReadOnly Property result() As MsgBoxResult
        Get
            Return _result
        End Get
    End Property
    Private Sub ButtonClick(sender As Object, e As System.EventArgs)
        Dim btn As DmsButton = CType(sender, DmsButton)
        ' Reads the MsgBoxResult that SetupButton stored in the clicked button's Tag.
        _result = CType(btn.Tag, MsgBoxResult)
        Me.Close()
    End Sub
    Private Sub frmDmsMessageBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Private Sub lblText_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub PanelControl1_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl1.Paint

    End Sub
    ''' <summary>
    ''' Runs before Closed, so the background form is gone before the earlier active form is brought
    ''' forward.
    ''' </summary>
    Private Sub frmDmsMessageBox_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        frmBackground.Hide()
        frmBackground.Close()
    End Sub

    Private Sub frmDmsMessageBox_Closed(sender As Object, e As System.EventArgs) Handles MyBase.Closed
        Try
            ' Any error while reactivating, such as a form that has already been disposed, is
            ' swallowed by the empty Catch.
            If IsNothing(_activeform) Then Exit Sub
            With _activeform
                .BringToFront()
                .Activate()
            End With
        Catch ex As Exception
        End Try
    End Sub
End Class
