''' <summary>
''' Base window of the report screens: a panel across the top for the screen's own selections and
''' buttons, and a DmsReport below it that the screen fills through PopulateCallAsync.
''' </summary>
Public Class fmDmsBaseReport
    Inherits frmDmsBase

    Protected Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Protected Friend WithEvents DmsReport As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsReport = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right, AnchorStyles)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1252, 32)
        Me.Panel1.TabIndex = 2
        '
        'DmsReport
        '
        Me.DmsReport.Anchor = CType(AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right, AnchorStyles)
        Me.DmsReport.Location = New System.Drawing.Point(0, 32)
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.Size = New System.Drawing.Size(1252, 645)
        Me.DmsReport.TabIndex = 3
        '
        'fmDmsBaseReport
        '
        Me.Controls.Add(Me.DmsReport)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmDmsBaseReport"
        Me.ResumeLayout(False)
    End Sub

End Class
