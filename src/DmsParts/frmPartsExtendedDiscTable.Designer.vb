<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsExtendedDiscTable
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlMainArea As System.Windows.Forms.Panel
    Friend WithEvents dmsTblCodes As DorleVo.DmsTable
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsExtendedDiscTable))
        Me.pnlMainArea = New System.Windows.Forms.Panel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.lblFooter = New DorleVo.DmsLabel()
        Me.lblFran = New DorleVo.DmsLabel()
        Me.lblTitle = New DorleVo.DmsLabel()
        Me.lblBranch = New DorleVo.DmsLabel()
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlInner = New System.Windows.Forms.Panel()
        Me.dmsTblCodes = New DorleVo.DmsTable()
        Me.lblHeader = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.pdlg = New System.Windows.Forms.PrintDialog()
        Me.pnlMainArea.SuspendLayout()
        Me.pnlOuter.SuspendLayout()
        Me.pnlInner.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 717)
        Me.StatusBar1.Size = New System.Drawing.Size(592, 24)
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
        'pnlMainArea
        '
        Me.pnlMainArea.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMainArea.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMainArea.Controls.Add(Me.Label2)
        Me.pnlMainArea.Controls.Add(Me.Label1)
        Me.pnlMainArea.Controls.Add(Me.lblFooter)
        Me.pnlMainArea.Controls.Add(Me.lblFran)
        Me.pnlMainArea.Controls.Add(Me.lblTitle)
        Me.pnlMainArea.Controls.Add(Me.lblBranch)
        Me.pnlMainArea.Controls.Add(Me.pnlOuter)
        Me.pnlMainArea.Controls.Add(Me.lblHeader)
        Me.pnlMainArea.Location = New System.Drawing.Point(0, 8)
        Me.pnlMainArea.Name = "pnlMainArea"
        Me.pnlMainArea.Size = New System.Drawing.Size(584, 674)
        Me.pnlMainArea.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(40, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Franchise"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(40, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Branch"
        Me.Label1.TextAlign = Nothing
        '
        'lblFooter
        '
        Me.lblFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFooter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblFooter.Appearance.Options.UseFont = True
        Me.lblFooter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFooter.ImageAlign = Nothing
        Me.lblFooter.Location = New System.Drawing.Point(8, 650)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(304, 13)
        Me.lblFooter.TabIndex = 6
        Me.lblFooter.Text = "Showing extended discount values (all codes) for table: DEMO."
        Me.lblFooter.TextAlign = Nothing
        '
        'lblFran
        '
        Me.lblFran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFran.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblFran.Appearance.Options.UseFont = True
        Me.lblFran.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFran.ImageAlign = Nothing
        Me.lblFran.Location = New System.Drawing.Point(112, 64)
        Me.lblFran.Name = "lblFran"
        Me.lblFran.Size = New System.Drawing.Size(74, 13)
        Me.lblFran.TabIndex = 5
        Me.lblFran.Text = "Franchise: XYZ"
        Me.lblFran.TextAlign = Nothing
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle.ImageAlign = Nothing
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(428, 18)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "Navigator Extended Discount Matrix - @ 09.09.2013"
        Me.lblTitle.TextAlign = Nothing
        '
        'lblBranch
        '
        Me.lblBranch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblBranch.Appearance.Options.UseFont = True
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.ImageAlign = Nothing
        Me.lblBranch.Location = New System.Drawing.Point(112, 40)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(46, 13)
        Me.lblBranch.TabIndex = 3
        Me.lblBranch.Text = "Branch: 1"
        Me.lblBranch.TextAlign = Nothing
        '
        'pnlOuter
        '
        Me.pnlOuter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOuter.BackColor = System.Drawing.Color.RoyalBlue
        Me.pnlOuter.Controls.Add(Me.pnlInner)
        Me.pnlOuter.Location = New System.Drawing.Point(8, 112)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(568, 530)
        Me.pnlOuter.TabIndex = 2
        '
        'pnlInner
        '
        Me.pnlInner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInner.BackColor = System.Drawing.Color.White
        Me.pnlInner.Controls.Add(Me.dmsTblCodes)
        Me.pnlInner.Location = New System.Drawing.Point(4, 4)
        Me.pnlInner.Name = "pnlInner"
        Me.pnlInner.Size = New System.Drawing.Size(560, 522)
        Me.pnlInner.TabIndex = 1
        '
        'dmsTblCodes
        '
        Me.dmsTblCodes.AllowManualSort = False
        Me.dmsTblCodes.AllowMultiSelect = False
        Me.dmsTblCodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTblCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblCodes.Appearance.Options.UseFont = True
        Me.dmsTblCodes.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblCodes.Checked = False
        Me.dmsTblCodes.Cols = 0
        Me.dmsTblCodes.ColumnAutoSize = True
        Me.dmsTblCodes.DmsDataControl = Nothing
        Me.dmsTblCodes.Location = New System.Drawing.Point(2, 2)
        Me.dmsTblCodes.Name = "dmsTblCodes"
        Me.dmsTblCodes.NoRefresh = False
        Me.dmsTblCodes.Size = New System.Drawing.Size(556, 518)
        Me.dmsTblCodes.TabIndex = 0
        Me.dmsTblCodes.TableStyle = DorleVo.DmsTable.Style.Classic
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHeader.ImageAlign = Nothing
        Me.lblHeader.Location = New System.Drawing.Point(8, 96)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(304, 13)
        Me.lblHeader.TabIndex = 1
        Me.lblHeader.Text = "Showing extended discount values (all codes) for table: DEMO."
        Me.lblHeader.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(509, 688)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 2
        Me.DmsButton1.Text = "Print"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'pdlg
        '
        '
        'frmPartsExtendedDiscTable
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 741)
        Me.Controls.Add(Me.pnlMainArea)
        Me.Controls.Add(Me.DmsButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPartsExtendedDiscTable"
        Me.Text = "Print Extended Discount Code Matrix"
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pnlMainArea, 0)
        Me.pnlMainArea.ResumeLayout(False)
        Me.pnlMainArea.PerformLayout()
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlInner.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlInner As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As DorleVo.DmsLabel
    Friend WithEvents lblBranch As DorleVo.DmsLabel
    Friend WithEvents lblTitle As DorleVo.DmsLabel
    Friend WithEvents lblFran As DorleVo.DmsLabel
    Friend WithEvents pdlg As System.Windows.Forms.PrintDialog
    Friend WithEvents lblFooter As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
End Class
