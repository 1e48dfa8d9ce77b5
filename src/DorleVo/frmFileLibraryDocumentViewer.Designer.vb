<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileLibraryDocumentViewer
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFileLibraryDocumentViewer))
Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
Me.DmsButton1 = New DorleVo.DmsButton()
Me.btnedit = New DorleVo.DmsButton()
CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'PictureEdit1
'
Me.PictureEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.PictureEdit1.Location = New System.Drawing.Point(-1, -2)
Me.PictureEdit1.Name = "PictureEdit1"
Me.PictureEdit1.Properties.AllowZoom = DevExpress.Utils.DefaultBoolean.[False]
Me.PictureEdit1.Properties.ShowEditMenuItem = DevExpress.Utils.DefaultBoolean.[True]
Me.PictureEdit1.Properties.ShowMenu = False
Me.PictureEdit1.Properties.ShowScrollBars = True
Me.PictureEdit1.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[False]
Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
Me.PictureEdit1.Size = New System.Drawing.Size(657, 564)
Me.PictureEdit1.TabIndex = 0
'
'PdfViewer1
'
Me.PdfViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.PdfViewer1.AutoScroll = True
Me.PdfViewer1.Location = New System.Drawing.Point(-1, -2)
Me.PdfViewer1.Name = "PdfViewer1"
Me.PdfViewer1.Size = New System.Drawing.Size(656, 564)
Me.PdfViewer1.TabIndex = 2
Me.PdfViewer1.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
'
'DmsButton1
'
Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.SeaGreen
Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
Me.DmsButton1.Appearance.Options.UseBackColor = True
Me.DmsButton1.Appearance.Options.UseForeColor = True
Me.DmsButton1.DefaultButton = True
Me.DmsButton1.DmsDataControl = Nothing
Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.DmsButton1.ImageOptions.Image = CType(resources.GetObject("DmsButton1.ImageOptions.Image"), System.Drawing.Image)
Me.DmsButton1.Location = New System.Drawing.Point(565, 567)
Me.DmsButton1.Name = "DmsButton1"
Me.DmsButton1.Size = New System.Drawing.Size(90, 33)
Me.DmsButton1.TabIndex = 1
Me.DmsButton1.Text = "Close"
Me.DmsButton1.UseVisualStyleBackColor = False
'
'btnedit
'
Me.btnedit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.btnedit.Appearance.BackColor = System.Drawing.Color.SkyBlue
Me.btnedit.Appearance.ForeColor = System.Drawing.Color.White
Me.btnedit.Appearance.Options.UseBackColor = True
Me.btnedit.Appearance.Options.UseForeColor = True
Me.btnedit.DefaultButton = False
Me.btnedit.DmsDataControl = Nothing
Me.btnedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.btnedit.ImageOptions.Image = CType(resources.GetObject("btnedit.ImageOptions.Image"), System.Drawing.Image)
Me.btnedit.Location = New System.Drawing.Point(292, 567)
Me.btnedit.Name = "btnedit"
Me.btnedit.Size = New System.Drawing.Size(85, 33)
Me.btnedit.TabIndex = 3
Me.btnedit.Text = "Edit"
Me.btnedit.UseVisualStyleBackColor = False
Me.btnedit.Visible = False
'
'frmFileLibraryDocumentViewer
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(655, 603)
Me.ControlBox = False
Me.Controls.Add(Me.btnedit)
Me.Controls.Add(Me.PdfViewer1)
Me.Controls.Add(Me.DmsButton1)
Me.Controls.Add(Me.PictureEdit1)
Me.Name = "frmFileLibraryDocumentViewer"
CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents DmsButton1 As DmsButton
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents btnedit As DmsButton
End Class
