<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModelRemover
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModelRemover))
        Me.DmsMakeLookup = New DorleVo.DmsLookup
        Me.DmsModelLookup = New DorleVo.DmsLookup
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.DmsLabel3 = New DorleVo.DmsLabel
        Me.BtnRemove = New DorleVo.DmsButton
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
        'DmsMakeLookup
        '
        Me.DmsMakeLookup.AllowCreate = True
        Me.DmsMakeLookup.Amc = 1
        Me.DmsMakeLookup.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsMakeLookup.Appearance.Options.UseFont = True
        Me.DmsMakeLookup.DefaultValue = Nothing
        Me.DmsMakeLookup.Description = Nothing
        Me.DmsMakeLookup.DmsDataControl = Nothing
        Me.DmsMakeLookup.DmsRecordName = "Vehicle"
        Me.DmsMakeLookup.IsCompany = False
        Me.DmsMakeLookup.Location = New System.Drawing.Point(78, 12)
        Me.DmsMakeLookup.LookupAmc = "1"
        Me.DmsMakeLookup.LookupData = ""
        Me.DmsMakeLookup.LookupFileName = "MODEL.DATA"
        Me.DmsMakeLookup.LookupItemName = "MAKES"
        Me.DmsMakeLookup.Name = "DmsMakeLookup"
        Me.DmsMakeLookup.Size = New System.Drawing.Size(456, 24)
        Me.DmsMakeLookup.Svmc = 0
        Me.DmsMakeLookup.TabIndex = 2
        Me.DmsMakeLookup.Value = Nothing
        Me.DmsMakeLookup.Vmc = 1
        '
        'DmsModelLookup
        '
        Me.DmsModelLookup.AllowCreate = True
        Me.DmsModelLookup.Amc = 1
        Me.DmsModelLookup.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsModelLookup.Appearance.Options.UseFont = True
        Me.DmsModelLookup.DefaultValue = Nothing
        Me.DmsModelLookup.Description = Nothing
        Me.DmsModelLookup.DmsDataControl = Nothing
        Me.DmsModelLookup.DmsRecordName = "Vehicle"
        Me.DmsModelLookup.IsCompany = False
        Me.DmsModelLookup.Location = New System.Drawing.Point(78, 42)
        Me.DmsModelLookup.LookupAmc = "1"
        Me.DmsModelLookup.LookupData = ""
        Me.DmsModelLookup.LookupFileName = "MODEL.DATA"
        Me.DmsModelLookup.LookupItemName = Nothing
        Me.DmsModelLookup.Name = "DmsModelLookup"
        Me.DmsModelLookup.Size = New System.Drawing.Size(456, 24)
        Me.DmsModelLookup.Svmc = 0
        Me.DmsModelLookup.TabIndex = 3
        Me.DmsModelLookup.Value = Nothing
        Me.DmsModelLookup.Vmc = 2
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 12)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(25, 13)
        Me.DmsLabel2.TabIndex = 6
        Me.DmsLabel2.Text = "Make"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(12, 42)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(28, 13)
        Me.DmsLabel3.TabIndex = 7
        Me.DmsLabel3.Text = "Model"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'BtnRemove
        '
        Me.BtnRemove.DefaultButton = False
        Me.BtnRemove.DmsDataControl = Nothing
        Me.BtnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemove.Location = New System.Drawing.Point(697, 408)
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.Size = New System.Drawing.Size(91, 30)
        Me.BtnRemove.TabIndex = 8
        Me.BtnRemove.Text = "Remove"
        Me.BtnRemove.UseVisualStyleBackColor = False
        '
        'frmModelRemover
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.BtnRemove)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsModelLookup)
        Me.Controls.Add(Me.DmsMakeLookup)
        Me.IconOptions.Icon = CType(resources.GetObject("frmModelRemover.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmModelRemover"
        Me.Text = "frmModelRemover"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsMakeLookup, 0)
        Me.Controls.SetChildIndex(Me.DmsModelLookup, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.BtnRemove, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsMakeLookup As DorleVo.DmsLookup
    Friend WithEvents DmsModelLookup As DorleVo.DmsLookup
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents BtnRemove As DorleVo.DmsButton
End Class
