Partial Class frmTopUpDocMail
    Inherits frmDmsBase

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents webBrwsr As System.Windows.Forms.WebBrowser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTopUpDocMail))
        Me.webBrwsr = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 562)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(760, 24)
        Me.StatusBar1.SizingGrip = False
        '
        'webBrwsr
        '
        Me.webBrwsr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webBrwsr.Location = New System.Drawing.Point(8, 16)
        Me.webBrwsr.Size = New System.Drawing.Size(736, 536)
        Me.webBrwsr.TabIndex = 1
        '
        'frmTopUpDocMail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 586)
        Me.Controls.Add(Me.webBrwsr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTopUpDocMail"
        Me.Text = "Navigator MailaDoc TopUp"
        Me.Controls.SetChildIndex(Me.webBrwsr, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
