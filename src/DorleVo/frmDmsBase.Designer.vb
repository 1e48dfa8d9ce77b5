Partial Class frmDmsBase
    Inherits DevExpress.XtraEditors.XtraForm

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
    Protected WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents UserName As System.Windows.Forms.StatusBarPanel
    Friend WithEvents BranchNo As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CompanyNo As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Comment As System.Windows.Forms.StatusBarPanel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsBase))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.UserName = New System.Windows.Forms.StatusBarPanel
        Me.BranchNo = New System.Windows.Forms.StatusBarPanel
        Me.CompanyNo = New System.Windows.Forms.StatusBarPanel
        Me.Comment = New System.Windows.Forms.StatusBarPanel
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 574)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.UserName, Me.BranchNo, Me.CompanyNo, Me.Comment})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(800, 26)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Text = "StatusBar1"
        '
        'UserName
        '
        Me.UserName.Name = "UserName"
        Me.UserName.Width = 200
        '
        'BranchNo
        '
        Me.BranchNo.Name = "BranchNo"
        '
        'CompanyNo
        '
        Me.CompanyNo.Name = "CompanyNo"
        '
        'Comment
        '
        Me.Comment.Name = "Comment"
        Me.Comment.Width = 200
        '
        'frmDmsBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDmsBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDmsBase"
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
