<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailStockImages
    Inherits TalvoTia.frmDmsBase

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmailStockImages))
        Me.dmsTblStock = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.dmsBtnLookUpCustomer = New DorleVo.DmsButton()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.pnlCustName = New DevExpress.XtraEditors.PanelControl()
        Me.lblCustomerName = New DorleVo.DmsLabel()
        Me.pnlTxtEmail = New DevExpress.XtraEditors.PanelControl()
        Me.lblEmailAddress = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.pbImagePreview = New System.Windows.Forms.PictureBox()
        Me.dmsTblImages = New DorleVo.DmsTable()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        CType(Me.pnlCustName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCustName.SuspendLayout()
        CType(Me.pnlTxtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTxtEmail.SuspendLayout()
        CType(Me.pbImagePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 637)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'dmsTblStock
        '
        Me.dmsTblStock.AllowManualSort = False
        Me.dmsTblStock.AllowMultiSelect = False
        Me.dmsTblStock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTblStock.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblStock.Checked = False
        Me.dmsTblStock.Cols = 4
        Me.dmsTblStock.ColumnAutoSize = True
        Me.dmsTblStock.DmsDataControl = Nothing
        Me.dmsTblStock.Location = New System.Drawing.Point(12, 29)
        Me.dmsTblStock.Name = "dmsTblStock"
        Me.dmsTblStock.NoRefresh = False
        Me.dmsTblStock.Size = New System.Drawing.Size(966, 62)
        Me.dmsTblStock.TabIndex = 0
        Me.dmsTblStock.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(320, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Preview"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(898, 37)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton1.TabIndex = 8
        Me.DmsButton1.Text = "Compose"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'dmsBtnLookUpCustomer
        '
        Me.dmsBtnLookUpCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnLookUpCustomer.DefaultButton = False
        Me.dmsBtnLookUpCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnLookUpCustomer.Location = New System.Drawing.Point(810, 37)
        Me.dmsBtnLookUpCustomer.Name = "dmsBtnLookUpCustomer"
        Me.dmsBtnLookUpCustomer.Size = New System.Drawing.Size(80, 24)
        Me.dmsBtnLookUpCustomer.TabIndex = 2
        Me.dmsBtnLookUpCustomer.Text = "Search"
        Me.dmsBtnLookUpCustomer.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(442, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Name"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'pnlCustName
        '
        Me.pnlCustName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCustName.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCustName.Appearance.Options.UseBackColor = True
        Me.pnlCustName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnlCustName.Controls.Add(Me.lblCustomerName)
        Me.pnlCustName.Location = New System.Drawing.Point(482, 32)
        Me.pnlCustName.Name = "pnlCustName"
        Me.pnlCustName.Size = New System.Drawing.Size(312, 32)
        Me.pnlCustName.TabIndex = 25
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustomerName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomerName.ImageAlign = Nothing
        Me.lblCustomerName.Location = New System.Drawing.Point(8, 8)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(31, 13)
        Me.lblCustomerName.TabIndex = 0
        Me.lblCustomerName.Text = "Label6"
        Me.lblCustomerName.TextAlign = Nothing
        '
        'pnlTxtEmail
        '
        Me.pnlTxtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTxtEmail.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlTxtEmail.Appearance.Options.UseBackColor = True
        Me.pnlTxtEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnlTxtEmail.Controls.Add(Me.lblEmailAddress)
        Me.pnlTxtEmail.Location = New System.Drawing.Point(94, 32)
        Me.pnlTxtEmail.Name = "pnlTxtEmail"
        Me.pnlTxtEmail.Size = New System.Drawing.Size(340, 32)
        Me.pnlTxtEmail.TabIndex = 24
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmailAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmailAddress.ImageAlign = Nothing
        Me.lblEmailAddress.Location = New System.Drawing.Point(8, 8)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(31, 13)
        Me.lblEmailAddress.TabIndex = 0
        Me.lblEmailAddress.Text = "Label6"
        Me.lblEmailAddress.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(14, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Email Address"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'pbImagePreview
        '
        Me.pbImagePreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbImagePreview.BackColor = System.Drawing.Color.White
        Me.pbImagePreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbImagePreview.Location = New System.Drawing.Point(245, 29)
        Me.pbImagePreview.Name = "pbImagePreview"
        Me.pbImagePreview.Size = New System.Drawing.Size(733, 395)
        Me.pbImagePreview.TabIndex = 3
        Me.pbImagePreview.TabStop = False
        '
        'dmsTblImages
        '
        Me.dmsTblImages.AllowManualSort = False
        Me.dmsTblImages.AllowMultiSelect = False
        Me.dmsTblImages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dmsTblImages.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblImages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTblImages.Checked = True
        Me.dmsTblImages.Cols = 1
        Me.dmsTblImages.ColumnAutoSize = True
        Me.dmsTblImages.DmsDataControl = Nothing
        Me.dmsTblImages.Location = New System.Drawing.Point(12, 29)
        Me.dmsTblImages.Name = "dmsTblImages"
        Me.dmsTblImages.NoRefresh = False
        Me.dmsTblImages.Size = New System.Drawing.Size(223, 395)
        Me.dmsTblImages.TabIndex = 5
        Me.dmsTblImages.TableStyle = DorleVo.DmsTable.Style.List
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.dmsTblImages)
        Me.GroupControl1.Controls.Add(Me.pbImagePreview)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 213)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(990, 436)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "Images"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.pnlCustName)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.pnlTxtEmail)
        Me.GroupControl2.Controls.Add(Me.DmsButton1)
        Me.GroupControl2.Controls.Add(Me.Label7)
        Me.GroupControl2.Controls.Add(Me.dmsBtnLookUpCustomer)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 118)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(990, 86)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "Recepient"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.dmsTblStock)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 9)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(990, 100)
        Me.GroupControl3.TabIndex = 24
        Me.GroupControl3.Text = "Vehicle of interest"
        '
        'frmEmailStockImages
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEmailStockImages"
        Me.Text = "Emailing Images of Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.pnlCustName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCustName.ResumeLayout(False)
        Me.pnlCustName.PerformLayout()
        CType(Me.pnlTxtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTxtEmail.ResumeLayout(False)
        Me.pnlTxtEmail.PerformLayout()
        CType(Me.pbImagePreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dmsTblStock As DorleVo.DmsTable
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents dmsBtnLookUpCustomer As DorleVo.DmsButton
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents pnlTxtEmail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblEmailAddress As DorleVo.DmsLabel
    Friend WithEvents pnlCustName As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pbImagePreview As System.Windows.Forms.PictureBox
    Friend WithEvents dmsTblImages As DorleVo.DmsTable
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents lblCustomerName As DorleVo.DmsLabel
End Class
