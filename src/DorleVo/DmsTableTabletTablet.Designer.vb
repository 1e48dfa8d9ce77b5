<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsTableTabletTablet
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.myDataGrid = New System.Windows.Forms.ListView()
        Me.Menu = New System.Windows.Forms.ContextMenu()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'myDataGrid
        '
        Me.myDataGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDataGrid.Font = New System.Drawing.Font("Segoe UI Light", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.myDataGrid.Name = "myDataGrid"
        Me.myDataGrid.Size = New System.Drawing.Size(547, 424)
        Me.myDataGrid.TabIndex = 1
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
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 8)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(539, 23)
        Me.ProgressBar1.TabIndex = 1
        Me.ProgressBar1.Visible = False
        '
        'DmsTableTabletTablet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.myDataGrid)
        Me.Name = "DmsTableTabletTablet"
        Me.Size = New System.Drawing.Size(547, 424)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents myDataGrid As System.Windows.Forms.ListView
    Friend WithEvents Menu As System.Windows.Forms.ContextMenu
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

End Class
