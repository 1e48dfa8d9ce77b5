Partial Class DmsProgressControl
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    'Required by the Splash Screen Designer
    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel


    'NOTE: The following procedure is required by Microsoft Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.SuspendLayout()
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.BarAnimationElementThickness = 2
        Me.ProgressPanel1.Caption = "Importing Stock Data"
        Me.ProgressPanel1.Description = ""
        Me.ProgressPanel1.Location = New System.Drawing.Point(38, 28)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Size = New System.Drawing.Size(241, 66)
        Me.ProgressPanel1.TabIndex = 1
        Me.ProgressPanel1.Text = "ProgressPanel1"
        '
        'DmsProgressControl
        '
        Me.ClientSize = New System.Drawing.Size(314, 130)
        Me.Controls.Add(Me.ProgressPanel1)
        Me.Name = "DmsProgressControl"
        Me.ResumeLayout(False)

    End Sub

End Class
