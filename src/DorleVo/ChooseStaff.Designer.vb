<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChooseStaff
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtStaff As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents txtSendTo As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDone As DmsButton
    Friend WithEvents btnAdd As DmsButton
    Friend WithEvents btnSubtract As DmsButton
    Friend WithEvents btnAll As DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnDone = New DmsButton()
        Me.txtStaff = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtSendTo = New DevExpress.XtraEditors.ListBoxControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAdd = New DmsButton()
        Me.btnSubtract = New DmsButton()
        Me.btnAll = New DmsButton()
        CType(Me.txtStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSendTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDone
        '
        Me.btnDone.DefaultButton = False
        Me.btnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDone.Location = New System.Drawing.Point(184, 241)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 25)
        Me.btnDone.TabIndex = 3
        Me.btnDone.Text = "&Done"
        Me.btnDone.UseVisualStyleBackColor = False
        '
        'txtStaff
        '
        Me.txtStaff.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtStaff.Location = New System.Drawing.Point(8, 34)
        Me.txtStaff.Name = "txtStaff"
        Me.txtStaff.Size = New System.Drawing.Size(168, 285)
        Me.txtStaff.TabIndex = 4
        '
        'txtSendTo
        '
        Me.txtSendTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSendTo.Location = New System.Drawing.Point(272, 34)
        Me.txtSendTo.Name = "txtSendTo"
        Me.txtSendTo.Size = New System.Drawing.Size(168, 285)
        Me.txtSendTo.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Staff List"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.Location = New System.Drawing.Point(272, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Send To"
        '
        'btnAdd
        '
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.Enabled = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(184, 86)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 25)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = ">>>>"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnSubtract
        '
        Me.btnSubtract.DefaultButton = False
        Me.btnSubtract.Enabled = False
        Me.btnSubtract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSubtract.Location = New System.Drawing.Point(184, 138)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(75, 25)
        Me.btnSubtract.TabIndex = 9
        Me.btnSubtract.Text = "<<<<"
        Me.btnSubtract.UseVisualStyleBackColor = False
        '
        'btnAll
        '
        Me.btnAll.DefaultButton = False
        Me.btnAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAll.Location = New System.Drawing.Point(184, 190)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(75, 24)
        Me.btnAll.TabIndex = 10
        Me.btnAll.Text = "&All Staff"
        Me.btnAll.UseVisualStyleBackColor = False
        '
        'ChooseStaff
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(448, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.btnSubtract)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSendTo)
        Me.Controls.Add(Me.txtStaff)
        Me.Controls.Add(Me.btnDone)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ChooseStaff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose Staff"
        CType(Me.txtStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSendTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
