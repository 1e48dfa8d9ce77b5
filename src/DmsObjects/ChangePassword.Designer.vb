<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangePassword
    Inherits DorleVo.frmDmsBase

    'Form overrides dispose to clean up the component list.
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
		Me.DmsTextBox2 = New DorleVo.DmsTextBox()
		Me.DmsTextBox1 = New DorleVo.DmsTextBox()
		Me.btnUpdate = New DorleVo.DmsButton()
		Me.Label2 = New DorleVo.DmsLabel()
		Me.Label1 = New DorleVo.DmsLabel()
		Me.DmsTextBox3 = New DorleVo.DmsTextBox()
		Me.Label3 = New DorleVo.DmsLabel()
		Me.DmsButton1 = New DorleVo.DmsButton()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(3, 141)
		Me.StatusBar1.Size = New System.Drawing.Size(415, 24)
		'
		'DmsTextBox2
		'
		Me.DmsTextBox2.Amc = 3
		Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox2.Appearance.Options.UseFont = True
		Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox2.DmsDataControl = Nothing
		Me.DmsTextBox2.IsModified = False
		Me.DmsTextBox2.IsSage = False
		Me.DmsTextBox2.Location = New System.Drawing.Point(110, 96)
		Me.DmsTextBox2.MultiLine = False
		Me.DmsTextBox2.MultiLineSeperator = "ü"
		Me.DmsTextBox2.Name = "DmsTextBox2"
		Me.DmsTextBox2.Password = True
		Me.DmsTextBox2.RecordName = "Passw"
		Me.DmsTextBox2.SelectionStart = 0
		Me.DmsTextBox2.Size = New System.Drawing.Size(160, 24)
		Me.DmsTextBox2.Svmc = 0
		Me.DmsTextBox2.TabIndex = 3
		Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox2.Vmc = 0
		'
		'DmsTextBox1
		'
		Me.DmsTextBox1.Amc = 2
		Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox1.Appearance.Options.UseFont = True
		Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox1.DmsDataControl = Nothing
		Me.DmsTextBox1.IsModified = False
		Me.DmsTextBox1.IsSage = False
		Me.DmsTextBox1.Location = New System.Drawing.Point(110, 56)
		Me.DmsTextBox1.MultiLine = False
		Me.DmsTextBox1.MultiLineSeperator = "ü"
		Me.DmsTextBox1.Name = "DmsTextBox1"
		Me.DmsTextBox1.Password = True
		Me.DmsTextBox1.RecordName = "Passw"
		Me.DmsTextBox1.SelectionStart = 0
		Me.DmsTextBox1.Size = New System.Drawing.Size(160, 24)
		Me.DmsTextBox1.Svmc = 0
		Me.DmsTextBox1.TabIndex = 2
		Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox1.Vmc = 0
		'
		'btnUpdate
		'
		Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnUpdate.Appearance.Options.UseFont = True
		Me.btnUpdate.DefaultButton = True
		Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnUpdate.Location = New System.Drawing.Point(333, 12)
		Me.btnUpdate.Name = "btnUpdate"
		Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
		Me.btnUpdate.TabIndex = 4
		Me.btnUpdate.Text = "Update"
		Me.btnUpdate.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label2.ImageAlign = Nothing
		Me.Label2.Location = New System.Drawing.Point(6, 96)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(43, 13)
		Me.Label2.TabIndex = 6
		Me.Label2.Text = "Re-Enter"
		Me.Label2.TextAlign = Nothing
		'
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.ImageAlign = Nothing
		Me.Label1.Location = New System.Drawing.Point(6, 56)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(70, 13)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "New Password"
		Me.Label1.TextAlign = Nothing
		'
		'DmsTextBox3
		'
		Me.DmsTextBox3.Amc = 1
		Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox3.Appearance.Options.UseFont = True
		Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox3.DmsDataControl = Nothing
		Me.DmsTextBox3.IsModified = False
		Me.DmsTextBox3.IsSage = False
		Me.DmsTextBox3.Location = New System.Drawing.Point(110, 12)
		Me.DmsTextBox3.MultiLine = False
		Me.DmsTextBox3.MultiLineSeperator = "ü"
		Me.DmsTextBox3.Name = "DmsTextBox3"
		Me.DmsTextBox3.Password = True
		Me.DmsTextBox3.RecordName = "Passw"
		Me.DmsTextBox3.SelectionStart = 0
		Me.DmsTextBox3.Size = New System.Drawing.Size(160, 24)
		Me.DmsTextBox3.Svmc = 0
		Me.DmsTextBox3.TabIndex = 1
		Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox3.Vmc = 0
		'
		'Label3
		'
		Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label3.ImageAlign = Nothing
		Me.Label3.Location = New System.Drawing.Point(6, 12)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(46, 13)
		Me.Label3.TabIndex = 9
		Me.Label3.Text = "Password"
		Me.Label3.TextAlign = Nothing
		'
		'DmsButton1
		'
		Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton1.Appearance.Options.UseFont = True
		Me.DmsButton1.DefaultButton = True
		Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton1.Location = New System.Drawing.Point(333, 97)
		Me.DmsButton1.Name = "DmsButton1"
		Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
		Me.DmsButton1.TabIndex = 10
		Me.DmsButton1.Text = "Cancel"
		Me.DmsButton1.UseVisualStyleBackColor = False
		'
		'ChangePassword
		'
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(420, 165)
		Me.ControlBox = False
		Me.Controls.Add(Me.DmsButton1)
		Me.Controls.Add(Me.DmsTextBox3)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.DmsTextBox2)
		Me.Controls.Add(Me.DmsTextBox1)
		Me.Controls.Add(Me.btnUpdate)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "ChangePassword"
		Me.Text = "ChangePassword"
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.btnUpdate, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
		Me.Controls.SetChildIndex(Me.DmsButton1, 0)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
	Friend WithEvents btnUpdate As DorleVo.DmsButton
	Friend WithEvents Label2 As DorleVo.DmsLabel
	Friend WithEvents Label1 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
	Friend WithEvents Label3 As DorleVo.DmsLabel
	Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
