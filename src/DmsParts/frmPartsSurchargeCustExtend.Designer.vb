<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsSurchargeCustExtend
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtCust As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPart As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtMaxDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtExpDate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtExtDate As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents dmsBtnOK As DorleVo.DmsButton
    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsSurchargeCustExtend))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtCust = New System.Windows.Forms.TextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtPart = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtMaxDate = New System.Windows.Forms.TextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtExpDate = New System.Windows.Forms.TextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.dmsTxtExtDate = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.dmsBtnOK = New DorleVo.DmsButton()
        Me.dmsBtnCancel = New DorleVo.DmsButton()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 494)
        Me.StatusBar1.Size = New System.Drawing.Size(634, 24)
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
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.txtCust)
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(80, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 24)
        Me.Panel1.TabIndex = 1
        '
        'txtCust
        '
        Me.txtCust.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCust.Enabled = False
        Me.txtCust.Location = New System.Drawing.Point(4, 4)
        Me.txtCust.Name = "txtCust"
        Me.txtCust.Size = New System.Drawing.Size(272, 13)
        Me.txtCust.TabIndex = 0
        Me.txtCust.TabStop = False
        Me.txtCust.Text = "TextBox1"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Part"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.txtPart)
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(80, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 24)
        Me.Panel2.TabIndex = 3
        '
        'txtPart
        '
        Me.txtPart.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPart.Enabled = False
        Me.txtPart.Location = New System.Drawing.Point(4, 4)
        Me.txtPart.Name = "txtPart"
        Me.txtPart.Size = New System.Drawing.Size(308, 13)
        Me.txtPart.TabIndex = 0
        Me.txtPart.TabStop = False
        Me.txtPart.Text = "TextBox1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.txtMaxDate)
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(288, 96)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(112, 24)
        Me.Panel3.TabIndex = 7
        '
        'txtMaxDate
        '
        Me.txtMaxDate.BackColor = System.Drawing.Color.Gainsboro
        Me.txtMaxDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMaxDate.Enabled = False
        Me.txtMaxDate.Location = New System.Drawing.Point(4, 4)
        Me.txtMaxDate.Name = "txtMaxDate"
        Me.txtMaxDate.Size = New System.Drawing.Size(100, 13)
        Me.txtMaxDate.TabIndex = 0
        Me.txtMaxDate.TabStop = False
        Me.txtMaxDate.Text = "TextBox1"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(216, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Latest Date"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.txtExpDate)
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(80, 96)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(112, 24)
        Me.Panel4.TabIndex = 5
        '
        'txtExpDate
        '
        Me.txtExpDate.BackColor = System.Drawing.Color.Gainsboro
        Me.txtExpDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExpDate.Enabled = False
        Me.txtExpDate.Location = New System.Drawing.Point(4, 4)
        Me.txtExpDate.Name = "txtExpDate"
        Me.txtExpDate.Size = New System.Drawing.Size(100, 13)
        Me.txtExpDate.TabIndex = 0
        Me.txtExpDate.TabStop = False
        Me.txtExpDate.Text = "TextBox1"
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Exp Date"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'dmsTxtExtDate
        '
        Me.dmsTxtExtDate.Amc = 1
        Me.dmsTxtExtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtExtDate.IsSage = False
        Me.dmsTxtExtDate.Location = New System.Drawing.Point(288, 168)
        Me.dmsTxtExtDate.MultiLine = False
        Me.dmsTxtExtDate.MultiLineSeperator = "ü"
        Me.dmsTxtExtDate.Name = "dmsTxtExtDate"
        Me.dmsTxtExtDate.Password = False
        Me.dmsTxtExtDate.RecordName = "update"
        Me.dmsTxtExtDate.SelectionStart = CType(0, Object)
        Me.dmsTxtExtDate.Size = New System.Drawing.Size(112, 24)
        Me.dmsTxtExtDate.Svmc = 0
        Me.dmsTxtExtDate.TabIndex = 8
        Me.dmsTxtExtDate.Type = DorleVo.DmsTextBox.DataType.Date_Time
        Me.dmsTxtExtDate.Vmc = 0
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(208, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Extended To"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'dmsBtnOK
        '
        Me.dmsBtnOK.DefaultButton = False
        Me.dmsBtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnOK.Location = New System.Drawing.Point(208, 216)
        Me.dmsBtnOK.Name = "dmsBtnOK"
        Me.dmsBtnOK.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnOK.TabIndex = 10
        Me.dmsBtnOK.Text = "OK"
        Me.dmsBtnOK.UseVisualStyleBackColor = False
        '
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.DefaultButton = False
        Me.dmsBtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancel.Location = New System.Drawing.Point(312, 216)
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnCancel.TabIndex = 11
        Me.dmsBtnCancel.Text = "Cancel"
        Me.dmsBtnCancel.UseVisualStyleBackColor = False
        '
        'frmPartsSurchargeCustExtend
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(418, 256)
        Me.Controls.Add(Me.dmsBtnCancel)
        Me.Controls.Add(Me.dmsBtnOK)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dmsTxtExtDate)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartsSurchargeCustExtend"
        Me.Text = "Customer Returns Extension"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.Controls.SetChildIndex(Me.dmsTxtExtDate, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnOK, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCancel, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
