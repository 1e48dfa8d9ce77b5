Partial Class frmDmsBaseMdi
    Inherits frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Friend WithEvents tbMenu As System.Windows.Forms.ToolBar
    Protected Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Protected Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Protected Friend WithEvents mnuExit As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsBaseMdi))
        Me.tbMenu = New System.Windows.Forms.ToolBar()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'tbMenu
        '
        Me.tbMenu.ButtonSize = New System.Drawing.Size(65, 38)
        Me.tbMenu.DropDownArrows = True
        Me.tbMenu.Location = New System.Drawing.Point(0, 0)
        Me.tbMenu.Name = "tbMenu"
        Me.tbMenu.ShowToolTips = True
        Me.tbMenu.Size = New System.Drawing.Size(800, 44)
        Me.tbMenu.TabIndex = 2
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'frmDmsBaseMdi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.tbMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmDmsBaseMdi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.tbMenu, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
