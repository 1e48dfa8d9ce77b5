<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsTable
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents myDataGrid As System.Windows.Forms.ListView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Menu As System.Windows.Forms.ContextMenu
    Friend WithEvents ProgressBar1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.myDataGrid = New System.Windows.Forms.ListView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.Menu = New System.Windows.Forms.ContextMenu()
        Me.ProgressBar1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'myDataGrid
        '
        Me.myDataGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDataGrid.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.myDataGrid.ForeColor = System.Drawing.Color.Navy
        Me.myDataGrid.HideSelection = False
        Me.myDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.myDataGrid.Name = "myDataGrid"
        Me.myDataGrid.Size = New System.Drawing.Size(472, 352)
        Me.myDataGrid.TabIndex = 0
        Me.myDataGrid.UseCompatibleStateImageBehavior = False
        '
        'PrintDialog
        '
        Me.PrintDialog.AllowPrintToFile = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 16)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(456, 23)
        Me.ProgressBar1.TabIndex = 1
        Me.ProgressBar1.Visible = False
        '
        'DmsTable
        '
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.myDataGrid)
        Me.Name = "DmsTable"
        Me.Size = New System.Drawing.Size(472, 352)
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
