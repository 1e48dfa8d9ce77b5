<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingBuildDataCleansedFlags
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents btnOk As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingBuildDataCleansedFlags))
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.btnOk = New DorleVo.DmsButton()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 190)
        Me.StatusBar1.Size = New System.Drawing.Size(632, 24)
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
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(24, 16)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Caption = "Exclude Deceased Customers"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Flags"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(208, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 1
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 1
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(24, 48)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Caption = "Exclude Gone Aways"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Flags"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(208, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 2
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 2
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 1
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(24, 80)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Caption = "Exclude M.P.S. Suppressed"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Flags"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(208, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 3
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 3
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 1
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(24, 112)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Caption = "Exclude T.P.S. Suppressed"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "Flags"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(208, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 4
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 4
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 1
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(24, 144)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Caption = "Exclude F.P.S. Suppressed"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "Flags"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(208, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 5
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 5
        '
        'btnOk
        '
        Me.btnOk.DefaultButton = True
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(312, 144)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'frmNewMarketingBuildDataCleansedFlags
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 214)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.DmsCheckBox5)
        Me.Controls.Add(Me.DmsCheckBox4)
        Me.Controls.Add(Me.DmsCheckBox3)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingBuildDataCleansedFlags"
        Me.Text = "Data Cleansing Flags"
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
