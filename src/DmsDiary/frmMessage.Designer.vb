Partial Class frmMessage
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
    Friend WithEvents btnSend As DorleVo.DmsButton

    Friend WithEvents Button2 As DorleVo.DmsButton
    Friend WithEvents chkAnswerReqd As System.Windows.Forms.CheckBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Button1 As DorleVo.DmsButton
    Friend WithEvents Button3 As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessage))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.chkAnswerReqd = New System.Windows.Forms.CheckBox()
        Me.btnSend = New DorleVo.DmsButton()
        Me.Button2 = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Button1 = New DorleVo.DmsButton()
        Me.Button3 = New DorleVo.DmsButton()
        Me.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(18, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "To"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(18, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Subject"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(18, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Message"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 9
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(126, 51)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Message"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(324, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Upper
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 10
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(18, 108)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Message"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(558, 180)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Upper
        Me.DmsTextBox2.Vmc = 0
        '
        'chkAnswerReqd
        '
        Me.chkAnswerReqd.Location = New System.Drawing.Point(18, 306)
        Me.chkAnswerReqd.Name = "chkAnswerReqd"
        Me.chkAnswerReqd.Size = New System.Drawing.Size(144, 24)
        Me.chkAnswerReqd.TabIndex = 7
        Me.chkAnswerReqd.Text = "Answerback Required"
        '
        'btnSend
        '
        Me.btnSend.DefaultButton = False
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Location = New System.Drawing.Point(360, 306)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(90, 23)
        Me.btnSend.TabIndex = 4
        Me.btnSend.Text = "Send Message"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.DefaultButton = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(486, 306)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 20
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(126, 18)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Message"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(324, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 1
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Upper
        Me.DmsTextBox3.Vmc = 0
        '
        'Button1
        '
        Me.Button1.DefaultButton = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(468, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "&Internal"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.DefaultButton = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(468, 51)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "&Customer"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'frmMessage
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 345)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.chkAnswerReqd)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMessage"
        Me.Text = "Message"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.chkAnswerReqd, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.Button2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.Button3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
