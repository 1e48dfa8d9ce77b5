Partial Class frmLoyaltyPoints
    Inherits dorlevo.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DmsTextBox
    Friend WithEvents btnSearch As DmsButton
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox2 As DmsTextBox
    Friend WithEvents DmsTextBox3 As DmsTextBox
    Friend WithEvents btnAllocatePoints As DmsButton
    Friend WithEvents btnRedeem As DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnAllocatePoints = New DorleVo.DmsButton()
        Me.btnRedeem = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 168)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(570, 24)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Card No"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "LoyaltyCard"
        Me.DmsTextBox1.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSearch.DefaultButton = True
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.ForeColor = System.Drawing.Color.White
        Me.btnSearch.Location = New System.Drawing.Point(288, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Points Available"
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
        Me.DmsTextBox2.RecordName = "Customer"
        Me.DmsTextBox2.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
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
        Me.DmsTextBox3.RecordName = "Customer"
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'btnAllocatePoints
        '
        Me.btnAllocatePoints.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAllocatePoints.DefaultButton = False
        Me.btnAllocatePoints.Enabled = False
        Me.btnAllocatePoints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllocatePoints.ForeColor = System.Drawing.Color.White
        Me.btnAllocatePoints.Location = New System.Drawing.Point(264, 96)
        Me.btnAllocatePoints.Name = "btnAllocatePoints"
        Me.btnAllocatePoints.TabIndex = 8
        Me.btnAllocatePoints.Text = "Award"
        '
        'btnRedeem
        '
        Me.btnRedeem.BackColor = System.Drawing.Color.MediumBlue
        Me.btnRedeem.DefaultButton = False
        Me.btnRedeem.Enabled = False
        Me.btnRedeem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRedeem.ForeColor = System.Drawing.Color.White
        Me.btnRedeem.Location = New System.Drawing.Point(360, 96)
        Me.btnRedeem.Name = "btnRedeem"
        Me.btnRedeem.TabIndex = 9
        Me.btnRedeem.Text = "Redeem"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.MediumBlue
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(475, 130)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        '
        'frmLoyaltyPoints
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(570, 192)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRedeem)
        Me.Controls.Add(Me.btnAllocatePoints)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLoyaltyPoints"
        Me.Text = "Loyalty Points"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.btnAllocatePoints, 0)
        Me.Controls.SetChildIndex(Me.btnRedeem, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DmsButton
End Class
