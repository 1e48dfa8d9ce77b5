<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoadFundLicence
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

    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Button1 As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRoadFundLicence))
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Button1 = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 283)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(538, 24)
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(0, 0)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(536, 208)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.STANDARD
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(288, 248)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(376, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&No RFL"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumBlue
        Me.Button1.DefaultButton = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(464, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Enter RFL"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "CO2"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Location = New System.Drawing.Point(64, 216)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Search"
        Me.DmsTextBox1.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 6
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DEFAULT
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 2
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox1.Location = New System.Drawing.Point(8, 240)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "Search"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(168, 24)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 7
        Me.DmsCheckBox1.Text = "Include FRF/Showroom Tax"
        Me.DmsCheckBox1.Vmc = 0
        '
        'frmRoadFundLicence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(538, 307)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.DmsTable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRoadFundLicence"
        Me.ShowInTaskbar = False
        Me.Text = "Road Fund Licence"
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
