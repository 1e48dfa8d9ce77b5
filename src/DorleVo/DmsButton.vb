' Keeps the button's border, background and text colours in step with its state, and draws its own
' frame. Enabling or disabling resets the Appearance colours, DefaultButton = True applies a green
' scheme, and clearing the text fills the background with the border colour. OnPaint draws a
' one-pixel rectangle in Appearance.BorderColor on top of the base painting, so whichever of these
' steps last set BorderColor decides the frame. Order matters: an enabled change that follows
' DefaultButton = True replaces the green border with the enabled scheme.
Partial Public Class DmsButton
    
#Region " Member Variables and Properties "

    Private _isDefaultButton As Boolean
    Private _DmsDataControl As Object
    Private _FlatStyle As System.Windows.Forms.FlatStyle
    Private _UseVisualStyleBackColor As Boolean


    Public Property DmsDataControl() As Object
        Set(ByVal value As Object)
            _DmsDataControl = value
        End Set
        Get
            Return _DmsDataControl
        End Get
    End Property
    Public Property FlatStyle() As System.Windows.Forms.FlatStyle
        Set(ByVal value As System.Windows.Forms.FlatStyle)
            _FlatStyle = value
        End Set
        Get
            Return _FlatStyle
        End Get
    End Property
    Public Property DefaultButton() As Boolean
        Set(ByVal value As Boolean)
            _isDefaultButton = value
            ' Setting False only stores the flag and leaves the current colours in place; no other
            ' scheme is restored.
            If value = True Then
                Me.Appearance.Options.UseBackColor = True
                Me.Appearance.BorderColor = System.Drawing.Color.SeaGreen
                Me.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
                Me.AppearanceHovered.ForeColor = System.Drawing.Color.White
                Me.Appearance.BackColor = System.Drawing.Color.Transparent
                Me.Appearance.ForeColor = System.Drawing.Color.Black
            End If
        End Set
        Get
            Return _isDefaultButton
        End Get
    End Property
    Public Property UseVisualStyleBackColor() As Boolean
        Set(ByVal value As Boolean)
            _UseVisualStyleBackColor = value
        End Set
        Get
            Return _UseVisualStyleBackColor
        End Get
    End Property

#End Region

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        ' Enabled state gets a dark blue-grey border that fills the background on hover; the
        ' disabled branch sets no hover colours, so the enabled hover colours stay.
        If MyBase.Enabled = True Then
            Me.Appearance.BackColor = Color.Transparent
            Me.Appearance.BorderColor = Color.FromArgb(72, 82, 135)
            Me.Appearance.ForeColor = Color.Black

            Me.Appearance.Options.UseBorderColor = True
            Me.Appearance.Options.UseBackColor = True

            Me.AppearanceHovered.BackColor = Color.FromArgb(72, 82, 135)
            Me.AppearanceHovered.ForeColor = Color.White

        Else
            Me.Appearance.BackColor = Color.Transparent
            Me.Appearance.BorderColor = Color.LightGray
            Me.Appearance.ForeColor = Color.DarkGray

            Me.Appearance.Options.UseBorderColor = True
            Me.Appearance.Options.UseBackColor = True
            Me.Appearance.Options.UseTextOptions = True
        End If

    End Sub
    Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)


        Dim borderColor As Color

        borderColor = Me.Appearance.BorderColor

        Using pen As New Pen(borderColor, 1)
            ' Width - 1 and Height - 1 are used because a one-pixel DrawRectangle covers width + 1
            ' pixels, so a 100 x 30 button is framed from (0,0) to (99,29), its last visible
            ' pixels.
            e.Graphics.DrawRectangle(pen, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub

    Private Sub DmsButton_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        ' With empty text the background is filled with the border colour. Both branches then
        ' reset ForeColor to Black, also on a disabled button.
        If Me.Text = "" Then
            Me.Appearance.BackColor = Me.Appearance.BorderColor
        Else
            Me.Appearance.BackColor = Color.Transparent
        End If

        Me.Appearance.ForeColor = Color.Black
    End Sub

    Private Sub DmsButton_ForeColorChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub mybase_Resize(sender As Object, e As EventArgs)


    End Sub
End Class
