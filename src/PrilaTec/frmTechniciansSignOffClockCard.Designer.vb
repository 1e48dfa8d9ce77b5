<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechniciansSignOffClockCard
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
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents btnSignOff As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansSignOffClockCard))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.btnSignOff = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 585)
        Me.StatusBar1.Size = New System.Drawing.Size(920, 24)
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
        Me.Label1.Location = New System.Drawing.Point(21, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = Nothing
        '
        'txtDate
        '
        Me.txtDate.Amc = 2
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(92, 24)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.RecordName = "tmp"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(152, 24)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 2
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtDate.Vmc = 0
        '
        'btnSignOff
        '
        Me.btnSignOff.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSignOff.Appearance.Options.UseFont = True
        Me.btnSignOff.DefaultButton = False
        Me.btnSignOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSignOff.Location = New System.Drawing.Point(302, 24)
        Me.btnSignOff.Name = "btnSignOff"
        Me.btnSignOff.Size = New System.Drawing.Size(75, 23)
        Me.btnSignOff.TabIndex = 3
        Me.btnSignOff.Text = "Sign Off"
        Me.btnSignOff.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(90, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(975, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Once Signed off, it is no longer possible to update the clockings on a clock card." & _
    "  This also advises payroll that they can process pay reports"
        Me.Label2.TextAlign = Nothing
        '
        'frmTechniciansSignOffClockCard
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(920, 609)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSignOff)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTechniciansSignOffClockCard"
        Me.Text = "Sign Off Technicians Clock Card"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.btnSignOff, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
