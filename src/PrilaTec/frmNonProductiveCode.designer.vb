<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNonProductiveCode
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNonProductiveCode))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnOk = New DorleVo.DmsButton()
        Me.lblPayType = New DorleVo.DmsLabel()
        Me.txtPayType = New DorleVo.DmsLookup()
        Me.lblPayDeduction = New DorleVo.DmsLabel()
        Me.txtPaydeduction = New DorleVo.DmsLookup()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 201)
        Me.StatusBar1.Size = New System.Drawing.Size(451, 24)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = Nothing
        Me.Label1.Location = New System.Drawing.Point(18, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 2
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = CStr(0)
        Me.DmsCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.ForeColor = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(18, 50)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "tmp"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 24)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.Text = "Payable?"
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(122, 17)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "tmp"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.MediumBlue
        Me.btnOk.DefaultButton = False
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.Location = New System.Drawing.Point(351, 160)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'lblPayType
        '
        Me.lblPayType.ForeColor = Nothing
        Me.lblPayType.Location = New System.Drawing.Point(18, 92)
        Me.lblPayType.Name = "lblPayType"
        Me.lblPayType.Size = New System.Drawing.Size(100, 23)
        Me.lblPayType.TabIndex = 5
        Me.lblPayType.Text = "Pay Type"
        Me.lblPayType.UseMnemonic = False
        Me.lblPayType.Visible = False
        '
        'txtPayType
        '
        Me.txtPayType.AllowCreate = False
        Me.txtPayType.Amc = 3
        Me.txtPayType.DefaultValue = ""
        Me.txtPayType.Description = Nothing
        Me.txtPayType.DmsRecordName = "tmp"
        Me.txtPayType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayType.Location = New System.Drawing.Point(122, 87)
        Me.txtPayType.LookupAmc = "1"
        Me.txtPayType.LookupFileName = "PROFILE.TABLES"
        Me.txtPayType.LookupItemName = "PAYROLL.TYPES"
        Me.txtPayType.Name = "txtPayType"
        Me.txtPayType.Size = New System.Drawing.Size(280, 24)
        Me.txtPayType.Svmc = 0
        Me.txtPayType.TabIndex = 4
        Me.txtPayType.Value = Nothing
        Me.txtPayType.Visible = False
        Me.txtPayType.Vmc = 0
        '
        'lblPayDeduction
        '
        Me.lblPayDeduction.ForeColor = Nothing
        Me.lblPayDeduction.Location = New System.Drawing.Point(18, 123)
        Me.lblPayDeduction.Name = "lblPayDeduction"
        Me.lblPayDeduction.Size = New System.Drawing.Size(100, 23)
        Me.lblPayDeduction.TabIndex = 7
        Me.lblPayDeduction.Text = "Pay deducted from :"
        Me.lblPayDeduction.UseMnemonic = False
        Me.lblPayDeduction.Visible = False
        '
        'txtPaydeduction
        '
        Me.txtPaydeduction.AllowCreate = False
        Me.txtPaydeduction.Amc = 4
        Me.txtPaydeduction.DefaultValue = ""
        Me.txtPaydeduction.Description = Nothing
        Me.txtPaydeduction.DmsRecordName = "tmp"
        Me.txtPaydeduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaydeduction.Location = New System.Drawing.Point(122, 118)
        Me.txtPaydeduction.LookupAmc = "1"
        Me.txtPaydeduction.LookupFileName = "PROFILE.TABLES"
        Me.txtPaydeduction.LookupItemName = "PAYROLL.TYPES"
        Me.txtPaydeduction.Name = "txtPaydeduction"
        Me.txtPaydeduction.Size = New System.Drawing.Size(280, 24)
        Me.txtPaydeduction.Svmc = 0
        Me.txtPaydeduction.TabIndex = 5
        Me.txtPaydeduction.Value = Nothing
        Me.txtPaydeduction.Visible = False
        Me.txtPaydeduction.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 5
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = CStr(0)
        Me.DmsCheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.ForeColor = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(282, 48)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.RecordName = "tmp"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(120, 32)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 9
        Me.DmsCheckBox2.Text = "Managers Auth to Clock"
        Me.DmsCheckBox2.Vmc = 0
        '
        'frmNonProductiveCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(451, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.txtPaydeduction)
        Me.Controls.Add(Me.lblPayDeduction)
        Me.Controls.Add(Me.txtPayType)
        Me.Controls.Add(Me.lblPayType)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmNonProductiveCode"
        Me.Text = "Setup Non Productive Code"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblPayType, 0)
        Me.Controls.SetChildIndex(Me.txtPayType, 0)
        Me.Controls.SetChildIndex(Me.lblPayDeduction, 0)
        Me.Controls.SetChildIndex(Me.txtPaydeduction, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents lblPayType As DorleVo.DmsLabel
    Friend WithEvents txtPayType As DorleVo.DmsLookup
    Friend WithEvents lblPayDeduction As DorleVo.DmsLabel
    Friend WithEvents txtPaydeduction As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
End Class
