<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechniciansChangeNonProductive
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtNp10 As DorleVo.DmsLabel
    Friend WithEvents txtNp9 As DorleVo.DmsLabel
    Friend WithEvents txtNp8 As DorleVo.DmsLabel
    Friend WithEvents txtNp7 As DorleVo.DmsLabel
    Friend WithEvents txtNp6 As DorleVo.DmsLabel
    Friend WithEvents txtNp5 As DorleVo.DmsLabel
    Friend WithEvents txtNp4 As DorleVo.DmsLabel
    Friend WithEvents txtNp3 As DorleVo.DmsLabel
    Friend WithEvents txtNp2 As DorleVo.DmsLabel
    Friend WithEvents txtNp1 As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansChangeNonProductive))
        Me.txtNp10 = New DorleVo.DmsLabel()
        Me.txtNp9 = New DorleVo.DmsLabel()
        Me.txtNp8 = New DorleVo.DmsLabel()
        Me.txtNp7 = New DorleVo.DmsLabel()
        Me.txtNp6 = New DorleVo.DmsLabel()
        Me.txtNp5 = New DorleVo.DmsLabel()
        Me.txtNp4 = New DorleVo.DmsLabel()
        Me.txtNp3 = New DorleVo.DmsLabel()
        Me.txtNp2 = New DorleVo.DmsLabel()
        Me.txtNp1 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 454)
        Me.StatusBar1.Size = New System.Drawing.Size(216, 24)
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
        'txtNp10
        '
        Me.txtNp10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp10.Appearance.Options.UseFont = True
        Me.txtNp10.Appearance.Options.UseTextOptions = True
        Me.txtNp10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp10.ImageAlign = Nothing
        Me.txtNp10.Location = New System.Drawing.Point(124, 380)
        Me.txtNp10.Name = "txtNp10"
        Me.txtNp10.Size = New System.Drawing.Size(77, 35)
        Me.txtNp10.TabIndex = 42
        Me.txtNp10.Tag = "10"
        Me.txtNp10.Text = "Np10"
        Me.txtNp10.TextAlign = "MiddleCenter"
        Me.txtNp10.Visible = False
        '
        'txtNp9
        '
        Me.txtNp9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp9.Appearance.Options.UseFont = True
        Me.txtNp9.Appearance.Options.UseTextOptions = True
        Me.txtNp9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp9.ImageAlign = Nothing
        Me.txtNp9.Location = New System.Drawing.Point(124, 289)
        Me.txtNp9.Name = "txtNp9"
        Me.txtNp9.Size = New System.Drawing.Size(77, 35)
        Me.txtNp9.TabIndex = 41
        Me.txtNp9.Tag = "9"
        Me.txtNp9.Text = "Np9"
        Me.txtNp9.TextAlign = "MiddleCenter"
        Me.txtNp9.Visible = False
        '
        'txtNp8
        '
        Me.txtNp8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp8.Appearance.Options.UseFont = True
        Me.txtNp8.Appearance.Options.UseTextOptions = True
        Me.txtNp8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp8.ImageAlign = Nothing
        Me.txtNp8.Location = New System.Drawing.Point(124, 198)
        Me.txtNp8.Name = "txtNp8"
        Me.txtNp8.Size = New System.Drawing.Size(77, 35)
        Me.txtNp8.TabIndex = 40
        Me.txtNp8.Tag = "8"
        Me.txtNp8.Text = "Np8"
        Me.txtNp8.TextAlign = "MiddleCenter"
        Me.txtNp8.Visible = False
        '
        'txtNp7
        '
        Me.txtNp7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp7.Appearance.Options.UseFont = True
        Me.txtNp7.Appearance.Options.UseTextOptions = True
        Me.txtNp7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp7.ImageAlign = Nothing
        Me.txtNp7.Location = New System.Drawing.Point(124, 107)
        Me.txtNp7.Name = "txtNp7"
        Me.txtNp7.Size = New System.Drawing.Size(77, 35)
        Me.txtNp7.TabIndex = 39
        Me.txtNp7.Tag = "7"
        Me.txtNp7.Text = "Np7"
        Me.txtNp7.TextAlign = "MiddleCenter"
        Me.txtNp7.Visible = False
        '
        'txtNp6
        '
        Me.txtNp6.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp6.Appearance.Options.UseBackColor = True
        Me.txtNp6.Appearance.Options.UseFont = True
        Me.txtNp6.Appearance.Options.UseTextOptions = True
        Me.txtNp6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp6.ImageAlign = Nothing
        Me.txtNp6.Location = New System.Drawing.Point(124, 16)
        Me.txtNp6.Name = "txtNp6"
        Me.txtNp6.Size = New System.Drawing.Size(77, 35)
        Me.txtNp6.TabIndex = 38
        Me.txtNp6.Tag = "6"
        Me.txtNp6.Text = "Np6"
        Me.txtNp6.TextAlign = "MiddleCenter"
        Me.txtNp6.Visible = False
        '
        'txtNp5
        '
        Me.txtNp5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp5.Appearance.Options.UseFont = True
        Me.txtNp5.Appearance.Options.UseTextOptions = True
        Me.txtNp5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp5.ImageAlign = Nothing
        Me.txtNp5.Location = New System.Drawing.Point(16, 380)
        Me.txtNp5.Name = "txtNp5"
        Me.txtNp5.Size = New System.Drawing.Size(77, 35)
        Me.txtNp5.TabIndex = 37
        Me.txtNp5.Tag = "5"
        Me.txtNp5.Text = "Np5"
        Me.txtNp5.TextAlign = "MiddleCenter"
        Me.txtNp5.Visible = False
        '
        'txtNp4
        '
        Me.txtNp4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp4.Appearance.Options.UseFont = True
        Me.txtNp4.Appearance.Options.UseTextOptions = True
        Me.txtNp4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp4.ImageAlign = Nothing
        Me.txtNp4.Location = New System.Drawing.Point(16, 290)
        Me.txtNp4.Name = "txtNp4"
        Me.txtNp4.Size = New System.Drawing.Size(77, 35)
        Me.txtNp4.TabIndex = 36
        Me.txtNp4.Tag = "4"
        Me.txtNp4.Text = "Np4"
        Me.txtNp4.TextAlign = "MiddleCenter"
        Me.txtNp4.Visible = False
        '
        'txtNp3
        '
        Me.txtNp3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp3.Appearance.Options.UseFont = True
        Me.txtNp3.Appearance.Options.UseTextOptions = True
        Me.txtNp3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp3.ImageAlign = Nothing
        Me.txtNp3.Location = New System.Drawing.Point(16, 199)
        Me.txtNp3.Name = "txtNp3"
        Me.txtNp3.Size = New System.Drawing.Size(77, 35)
        Me.txtNp3.TabIndex = 35
        Me.txtNp3.Tag = "3"
        Me.txtNp3.Text = "Np3"
        Me.txtNp3.TextAlign = "MiddleCenter"
        Me.txtNp3.Visible = False
        '
        'txtNp2
        '
        Me.txtNp2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp2.Appearance.Options.UseFont = True
        Me.txtNp2.Appearance.Options.UseTextOptions = True
        Me.txtNp2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp2.ImageAlign = Nothing
        Me.txtNp2.Location = New System.Drawing.Point(16, 108)
        Me.txtNp2.Name = "txtNp2"
        Me.txtNp2.Size = New System.Drawing.Size(77, 35)
        Me.txtNp2.TabIndex = 34
        Me.txtNp2.Tag = "2"
        Me.txtNp2.Text = "Np2"
        Me.txtNp2.TextAlign = "MiddleCenter"
        Me.txtNp2.Visible = False
        '
        'txtNp1
        '
        Me.txtNp1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp1.Appearance.Options.UseBackColor = True
        Me.txtNp1.Appearance.Options.UseFont = True
        Me.txtNp1.Appearance.Options.UseTextOptions = True
        Me.txtNp1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtNp1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtNp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp1.ImageAlign = Nothing
        Me.txtNp1.Location = New System.Drawing.Point(16, 16)
        Me.txtNp1.Name = "txtNp1"
        Me.txtNp1.Size = New System.Drawing.Size(77, 35)
        Me.txtNp1.TabIndex = 33
        Me.txtNp1.Tag = "1"
        Me.txtNp1.Text = "Np1"
        Me.txtNp1.TextAlign = "MiddleCenter"
        Me.txtNp1.Visible = False
        '
        'frmTechniciansChangeNonProductive
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(216, 478)
        Me.Controls.Add(Me.txtNp10)
        Me.Controls.Add(Me.txtNp9)
        Me.Controls.Add(Me.txtNp8)
        Me.Controls.Add(Me.txtNp7)
        Me.Controls.Add(Me.txtNp6)
        Me.Controls.Add(Me.txtNp5)
        Me.Controls.Add(Me.txtNp4)
        Me.Controls.Add(Me.txtNp3)
        Me.Controls.Add(Me.txtNp2)
        Me.Controls.Add(Me.txtNp1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTechniciansChangeNonProductive"
        Me.Text = "Non Productive"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.txtNp1, 0)
        Me.Controls.SetChildIndex(Me.txtNp2, 0)
        Me.Controls.SetChildIndex(Me.txtNp3, 0)
        Me.Controls.SetChildIndex(Me.txtNp4, 0)
        Me.Controls.SetChildIndex(Me.txtNp5, 0)
        Me.Controls.SetChildIndex(Me.txtNp6, 0)
        Me.Controls.SetChildIndex(Me.txtNp7, 0)
        Me.Controls.SetChildIndex(Me.txtNp8, 0)
        Me.Controls.SetChildIndex(Me.txtNp9, 0)
        Me.Controls.SetChildIndex(Me.txtNp10, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
