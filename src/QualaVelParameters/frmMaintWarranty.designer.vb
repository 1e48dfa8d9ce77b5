<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintWarranty
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tblWarranty As DorleVo.DmsTable
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnNewWarranty As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintWarranty))
        Me.tblWarranty = New DorleVo.DmsTable()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnNewWarranty = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()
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
        'tblWarranty
        '
        Me.tblWarranty.AllowManualSort = False
        Me.tblWarranty.AllowMultiSelect = False
        Me.tblWarranty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblWarranty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblWarranty.Appearance.Options.UseFont = True
        Me.tblWarranty.Backcolor = System.Drawing.Color.Empty
        Me.tblWarranty.CacheResults = False
        Me.tblWarranty.Checked = False
        Me.tblWarranty.Cols = 0
        Me.tblWarranty.ColumnAutoSize = True
        Me.tblWarranty.DmsDataControl = Nothing
        Me.tblWarranty.Location = New System.Drawing.Point(16, 32)
        Me.tblWarranty.Name = "tblWarranty"
        Me.tblWarranty.NoRefresh = False
        Me.tblWarranty.Size = New System.Drawing.Size(560, 200)
        Me.tblWarranty.TabIndex = 12
        Me.tblWarranty.TableStyle = DorleVo.DmsTable.Style.Table
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Warranty List"
        Me.Label1.TextAlign = Nothing
        '
        'btnNewWarranty
        '
        Me.btnNewWarranty.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNewWarranty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewWarranty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNewWarranty.Appearance.Options.UseBackColor = True
        Me.btnNewWarranty.Appearance.Options.UseFont = True
        Me.btnNewWarranty.Appearance.Options.UseForeColor = True
        Me.btnNewWarranty.DefaultButton = False
        Me.btnNewWarranty.DmsDataControl = Nothing
        Me.btnNewWarranty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewWarranty.Location = New System.Drawing.Point(16, 248)
        Me.btnNewWarranty.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNewWarranty.Name = "btnNewWarranty"
        Me.btnNewWarranty.Size = New System.Drawing.Size(75, 23)
        Me.btnNewWarranty.TabIndex = 8
        Me.btnNewWarranty.Text = "New"
        Me.btnNewWarranty.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(497, 248)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Save"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmMaintWarranty
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 300)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNewWarranty)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tblWarranty)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmMaintWarranty.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmMaintWarranty.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmMaintWarranty"
        Me.Text = "Warranty Maintenance [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tblWarranty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.btnNewWarranty, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
