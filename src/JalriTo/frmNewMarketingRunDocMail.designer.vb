<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingRunDocMail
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNewMarketingRunDocMail))
        Me.pnlDispArea = New System.Windows.Forms.Panel()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.pnlProof = New System.Windows.Forms.Panel()
        Me.pnlInfoBg = New System.Windows.Forms.Panel()
        Me.pnlInfoFG = New System.Windows.Forms.Panel()
        Me.lblInfo = New DorleVo.DmsLabel()
        Me.picProof = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblStep3 = New DorleVo.DmsLabel()
        Me.lblStep2 = New DorleVo.DmsLabel()
        Me.lblWarning = New DorleVo.DmsLabel()
        Me.lnkEstInfo = New System.Windows.Forms.LinkLabel()
        Me.pnlSides = New System.Windows.Forms.Panel()
        Me.txtSides = New System.Windows.Forms.TextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.chkFirst = New System.Windows.Forms.CheckBox()
        Me.chkStd = New System.Windows.Forms.CheckBox()
        Me.lblTargets = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.lblTemplate = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.dmsBtnEstimate = New DorleVo.DmsButton()
        Me.dmsBtnSubmit = New DorleVo.DmsButton()
        Me.lblEstimate = New DorleVo.DmsLabel()
        Me.lblBalance = New DorleVo.DmsLabel()
        Me.dmsBtnTopUp = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblStep1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.dmsBtnProof = New DorleVo.DmsButton()
        Me.dmsTblTemplates = New DorleVo.DmsTable()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.pnlDispArea.SuspendLayout()
        Me.pnlProof.SuspendLayout()
        Me.pnlInfoBg.SuspendLayout()
        Me.pnlInfoFG.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlSides.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 554)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(776, 24)
        '
        'pnlDispArea
        '
        Me.pnlDispArea.Controls.Add(Me.HScrollBar1)
        Me.pnlDispArea.Controls.Add(Me.pnlProof)
        Me.pnlDispArea.Controls.Add(Me.GroupBox2)
        Me.pnlDispArea.Controls.Add(Me.GroupBox1)
        Me.pnlDispArea.Controls.Add(Me.VScrollBar1)
        Me.pnlDispArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDispArea.Location = New System.Drawing.Point(0, 0)
        Me.pnlDispArea.Name = "pnlDispArea"
        Me.pnlDispArea.Size = New System.Drawing.Size(776, 578)
        Me.pnlDispArea.TabIndex = 1
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBar1.Location = New System.Drawing.Point(310, 520)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(426, 17)
        Me.HScrollBar1.TabIndex = 9
        '
        'pnlProof
        '
        Me.pnlProof.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProof.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProof.Controls.Add(Me.pnlInfoBg)
        Me.pnlProof.Controls.Add(Me.picProof)
        Me.pnlProof.Location = New System.Drawing.Point(312, 22)
        Me.pnlProof.Name = "pnlProof"
        Me.pnlProof.Size = New System.Drawing.Size(424, 498)
        Me.pnlProof.TabIndex = 6
        '
        'pnlInfoBg
        '
        Me.pnlInfoBg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInfoBg.BackColor = System.Drawing.Color.Lavender
        Me.pnlInfoBg.Controls.Add(Me.pnlInfoFG)
        Me.pnlInfoBg.Location = New System.Drawing.Point(0, 0)
        Me.pnlInfoBg.Name = "pnlInfoBg"
        Me.pnlInfoBg.Size = New System.Drawing.Size(424, 496)
        Me.pnlInfoBg.TabIndex = 1
        Me.pnlInfoBg.Visible = False
        '
        'pnlInfoFG
        '
        Me.pnlInfoFG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInfoFG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlInfoFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInfoFG.Controls.Add(Me.lblInfo)
        Me.pnlInfoFG.Location = New System.Drawing.Point(8, 8)
        Me.pnlInfoFG.Name = "pnlInfoFG"
        Me.pnlInfoFG.Size = New System.Drawing.Size(408, 480)
        Me.pnlInfoFG.TabIndex = 0
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = Nothing
        Me.lblInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(392, 464)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Label2"
        '
        'picProof
        '
        Me.picProof.Image = CType(resources.GetObject("picProof.Image"), System.Drawing.Image)
        Me.picProof.Location = New System.Drawing.Point(5, 5)
        Me.picProof.Name = "picProof"
        Me.picProof.Size = New System.Drawing.Size(376, 504)
        Me.picProof.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picProof.TabIndex = 0
        Me.picProof.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblStep3)
        Me.GroupBox2.Controls.Add(Me.lblStep2)
        Me.GroupBox2.Controls.Add(Me.lblWarning)
        Me.GroupBox2.Controls.Add(Me.lnkEstInfo)
        Me.GroupBox2.Controls.Add(Me.pnlSides)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.chkFirst)
        Me.GroupBox2.Controls.Add(Me.chkStd)
        Me.GroupBox2.Controls.Add(Me.lblTargets)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblTemplate)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.dmsBtnEstimate)
        Me.GroupBox2.Controls.Add(Me.dmsBtnSubmit)
        Me.GroupBox2.Controls.Add(Me.lblEstimate)
        Me.GroupBox2.Controls.Add(Me.lblBalance)
        Me.GroupBox2.Controls.Add(Me.dmsBtnTopUp)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 272)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 264)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Payment"
        '
        'lblStep3
        '
        Me.lblStep3.ForeColor = Nothing
        Me.lblStep3.Location = New System.Drawing.Point(192, 208)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(64, 16)
        Me.lblStep3.TabIndex = 19
        Me.lblStep3.Text = "Step 3:"
        '
        'lblStep2
        '
        Me.lblStep2.ForeColor = Nothing
        Me.lblStep2.Location = New System.Drawing.Point(192, 64)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(64, 16)
        Me.lblStep2.TabIndex = 18
        Me.lblStep2.Text = "Step 2:"
        '
        'lblWarning
        '
        Me.lblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(88, 152)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(184, 16)
        Me.lblWarning.TabIndex = 17
        Me.lblWarning.Text = "Your balance is low, please top up!"
        '
        'lnkEstInfo
        '
        Me.lnkEstInfo.Location = New System.Drawing.Point(208, 56)
        Me.lnkEstInfo.Name = "lnkEstInfo"
        Me.lnkEstInfo.Size = New System.Drawing.Size(64, 16)
        Me.lnkEstInfo.TabIndex = 16
        Me.lnkEstInfo.TabStop = True
        Me.lnkEstInfo.Text = "info"
        Me.lnkEstInfo.Visible = False
        '
        'pnlSides
        '
        Me.pnlSides.BackColor = System.Drawing.Color.White
        Me.pnlSides.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSides.Controls.Add(Me.txtSides)
        Me.pnlSides.Location = New System.Drawing.Point(112, 88)
        Me.pnlSides.Name = "pnlSides"
        Me.pnlSides.Size = New System.Drawing.Size(56, 24)
        Me.pnlSides.TabIndex = 15
        '
        'txtSides
        '
        Me.txtSides.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSides.Location = New System.Drawing.Point(2, 5)
        Me.txtSides.Name = "txtSides"
        Me.txtSides.Size = New System.Drawing.Size(48, 13)
        Me.txtSides.TabIndex = 2
        Me.txtSides.Text = "1"
        Me.txtSides.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "No. Sides per Doc"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkFirst
        '
        Me.chkFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFirst.Location = New System.Drawing.Point(104, 228)
        Me.chkFirst.Name = "chkFirst"
        Me.chkFirst.Size = New System.Drawing.Size(72, 24)
        Me.chkFirst.TabIndex = 6
        Me.chkFirst.Text = "1st Class"
        '
        'chkStd
        '
        Me.chkStd.Checked = True
        Me.chkStd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkStd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStd.Location = New System.Drawing.Point(16, 228)
        Me.chkStd.Name = "chkStd"
        Me.chkStd.Size = New System.Drawing.Size(72, 24)
        Me.chkStd.TabIndex = 5
        Me.chkStd.Text = "Standard"
        '
        'lblTargets
        '
        Me.lblTargets.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTargets.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTargets.ForeColor = Nothing
        Me.lblTargets.Location = New System.Drawing.Point(112, 56)
        Me.lblTargets.Name = "lblTargets"
        Me.lblTargets.Size = New System.Drawing.Size(56, 24)
        Me.lblTargets.TabIndex = 11
        Me.lblTargets.Text = "0"
        Me.lblTargets.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = Nothing
        Me.Label6.Location = New System.Drawing.Point(32, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "No. Addresses"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTemplate
        '
        Me.lblTemplate.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTemplate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTemplate.ForeColor = Nothing
        Me.lblTemplate.Location = New System.Drawing.Point(112, 24)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(152, 24)
        Me.lblTemplate.TabIndex = 9
        Me.lblTemplate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Selected Template"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dmsBtnEstimate
        '
        Me.dmsBtnEstimate.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnEstimate.DefaultButton = False
        Me.dmsBtnEstimate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnEstimate.ForeColor = System.Drawing.Color.White
        Me.dmsBtnEstimate.Location = New System.Drawing.Point(184, 88)
        Me.dmsBtnEstimate.Name = "dmsBtnEstimate"
        Me.dmsBtnEstimate.Size = New System.Drawing.Size(80, 24)
        Me.dmsBtnEstimate.TabIndex = 3
        Me.dmsBtnEstimate.Text = "Estimate"
        '
        'dmsBtnSubmit
        '
        Me.dmsBtnSubmit.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnSubmit.DefaultButton = False
        Me.dmsBtnSubmit.Enabled = False
        Me.dmsBtnSubmit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnSubmit.ForeColor = System.Drawing.Color.White
        Me.dmsBtnSubmit.Location = New System.Drawing.Point(184, 228)
        Me.dmsBtnSubmit.Name = "dmsBtnSubmit"
        Me.dmsBtnSubmit.Size = New System.Drawing.Size(80, 24)
        Me.dmsBtnSubmit.TabIndex = 7
        Me.dmsBtnSubmit.Text = "Submit"
        '
        'lblEstimate
        '
        Me.lblEstimate.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEstimate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblEstimate.ForeColor = Nothing
        Me.lblEstimate.Location = New System.Drawing.Point(112, 120)
        Me.lblEstimate.Name = "lblEstimate"
        Me.lblEstimate.Size = New System.Drawing.Size(56, 24)
        Me.lblEstimate.TabIndex = 5
        Me.lblEstimate.Text = "0.00"
        Me.lblEstimate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBalance
        '
        Me.lblBalance.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBalance.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblBalance.ForeColor = Nothing
        Me.lblBalance.Location = New System.Drawing.Point(112, 176)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(56, 24)
        Me.lblBalance.TabIndex = 4
        Me.lblBalance.Text = "0.00"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dmsBtnTopUp
        '
        Me.dmsBtnTopUp.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnTopUp.DefaultButton = False
        Me.dmsBtnTopUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTopUp.ForeColor = System.Drawing.Color.White
        Me.dmsBtnTopUp.Location = New System.Drawing.Point(184, 176)
        Me.dmsBtnTopUp.Name = "dmsBtnTopUp"
        Me.dmsBtnTopUp.Size = New System.Drawing.Size(80, 24)
        Me.dmsBtnTopUp.TabIndex = 4
        Me.dmsBtnTopUp.Text = "Top-Up"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = Nothing
        Me.Label3.Location = New System.Drawing.Point(48, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Est. Cost £"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Current Balance £"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblStep1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dmsBtnProof)
        Me.GroupBox1.Controls.Add(Me.dmsTblTemplates)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 248)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose Template"
        '
        'lblStep1
        '
        Me.lblStep1.ForeColor = Nothing
        Me.lblStep1.Location = New System.Drawing.Point(136, 222)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(48, 16)
        Me.lblStep1.TabIndex = 4
        Me.lblStep1.Text = "Step 1:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Double-Click to activate"
        '
        'dmsBtnProof
        '
        Me.dmsBtnProof.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnProof.DefaultButton = False
        Me.dmsBtnProof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnProof.ForeColor = System.Drawing.Color.White
        Me.dmsBtnProof.Location = New System.Drawing.Point(192, 216)
        Me.dmsBtnProof.Name = "dmsBtnProof"
        Me.dmsBtnProof.Size = New System.Drawing.Size(80, 24)
        Me.dmsBtnProof.TabIndex = 1
        Me.dmsBtnProof.Text = "Show Proof"
        '
        'dmsTblTemplates
        '
        Me.dmsTblTemplates.AllowManualSort = False
        Me.dmsTblTemplates.AllowMultiSelect = False
        Me.dmsTblTemplates.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblTemplates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTblTemplates.Checked = False
        Me.dmsTblTemplates.Cols = 0
        Me.dmsTblTemplates.ColumnAutoSize = True
        Me.dmsTblTemplates.DmsDataControl = Nothing
        Me.dmsTblTemplates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblTemplates.Location = New System.Drawing.Point(8, 48)
        Me.dmsTblTemplates.Name = "dmsTblTemplates"
        Me.dmsTblTemplates.NoRefresh = False
        Me.dmsTblTemplates.Size = New System.Drawing.Size(264, 160)
        Me.dmsTblTemplates.TabIndex = 0
        Me.dmsTblTemplates.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScrollBar1.Location = New System.Drawing.Point(736, 22)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 498)
        Me.VScrollBar1.TabIndex = 8
        '
        'frmNewMarketingRunDocMail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(776, 578)
        Me.Controls.Add(Me.pnlDispArea)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingRunDocMail"
        Me.Text = "Navigator Click-to-Mail Selection & Process"
        Me.Controls.SetChildIndex(Me.pnlDispArea, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlDispArea.ResumeLayout(False)
        Me.pnlProof.ResumeLayout(False)
        Me.pnlInfoBg.ResumeLayout(False)
        Me.pnlInfoFG.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlSides.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsTblTemplates As DorleVo.DmsTable
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsBtnTopUp As DorleVo.DmsButton
    Friend WithEvents lblBalance As DorleVo.DmsLabel
    Friend WithEvents pnlProof As System.Windows.Forms.Panel
    Friend WithEvents picProof As PictureBox
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents dmsBtnEstimate As DorleVo.DmsButton
    Friend WithEvents lblTemplate As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents lblTargets As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents chkStd As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtSides As System.Windows.Forms.TextBox
    Friend WithEvents chkFirst As System.Windows.Forms.CheckBox
    Friend WithEvents pnlSides As System.Windows.Forms.Panel
    Friend WithEvents lblEstimate As DorleVo.DmsLabel
    Friend WithEvents dmsBtnSubmit As DorleVo.DmsButton
    Friend WithEvents dmsBtnProof As DorleVo.DmsButton
    Friend WithEvents pnlInfoBg As System.Windows.Forms.Panel
    Friend WithEvents pnlInfoFG As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As DorleVo.DmsLabel
    Friend WithEvents lnkEstInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlDispArea As System.Windows.Forms.Panel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lblWarning As DorleVo.DmsLabel
    Friend WithEvents lblStep1 As DorleVo.DmsLabel
    Friend WithEvents lblStep2 As DorleVo.DmsLabel
    Friend WithEvents lblStep3 As DorleVo.DmsLabel
End Class
