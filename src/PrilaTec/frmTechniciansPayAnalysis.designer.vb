Partial Class frmTechniciansPayAnalysis
    Inherits TalvoTia.fmDmsBaseReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansPayAnalysis))
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Location = New System.Drawing.Point(1, 0)
        Me.Panel1.Size = New System.Drawing.Size(1212, 40)
        Me.Panel1.Visible = False
        '
        'DmsReport
        '
        Me.DmsReport.Location = New System.Drawing.Point(1, 0)
        Me.DmsReport.Size = New System.Drawing.Size(1212, 554)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 563)
        Me.StatusBar1.Size = New System.Drawing.Size(1632, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1216, 593)
        Me.Name = "frmTechniciansPayAnalysis"
        Me.Text = "Bonus Analysis "
        Me.ResumeLayout(False)

    End Sub
End Class
