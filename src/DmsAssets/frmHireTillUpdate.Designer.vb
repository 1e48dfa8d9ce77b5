<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireTillUpdate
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
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHireTillUpdate))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 313)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(440, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Agreement No"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Customer Name"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Hirer"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Payment Amount"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Payment Method"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Reference"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.MediumBlue
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(344, 280)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.TabIndex = 7
        Me.btnUpdate.Text = "Update"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Payment"
        Me.DmsTextBox1.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.xText
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 56)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Payment"
        Me.DmsTextBox2.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.xText
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 88)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Payment"
        Me.DmsTextBox3.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 10
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.xText
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 120)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Payment"
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 11
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.xAmount
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 184)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Payment"
        Me.DmsTextBox5.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 12
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.xText
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 6
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Credit Card", "Cash", "Cheque"}
        Me.DmsLookup1.DmsRecordName = "Payment"
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 152)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(256, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 13
        Me.DmsLookup1.Value = New String() {"1", "2", "3"}
        Me.DmsLookup1.Vmc = 0
        '
        'frmHireTillUpdate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 337)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmHireTillUpdate"
        Me.Text = "Receipt Update"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
