Partial Class frmHpiCheck
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnCheck As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents txtCondition As System.Windows.Forms.ComboBox
    Friend WithEvents txtHpiCheckType As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.btnCheck = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.txtCondition = New System.Windows.Forms.ComboBox
        Me.txtHpiCheckType = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 231)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(394, 24)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Registration No"
        Me.Label1.TextAlign = CStr(16)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Condition"
        Me.Label2.TextAlign = CStr(16)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Mileage"
        Me.Label3.TextAlign = CStr(16)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "VIN Number"
        Me.Label4.TextAlign = CStr(16)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Check Type"
        Me.Label5.TextAlign = CStr(16)
        '
        'btnCheck
        '
        Me.btnCheck.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheck.ForeColor = System.Drawing.Color.White
        Me.btnCheck.Location = New System.Drawing.Point(208, 200)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.TabIndex = 6
        Me.btnCheck.Text = "&HPI Check"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(312, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "C&ancel"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "HpiCheck"
        Me.DmsTextBox1.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "HpiCheck"
        Me.DmsTextBox2.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 80)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "HpiCheck"
        Me.DmsTextBox3.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 10
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox3.Vmc = 0
        '
        'txtCondition
        '
        Me.txtCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtCondition.Items.AddRange(New Object() {"Clean", "Average", "Below Average"})
        Me.txtCondition.Location = New System.Drawing.Point(128, 112)
        Me.txtCondition.Name = "txtCondition"
        Me.txtCondition.Size = New System.Drawing.Size(160, 21)
        Me.txtCondition.TabIndex = 11
        '
        'txtHpiCheckType
        '
        Me.txtHpiCheckType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtHpiCheckType.Items.AddRange(New Object() {"HPI Check", "HPI & CAP Valuation", "HPI, CAP & NMR Mileage Check", "HPI, CAP, NMR & Certificate", "Descriptive Only "})
        Me.txtHpiCheckType.Location = New System.Drawing.Point(128, 144)
        Me.txtHpiCheckType.Name = "txtHpiCheckType"
        Me.txtHpiCheckType.Size = New System.Drawing.Size(240, 21)
        Me.txtHpiCheckType.TabIndex = 12
        '
        'frmHpiCheck
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(394, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtHpiCheckType)
        Me.Controls.Add(Me.txtCondition)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmHpiCheck"
        Me.Text = "HPI Check"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.btnCheck, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.txtCondition, 0)
        Me.Controls.SetChildIndex(Me.txtHpiCheckType, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
