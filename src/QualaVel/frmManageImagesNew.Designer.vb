<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmManageImagesNew
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManageImagesNew))
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.btnClose = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnClearImages = New DorleVo.DmsButton()
        Me.lblTaskCount = New DorleVo.DmsLabel()
        Me.removeToolStripMenuItem = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.btnBin = New System.Windows.Forms.PictureBox()
        Me.btnUploadImage = New DorleVo.DmsButton()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        CType(Me.btnBin, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseForeColor = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(1300, 828)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 44)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(37, 840)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Image Status"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "ImageStatus"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(107, 840)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "VEHICLE.PREP.PIC.STATUS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'btnClearImages
        '
        Me.btnClearImages.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearImages.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearImages.Appearance.Options.UseBackColor = True
        Me.btnClearImages.Appearance.Options.UseForeColor = True
        Me.btnClearImages.DefaultButton = False
        Me.btnClearImages.DmsDataControl = Nothing
        Me.btnClearImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearImages.ImageOptions.Image = CType(resources.GetObject("btnClearImages.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClearImages.Location = New System.Drawing.Point(569, 828)
        Me.btnClearImages.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearImages.Name = "btnClearImages"
        Me.btnClearImages.Size = New System.Drawing.Size(122, 44)
        Me.btnClearImages.TabIndex = 4
        Me.btnClearImages.Text = "Clear Images"
        Me.btnClearImages.UseVisualStyleBackColor = False
        '
        'lblTaskCount
        '
        Me.lblTaskCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTaskCount.ImageAlign = Nothing
        Me.lblTaskCount.Location = New System.Drawing.Point(780, 843)
        Me.lblTaskCount.Name = "lblTaskCount"
        Me.lblTaskCount.Size = New System.Drawing.Size(0, 13)
        Me.lblTaskCount.TabIndex = 5
        Me.lblTaskCount.TextAlign = Nothing
        '
        'removeToolStripMenuItem
        '
        Me.removeToolStripMenuItem.Name = "removeToolStripMenuItem"
        Me.removeToolStripMenuItem.Size = New System.Drawing.Size(61, 4)
        Me.removeToolStripMenuItem.Text = "Remove"
        '
        'GalleryControl1
        '
        Me.GalleryControl1.AllowDrop = True
        Me.GalleryControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GalleryControl1.ContextMenuStrip = Me.removeToolStripMenuItem
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.Gallery.ImageSize = New System.Drawing.Size(200, 133)
        Me.GalleryControl1.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.Multiple
        Me.GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.GalleryControl1.Gallery.OptionsImageLoad.AsyncLoad = True
        Me.GalleryControl1.Location = New System.Drawing.Point(-5, 0)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(1737, 822)
        Me.GalleryControl1.TabIndex = 0
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(1716, 818)
        '
        'btnBin
        '
        Me.btnBin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBin.Image = My.Resources.Resources.OIP__6_
        Me.btnBin.Location = New System.Drawing.Point(713, 828)
        Me.btnBin.Name = "btnBin"
        Me.btnBin.Size = New System.Drawing.Size(65, 46)
        Me.btnBin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnBin.TabIndex = 7
        Me.btnBin.TabStop = False
        '
        'btnUploadImage
        '
        Me.btnUploadImage.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUploadImage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUploadImage.Appearance.Options.UseBackColor = True
        Me.btnUploadImage.Appearance.Options.UseForeColor = True
        Me.btnUploadImage.DefaultButton = False
        Me.btnUploadImage.DmsDataControl = Nothing
        Me.btnUploadImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadImage.ImageOptions.Image = CType(resources.GetObject("btnUploadImage.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUploadImage.Location = New System.Drawing.Point(1000, 828)
        Me.btnUploadImage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUploadImage.Name = "btnUploadImage"
        Me.btnUploadImage.Size = New System.Drawing.Size(122, 44)
        Me.btnUploadImage.TabIndex = 8
        Me.btnUploadImage.Text = "Upload Image(s)"
        Me.btnUploadImage.UseVisualStyleBackColor = False
        '
        'frmManageImagesNew
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1726, 1005)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnUploadImage)
        Me.Controls.Add(Me.btnBin)
        Me.Controls.Add(Me.lblTaskCount)
        Me.Controls.Add(Me.btnClearImages)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GalleryControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmManageImagesNew.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmManageImagesNew.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmManageImagesNew"
        Me.ScreenScale = 90
        Me.Text = "frmManageImagesNew  [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.GalleryControl1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnClearImages, 0)
        Me.Controls.SetChildIndex(Me.lblTaskCount, 0)
        Me.Controls.SetChildIndex(Me.btnBin, 0)
        Me.Controls.SetChildIndex(Me.btnUploadImage, 0)
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        CType(Me.btnBin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnClearImages As DorleVo.DmsButton
    Friend WithEvents lblTaskCount As DorleVo.DmsLabel
    Friend WithEvents removeToolStripMenuItem As ContextMenuStrip
    Friend WithEvents GalleryControl1 As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents btnBin As PictureBox
    Friend WithEvents btnUploadImage As DorleVo.DmsButton
End Class
