<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesKpiNoEnquiries
    Inherits frmSalesKpiBaseInterface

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesKpiNoEnquiries))
        DmsLabel1 = New DorleVo.DmsLabel()
        lblEnquiryCount = New DorleVo.DmsLabel()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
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
        ' DmsLabel1
        ' 
        DmsLabel1.Appearance.Font = New Font("Tahoma", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DmsLabel1.Appearance.Options.UseFont = True
        DmsLabel1.Appearance.Options.UseTextOptions = True
        DmsLabel1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        DmsLabel1.Dock = DockStyle.Top
        DmsLabel1.FlatStyle = FlatStyle.Flat
        DmsLabel1.ImageAlign = Nothing
        DmsLabel1.Location = New Point(0, 0)
        DmsLabel1.Name = "DmsLabel1"
        DmsLabel1.Size = New Size(98, 23)
        DmsLabel1.TabIndex = 1
        DmsLabel1.Text = "Enquiries"
        DmsLabel1.TextAlign = Nothing
        ' 
        ' lblEnquiryCount
        ' 
        lblEnquiryCount.Appearance.Font = New Font("Tahoma", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblEnquiryCount.Appearance.Options.UseFont = True
        lblEnquiryCount.Appearance.Options.UseTextOptions = True
        lblEnquiryCount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        lblEnquiryCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        lblEnquiryCount.Dock = DockStyle.Top
        lblEnquiryCount.FlatStyle = FlatStyle.Flat
        lblEnquiryCount.ImageAlign = Nothing
        lblEnquiryCount.Location = New Point(0, 23)
        lblEnquiryCount.Name = "lblEnquiryCount"
        lblEnquiryCount.Size = New Size(98, 36)
        lblEnquiryCount.TabIndex = 2
        lblEnquiryCount.Text = "..."
        lblEnquiryCount.TextAlign = Nothing
        Appearance.BackColor = Color.AliceBlue
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(98, 98)
        Controls.Add(lblEnquiryCount)
        Controls.Add(DmsLabel1)
        IconOptions.Icon = CType(resources.GetObject("frmSalesKpiNoEnquiries.IconOptions.Icon"), Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmSalesKpiNoEnquiries.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmSalesKpiNoEnquiries"
        Controls.SetChildIndex(DmsLabel1, 0)
        Controls.SetChildIndex(lblEnquiryCount, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents lblEnquiryCount As DorleVo.DmsLabel
End Class
