Partial Class frmHireLoanReturn
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnReturn As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExtend As DorleVo.DmsButton
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents LabelNote As DorleVo.DmsLabel
    Friend WithEvents DmsNotesBox As DorleVo.DmsTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireLoanReturn))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.btnReturn = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.btnExtend = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.LabelNote = New DorleVo.DmsLabel()
        Me.DmsNotesBox = New DorleVo.DmsTextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 273)
        Me.StatusBar1.Size = New System.Drawing.Size(544, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Agreement No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Vehicle"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Return Mileage"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 14
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 88)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Loan"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.amount
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 11
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 24)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Loan"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.amount
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 12
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 56)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Loan"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.amount
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 13
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(216, 56)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Loan"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.amount
        Me.DmsTextBox4.Vmc = 0
        '
        'btnReturn
        '
        Me.btnReturn.DefaultButton = False
        Me.btnReturn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReturn.Location = New System.Drawing.Point(360, 120)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 23)
        Me.btnReturn.TabIndex = 8
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(464, 240)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "or Extend to "
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 15
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(208, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Loan"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 11
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.date8P
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 16
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(104, 24)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Loan"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.numeric
        Me.DmsTextBox6.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(184, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "on"
        Me.Label5.TextAlign = Nothing
        '
        'btnExtend
        '
        Me.btnExtend.DefaultButton = False
        Me.btnExtend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtend.Location = New System.Drawing.Point(216, 64)
        Me.btnExtend.Name = "btnExtend"
        Me.btnExtend.Size = New System.Drawing.Size(75, 23)
        Me.btnExtend.TabIndex = 14
        Me.btnExtend.Text = "Extend"
        Me.btnExtend.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.btnExtend)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 96)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Extend"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 16
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(120, 120)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Loan"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 17
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.date8P
        Me.DmsTextBox7.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Return Date"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 17
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(264, 120)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Loan"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 19
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.numeric
        Me.DmsTextBox8.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(216, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Time"
        Me.Label7.TextAlign = Nothing
        '
        'LabelNote
        '
        Me.LabelNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelNote.ImageAlign = Nothing
        Me.LabelNote.Location = New System.Drawing.Point(216, 24)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(28, 13)
        Me.LabelNote.TabIndex = 20
        Me.LabelNote.Text = "Notes"
        Me.LabelNote.TextAlign = Nothing
        '
        'DmsNotesBox
        '
        Me.DmsNotesBox.Amc = 9
        Me.DmsNotesBox.Enabled = False
        Me.DmsNotesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsNotesBox.IsSage = False
        Me.DmsNotesBox.Location = New System.Drawing.Point(256, 24)
        Me.DmsNotesBox.MultiLine = False
        Me.DmsNotesBox.MultiLineSeperator = "ü"
        Me.DmsNotesBox.Name = "DmsNotesBox"
        Me.DmsNotesBox.Password = False
        Me.DmsNotesBox.RecordName = "Loan"
        Me.DmsNotesBox.SelectionStart = 0
        Me.DmsNotesBox.Size = New System.Drawing.Size(272, 24)
        Me.DmsNotesBox.Svmc = 0
        Me.DmsNotesBox.TabIndex = 21
        Me.DmsNotesBox.Type = DorleVo.DmsTextBox.DataType.amount
        Me.DmsNotesBox.Vmc = 0
        '
        'frmHireLoanReturn
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(544, 297)
        Me.Controls.Add(Me.DmsNotesBox)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHireLoanReturn"
        Me.Text = "Loan Vehicle Return"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.btnReturn, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.LabelNote, 0)
        Me.Controls.SetChildIndex(Me.DmsNotesBox, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
