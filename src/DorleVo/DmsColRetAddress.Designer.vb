<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsColRetAddress
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtAddress As System.Windows.Forms.ComboBox
    Friend WithEvents label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInstructions As DorleVo.DmsTextBox
    Friend WithEvents txtInstructions2 As DorleVo.DmsTextBox
    Friend WithEvents txtInstructions3 As DorleVo.DmsTextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New DorleVo.DmsGroupControl
        Me.txtInstructions3 = New DorleVo.DmsTextBox
        Me.Label2 = New DevExpress.XtraEditors.LabelControl
        Me.label1 = New DevExpress.XtraEditors.LabelControl
        Me.txtAddress = New System.Windows.Forms.ComboBox
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.txtInstructions3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.Controls.Add(Me.txtAddress)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Collection Details"
        '
        'txtInstructions3
        '
        Me.txtInstructions3.AIPrompt = ""
        Me.txtInstructions3.Amc = 0
        Me.txtInstructions3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInstructions3.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstructions3.Appearance.Options.UseFont = True
        Me.txtInstructions3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInstructions3.DmsDataControl = Nothing
        Me.txtInstructions3.IsModified = False
        Me.txtInstructions3.IsSage = False
        Me.txtInstructions3.Location = New System.Drawing.Point(112, 72)
        Me.txtInstructions3.MultiLine = True
        Me.txtInstructions3.MultiLineSeperator = "ü"
        Me.txtInstructions3.Name = "txtInstructions3"
        Me.txtInstructions3.Password = False
        Me.txtInstructions3.RecordName = Nothing
        Me.txtInstructions3.SelectionStart = 0
        Me.txtInstructions3.Size = New System.Drawing.Size(312, 112)
        Me.txtInstructions3.Svmc = 0
        Me.txtInstructions3.TabIndex = 3
        Me.txtInstructions3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtInstructions3.Vmc = 0
        Me.txtInstructions3.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Addtl Instructions"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(8, 32)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(39, 13)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Address"
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(112, 32)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(320, 21)
        Me.txtAddress.TabIndex = 0
        '
        'DmsColRetAddress
        '
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "DmsColRetAddress"
        Me.Size = New System.Drawing.Size(440, 200)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
