<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DmsJobListTablet
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.listStatus = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtCostedType = New DevExpress.XtraEditors.ListBoxControl()
        Me.VScrollBar1 = New DevExpress.XtraEditors.VScrollBar()
        CType(Me.listStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostedType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'listStatus
        '
        Me.listStatus.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.listStatus.Appearance.Options.UseFont = True
        Me.listStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.listStatus.Items.AddRange(New Object() {"Complete", "Awaiting Parts", "Awaiting Instructions", "Awaiting Parts and Instructions", "Can be restarted"})
        Me.listStatus.Location = New System.Drawing.Point(6, 11)
        Me.listStatus.Name = "listStatus"
        Me.listStatus.Size = New System.Drawing.Size(306, 179)
        Me.listStatus.TabIndex = 1
        Me.listStatus.Visible = False
        '
        'txtCostedType
        '
        Me.txtCostedType.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCostedType.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtCostedType.Appearance.Options.UseBackColor = True
        Me.txtCostedType.Appearance.Options.UseFont = True
        Me.txtCostedType.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtCostedType.Items.AddRange(New Object() {"Customer", "Warranty", "Internal", "Sales Dept", "Insurance", "Lease Company", "Combination"})
        Me.txtCostedType.Location = New System.Drawing.Point(146, 83)
        Me.txtCostedType.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.txtCostedType.Name = "txtCostedType"
        Me.txtCostedType.Size = New System.Drawing.Size(177, 237)
        Me.txtCostedType.TabIndex = 0
        Me.txtCostedType.Visible = False
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScrollBar1.Location = New System.Drawing.Point(675, 4)
        Me.VScrollBar1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Opacity = 1.0!
        Me.VScrollBar1.Size = New System.Drawing.Size(35, 363)
        Me.VScrollBar1.TabIndex = 2
        Me.VScrollBar1.Visible = False
        '
        'DmsJobListTablet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.listStatus)
        Me.Controls.Add(Me.txtCostedType)
        Me.Name = "DmsJobListTablet"
        Me.Size = New System.Drawing.Size(714, 370)
        CType(Me.listStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostedType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCostedType As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents listStatus As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents VScrollBar1 As DevExpress.XtraEditors.VScrollBar
End Class
