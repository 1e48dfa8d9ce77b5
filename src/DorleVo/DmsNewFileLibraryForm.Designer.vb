<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsNewFileLibraryForm
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DmsNewFileLibraryForm))
        Me.FileListC = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AddButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ScannButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DescriptionBox = New System.Windows.Forms.TextBox()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileListC
        '
        Me.FileListC.AllowDrop = True
        Me.FileListC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FileListC.BackColor = System.Drawing.SystemColors.Window
        Me.FileListC.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.FileListC.FullRowSelect = True
        Me.FileListC.GridLines = True
        Me.FileListC.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FileListC.HideSelection = False
        Me.FileListC.Location = New System.Drawing.Point(3, 3)
        Me.FileListC.MultiSelect = False
        Me.FileListC.Name = "FileListC"
        Me.FileListC.Size = New System.Drawing.Size(145, 541)
        Me.FileListC.TabIndex = 0
        Me.FileListC.UseCompatibleStateImageBehavior = False
        Me.FileListC.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Type"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 172
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "path"
        Me.ColumnHeader3.Width = 0
        '
        'AddButton
        '
        Me.AddButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddButton.ImageOptions.Image = CType(resources.GetObject("AddButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(3, 548)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(63, 23)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add"
        '
        'ScannButton
        '
        Me.ScannButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ScannButton.ImageOptions.Image = CType(resources.GetObject("ScannButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ScannButton.Location = New System.Drawing.Point(154, 550)
        Me.ScannButton.Name = "ScannButton"
        Me.ScannButton.Size = New System.Drawing.Size(63, 23)
        Me.ScannButton.TabIndex = 2
        Me.ScannButton.Text = "Scan"
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.ImageOptions.Image = CType(resources.GetObject("DeleteButton.ImageOptions.Image"), System.Drawing.Image)
        Me.DeleteButton.Location = New System.Drawing.Point(280, 550)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(63, 23)
        Me.DeleteButton.TabIndex = 3
        Me.DeleteButton.Text = "Delete"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(3, 547)
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.Size = New System.Drawing.Size(145, 24)
        Me.DescriptionBox.TabIndex = 4
        Me.DescriptionBox.Text = "Enter Description of File"
        Me.DescriptionBox.Visible = False
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpload.ImageOptions.Image = CType(resources.GetObject("btnUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpload.Location = New System.Drawing.Point(223, 550)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(51, 23)
        Me.btnUpload.TabIndex = 5
        Me.btnUpload.Text = "Load"
        Me.btnUpload.Visible = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.GalleryControl1)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(159, 12)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(730, 532)
        Me.DmsGroupControl1.TabIndex = 6
        Me.DmsGroupControl1.Text = "Documents / Images"
        '
        'GalleryControl1
        '
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GalleryControl1.Gallery.AllowFilter = False
        Me.GalleryControl1.Gallery.BackgroundImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.GalleryControl1.Gallery.ImageSize = New System.Drawing.Size(300, 300)
        Me.GalleryControl1.Gallery.OptionsImageLoad.AsyncLoad = True
        Me.GalleryControl1.Gallery.OptionsImageLoad.RandomShow = False
        Me.GalleryControl1.Gallery.ShowGroupCaption = False
        Me.GalleryControl1.Gallery.ShowItemText = True
        Me.GalleryControl1.Location = New System.Drawing.Point(4, 25)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(722, 503)
        Me.GalleryControl1.TabIndex = 0
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(701, 499)
        '
        'DmsNewFileLibraryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.ScannButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.FileListC)
        Me.Name = "DmsNewFileLibraryForm"
        Me.Size = New System.Drawing.Size(906, 576)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileListC As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ScannButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GalleryControl1 As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
End Class
