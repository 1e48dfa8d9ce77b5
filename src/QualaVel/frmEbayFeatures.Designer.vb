<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEbayFeatures
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEbayFeatures))
        Me.dmstable1 = New DorleVo.DmsTable()
        Me.btnSaveFeatures = New DorleVo.DmsButton()
        Me.btnCancelFeatures = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 499)
        Me.StatusBar1.Size = New System.Drawing.Size(307, 24)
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
        'dmstable1
        '
        Me.dmstable1.AllowManualSort = False
        Me.dmstable1.AllowMultiSelect = False
        Me.dmstable1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmstable1.Backcolor = System.Drawing.Color.Empty
        Me.dmstable1.Checked = True
        Me.dmstable1.Cols = 1
        Me.dmstable1.ColumnAutoSize = True
        Me.dmstable1.DmsDataControl = Nothing
        Me.dmstable1.Location = New System.Drawing.Point(12, 12)
        Me.dmstable1.Name = "dmstable1"
        Me.dmstable1.NoRefresh = False
        Me.dmstable1.Size = New System.Drawing.Size(283, 440)
        Me.dmstable1.TabIndex = 1
        Me.dmstable1.TableStyle = DorleVo.DmsTable.Style.CheckStyle
        '
        'btnSaveFeatures
        '
        Me.btnSaveFeatures.DefaultButton = False
        Me.btnSaveFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveFeatures.Location = New System.Drawing.Point(12, 458)
        Me.btnSaveFeatures.Name = "btnSaveFeatures"
        Me.btnSaveFeatures.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveFeatures.TabIndex = 2
        Me.btnSaveFeatures.Text = "Save"
        Me.btnSaveFeatures.UseVisualStyleBackColor = False
        '
        'btnCancelFeatures
        '
        Me.btnCancelFeatures.DefaultButton = False
        Me.btnCancelFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelFeatures.Location = New System.Drawing.Point(220, 458)
        Me.btnCancelFeatures.Name = "btnCancelFeatures"
        Me.btnCancelFeatures.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelFeatures.TabIndex = 3
        Me.btnCancelFeatures.Text = "Cancel"
        Me.btnCancelFeatures.UseVisualStyleBackColor = False
        '
        'frmEbayFeatures
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 523)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancelFeatures)
        Me.Controls.Add(Me.btnSaveFeatures)
        Me.Controls.Add(Me.dmstable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEbayFeatures"
        Me.Text = "frmEbayCarFeatures"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.dmstable1, 0)
        Me.Controls.SetChildIndex(Me.btnSaveFeatures, 0)
        Me.Controls.SetChildIndex(Me.btnCancelFeatures, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dmstable1 As DorleVo.DmsTable
    Friend WithEvents btnSaveFeatures As DorleVo.DmsButton
    Friend WithEvents btnCancelFeatures As DorleVo.DmsButton
End Class
