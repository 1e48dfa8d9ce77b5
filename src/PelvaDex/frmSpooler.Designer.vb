Partial Class frmSpooler
    Inherits TalvoTia.frmDmsBase

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.DmsTable1 = New DorleVo.DmsTable
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Name = "StatusBar1"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsTable1.Location = New System.Drawing.Point(0, 0)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(800, 600)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style._3D
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem1.Text = "Jobs"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = ""
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "Exit"
        '
        'frmSpooler
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.DmsTable1)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSpooler"
        Me.Text = "DMS Spooled Jobs"
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem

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

End Class
