Partial Class frmCytatecCalculatePremium
    Inherits TalvoTia.frmDmsBase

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

    Friend WithEvents btnCalculate As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCytatecCalculatePremium))
        Me.btnCalculate = New DorleVo.DmsButton
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.Label9 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 390)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(608, 24)
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCalculate.DefaultButton = False
        Me.btnCalculate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculate.ForeColor = System.Drawing.Color.White
        Me.btnCalculate.Location = New System.Drawing.Point(504, 344)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.TabIndex = 1
        Me.btnCalculate.Text = "Calculate"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "No Claims Bonus"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"None", "1 Years NCB", "2 Years NCB", "3+ Years NCB"}
        Me.DmsLookup1.DmsRecordName = "Insurance"
        Me.DmsLookup1.Location = New System.Drawing.Point(168, 16)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 2
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox1.Location = New System.Drawing.Point(8, 56)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "Insurance"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 4
        Me.DmsCheckBox1.Text = "Alarm"
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 3
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox2.Location = New System.Drawing.Point(8, 88)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.RecordName = "Insurance"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 5
        Me.DmsCheckBox2.Text = "Phantom Tracking Device"
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 4
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox3.Location = New System.Drawing.Point(8, 120)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.RecordName = "Insurance"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 6
        Me.DmsCheckBox3.Text = "Al-KO Chassis Wheel Lock"
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 5
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox4.Location = New System.Drawing.Point(8, 152)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.RecordName = "Insurance"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 7
        Me.DmsCheckBox4.Text = "Cassoa Storage"
        Me.DmsCheckBox4.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 6
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox5.Location = New System.Drawing.Point(8, 184)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.RecordName = "Insurance"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 8
        Me.DmsCheckBox5.Text = "Protected NCB ?"
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 7
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox6.Location = New System.Drawing.Point(8, 216)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.RecordName = "Insurance"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 9
        Me.DmsCheckBox6.Text = "Awning Cover?"
        Me.DmsCheckBox6.Vmc = 0
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 8
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox7.Location = New System.Drawing.Point(8, 248)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.RecordName = "Insurance"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(176, 24)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 10
        Me.DmsCheckBox7.Text = "Legal Expenses?"
        Me.DmsCheckBox7.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(280, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 248)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Standard Cover"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(8, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(288, 23)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "- Legal Expenses Cover"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(8, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(288, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "- Equipment Cover £1,000"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(8, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(288, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "- Contents and Personal Effects Cover £500"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(8, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 23)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "- Standard £150 policy excess"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(288, 23)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "- Loss of use cover up to £50 per day, £1,500 in total"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(8, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "- Personal Accident Cover £20,000"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(288, 23)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "- European Use for up to 180 days"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "- Public Liability £2 million"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "- Fully Comprehensive Cover"
        '
        'frmCytatecCalculatePremium
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 414)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DmsCheckBox7)
        Me.Controls.Add(Me.DmsCheckBox6)
        Me.Controls.Add(Me.DmsCheckBox5)
        Me.Controls.Add(Me.DmsCheckBox4)
        Me.Controls.Add(Me.DmsCheckBox3)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCalculate)
        Me.Name = "frmCytatecCalculatePremium"
        Me.Text = "Insurance Calculator"
        Me.Controls.SetChildIndex(Me.btnCalculate, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox7, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
