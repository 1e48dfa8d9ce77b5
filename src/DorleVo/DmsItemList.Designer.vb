<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsItemList
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.txtLookup = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'txtLookup
        '
        Me.txtLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLookup.ForeColor = System.Drawing.Color.Empty
        Me.txtLookup.Location = New System.Drawing.Point(0, 0)
        Me.txtLookup.Name = "txtLookup"
        Me.txtLookup.Size = New System.Drawing.Size(464, 21)
        Me.txtLookup.TabIndex = 0
        '
        'DmsItemList
        '
        Me.Controls.Add(Me.txtLookup)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "DmsItemList"
        Me.Size = New System.Drawing.Size(464, 24)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtLookup As System.Windows.Forms.ComboBox

End Class
