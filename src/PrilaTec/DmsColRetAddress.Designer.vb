<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DmsColRetAddress
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents txtAddress As System.Windows.Forms.ComboBox
    Friend WithEvents label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtInstructions As DorleVo.DmsTextBox
    Friend WithEvents txtInstructions2 As DorleVo.DmsTextBox
    Friend WithEvents txtInstructions3 As DorleVo.DmsTextBox
    Friend WithEvents btnDelete As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.txtInstructions3 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.label1 = New DorleVo.DmsLabel()
        Me.txtAddress = New System.Windows.Forms.ComboBox()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.txtInstructions3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.Controls.Add(Me.txtAddress)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 216)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Collection Details"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(112, 180)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Remove"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'txtInstructions3
        '
        Me.txtInstructions3.AIPrompt = ""
        Me.txtInstructions3.Amc = 0
        Me.txtInstructions3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtInstructions3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstructions3.Appearance.Options.UseFont = True
        Me.txtInstructions3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInstructions3.DmsDataControl = Nothing
        Me.txtInstructions3.IsModified = False
        Me.txtInstructions3.IsSage = False
        Me.txtInstructions3.Location = New System.Drawing.Point(112, 61)
        Me.txtInstructions3.MultiLine = True
        Me.txtInstructions3.MultiLineSeperator = "ü"
        Me.txtInstructions3.Name = "txtInstructions3"
        Me.txtInstructions3.Password = False
        Me.txtInstructions3.RecordName = Nothing
        Me.txtInstructions3.SelectionStart = 0
        Me.txtInstructions3.Size = New System.Drawing.Size(312, 110)
        Me.txtInstructions3.Svmc = 0
        Me.txtInstructions3.TabIndex = 3
        Me.txtInstructions3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtInstructions3.Vmc = 0
        Me.txtInstructions3.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Addtl Instructions"
        Me.Label2.TextAlign = Nothing
        '
        'label1
        '
        Me.label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.label1.ImageAlign = Nothing
        Me.label1.Location = New System.Drawing.Point(8, 31)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(39, 13)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Address"
        Me.label1.TextAlign = Nothing
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(112, 29)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(312, 21)
        Me.txtAddress.TabIndex = 0
        '
        'DmsColRetAddress
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "DmsColRetAddress"
        Me.Size = New System.Drawing.Size(440, 216)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
