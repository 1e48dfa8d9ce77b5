<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleExtendedInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleExtendedInfo))
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        btnClose = New DorleVo.DmsButton()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), Windows.Forms.ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Bottom Or Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right
        PanelControl1.Location = New Drawing.Point(0, 1)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Drawing.Size(798, 624)
        PanelControl1.TabIndex = 1
        ' 
        ' btnClose
        ' 
        btnClose.Anchor = Windows.Forms.AnchorStyles.Bottom Or Windows.Forms.AnchorStyles.Right
        btnClose.Appearance.BackColor = Drawing.Color.SeaGreen
        btnClose.Appearance.ForeColor = Drawing.Color.White
        btnClose.Appearance.Options.UseBackColor = True
        btnClose.Appearance.Options.UseForeColor = True
        btnClose.DefaultButton = True
        btnClose.DialogResult = Windows.Forms.DialogResult.OK
        btnClose.DmsDataControl = Nothing
        btnClose.FlatStyle = Windows.Forms.FlatStyle.Flat
        btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnClose.Location = New Drawing.Point(688, 631)
        btnClose.Name = "btnClose"
        btnClose.Size = New Drawing.Size(98, 44)
        btnClose.TabIndex = 2
        btnClose.Text = "Close"
        btnClose.UseVisualStyleBackColor = False
        ' 
        ' frmVehicleExtendedInfo
        ' 
        Appearance.BackColor = Drawing.Color.White
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New Drawing.SizeF(6F, 13F)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        ClientSize = New Drawing.Size(798, 687)
        Controls.Add(btnClose)
        Controls.Add(PanelControl1)
        IconOptions.Icon = CType(resources.GetObject("frmVehicleExtendedInfo.IconOptions.Icon"), Drawing.Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmVehicleExtendedInfo.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmVehicleExtendedInfo"
        Text = "frmVehicleExtendedInfo"
        Controls.SetChildIndex(PanelControl1, 0)
        Controls.SetChildIndex(btnClose, 0)
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
