<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireTillRec
    Inherits TalvoTia.fmDmsBaseReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireTillRec))
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.btnReport = New DorleVo.DmsButton
        Me.btnClose = New DorleVo.DmsButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnReport)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Size = New System.Drawing.Size(1080, 64)
        '
        'DmsReport
        '
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        Me.DmsReport.DmsDataControl = DmsDataControl1
        Me.DmsReport.Location = New System.Drawing.Point(0, 66)
        Me.DmsReport.Size = New System.Drawing.Size(1080, 529)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 701)
        Me.StatusBar1.Size = New System.Drawing.Size(2760, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 22)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DTdate
        Me.DmsTextBox1.Vmc = 0
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.MediumBlue
        Me.btnReport.DefaultButton = True
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.White
        Me.btnReport.Location = New System.Drawing.Point(256, 22)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 2
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.MediumBlue
        Me.btnClose.DefaultButton = True
        Me.btnClose.Enabled = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(368, 22)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close Till"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmHireTillRec
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1080, 599)
        Me.Name = "frmHireTillRec"
        Me.Text = "Till Reconciliation Report"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
