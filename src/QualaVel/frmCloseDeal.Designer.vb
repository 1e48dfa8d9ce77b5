<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCloseDeal
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabClose As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblAccBranch As DorleVo.DmsLabel
    Friend WithEvents txtBranchNo As DorleVo.DmsBranchList
    Friend WithEvents pnlProbsOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlProbsInner As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnOverrideDate As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents tabProfit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabControl1 As DorleVo.NavTabControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCloseDeal))
        Me.TabClose = New DevExpress.XtraTab.XtraTabPage()
        Me.btnViewSummary = New DorleVo.DmsButton()
        Me.btnCostAnalysis = New DorleVo.DmsButton()
        Me.lblAccBranch = New DorleVo.DmsLabel()
        Me.txtBranchNo = New DorleVo.DmsBranchList()
        Me.pnlProbsOuter = New System.Windows.Forms.Panel()
        Me.pnlProbsInner = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnOverrideDate = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.tabProfit = New DevExpress.XtraTab.XtraTabPage()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.WebImage1 = New DorleVo.uk.co.vallelin.development.WebImage()
        Me.TabClose.SuspendLayout()
        Me.pnlProbsOuter.SuspendLayout()
        Me.pnlProbsInner.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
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
        'TabClose
        '
        Me.TabClose.Controls.Add(Me.btnViewSummary)
        Me.TabClose.Controls.Add(Me.btnCostAnalysis)
        Me.TabClose.Controls.Add(Me.lblAccBranch)
        Me.TabClose.Controls.Add(Me.txtBranchNo)
        Me.TabClose.Controls.Add(Me.pnlProbsOuter)
        Me.TabClose.Controls.Add(Me.btnOverrideDate)
        Me.TabClose.Controls.Add(Me.Label1)
        Me.TabClose.Controls.Add(Me.btnClose)
        Me.TabClose.Controls.Add(Me.btnCancel)
        Me.TabClose.Controls.Add(Me.Label2)
        Me.TabClose.Controls.Add(Me.txtDate)
        Me.TabClose.Name = "TabClose"
        Me.TabClose.Size = New System.Drawing.Size(994, 676)
        Me.TabClose.Text = "Close Deal"
        '
        'btnViewSummary
        '
        Me.btnViewSummary.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewSummary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewSummary.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewSummary.Appearance.Options.UseBackColor = True
        Me.btnViewSummary.Appearance.Options.UseFont = True
        Me.btnViewSummary.Appearance.Options.UseForeColor = True
        Me.btnViewSummary.DefaultButton = False
        Me.btnViewSummary.DmsDataControl = Nothing
        Me.btnViewSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewSummary.Location = New System.Drawing.Point(501, 92)
        Me.btnViewSummary.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewSummary.Name = "btnViewSummary"
        Me.btnViewSummary.Size = New System.Drawing.Size(154, 26)
        Me.btnViewSummary.TabIndex = 2
        Me.btnViewSummary.Text = "View Deal Summary"
        Me.btnViewSummary.UseVisualStyleBackColor = False
        '
        'btnCostAnalysis
        '
        Me.btnCostAnalysis.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCostAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCostAnalysis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCostAnalysis.Appearance.Options.UseBackColor = True
        Me.btnCostAnalysis.Appearance.Options.UseFont = True
        Me.btnCostAnalysis.Appearance.Options.UseForeColor = True
        Me.btnCostAnalysis.DefaultButton = False
        Me.btnCostAnalysis.DmsDataControl = Nothing
        Me.btnCostAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCostAnalysis.Location = New System.Drawing.Point(501, 40)
        Me.btnCostAnalysis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCostAnalysis.Name = "btnCostAnalysis"
        Me.btnCostAnalysis.Size = New System.Drawing.Size(154, 26)
        Me.btnCostAnalysis.TabIndex = 1
        Me.btnCostAnalysis.Text = "Cost Analysis"
        Me.btnCostAnalysis.UseVisualStyleBackColor = False
        Me.btnCostAnalysis.Visible = False
        '
        'lblAccBranch
        '
        Me.lblAccBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAccBranch.ImageAlign = Nothing
        Me.lblAccBranch.Location = New System.Drawing.Point(16, 200)
        Me.lblAccBranch.Name = "lblAccBranch"
        Me.lblAccBranch.Size = New System.Drawing.Size(49, 13)
        Me.lblAccBranch.TabIndex = 11
        Me.lblAccBranch.Text = "Branch No"
        Me.lblAccBranch.TextAlign = "MiddleLeft"
        '
        'txtBranchNo
        '
        Me.txtBranchNo.Amc = 4
        Me.txtBranchNo.DmsDataControl = Nothing
        Me.txtBranchNo.Location = New System.Drawing.Point(128, 200)
        Me.txtBranchNo.Name = "txtBranchNo"
        Me.txtBranchNo.RecordName = "Data"
        Me.txtBranchNo.Size = New System.Drawing.Size(304, 24)
        Me.txtBranchNo.SungleBranch = False
        Me.txtBranchNo.TabIndex = 5
        '
        'pnlProbsOuter
        '
        Me.pnlProbsOuter.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlProbsOuter.Controls.Add(Me.pnlProbsInner)
        Me.pnlProbsOuter.Location = New System.Drawing.Point(120, 16)
        Me.pnlProbsOuter.Name = "pnlProbsOuter"
        Me.pnlProbsOuter.Size = New System.Drawing.Size(328, 128)
        Me.pnlProbsOuter.TabIndex = 8
        '
        'pnlProbsInner
        '
        Me.pnlProbsInner.BackColor = System.Drawing.Color.White
        Me.pnlProbsInner.Controls.Add(Me.TextBox1)
        Me.pnlProbsInner.Location = New System.Drawing.Point(2, 2)
        Me.pnlProbsInner.Name = "pnlProbsInner"
        Me.pnlProbsInner.Size = New System.Drawing.Size(324, 124)
        Me.pnlProbsInner.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(312, 112)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "No Issues"
        '
        'btnOverrideDate
        '
        Me.btnOverrideDate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOverrideDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOverrideDate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOverrideDate.Appearance.Options.UseBackColor = True
        Me.btnOverrideDate.Appearance.Options.UseFont = True
        Me.btnOverrideDate.Appearance.Options.UseForeColor = True
        Me.btnOverrideDate.DefaultButton = False
        Me.btnOverrideDate.DmsDataControl = Nothing
        Me.btnOverrideDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOverrideDate.Location = New System.Drawing.Point(304, 160)
        Me.btnOverrideDate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOverrideDate.Name = "btnOverrideDate"
        Me.btnOverrideDate.Size = New System.Drawing.Size(144, 23)
        Me.btnOverrideDate.TabIndex = 4
        Me.btnOverrideDate.Text = "Allow Date Change"
        Me.btnOverrideDate.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date to Close Deal"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(488, 240)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(408, 240)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Potential Problems:"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'txtDate
        '
        Me.txtDate.AIPrompt = ""
        Me.txtDate.Amc = 2
        Me.txtDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Appearance.Options.UseFont = True
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.HintText = ""
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(120, 160)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.ReadOnly = False
        Me.txtDate.RecordName = "Data"
        Me.txtDate.SelectionStart = CType(0, Object)
        Me.txtDate.Size = New System.Drawing.Size(128, 20)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 3
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDate.Vmc = 0
        Me.txtDate.WordWrap = False
        '
        'tabProfit
        '
        Me.tabProfit.Name = "tabProfit"
        Me.tabProfit.Size = New System.Drawing.Size(994, 676)
        Me.tabProfit.Text = "Profit Analysis"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabProfit
        Me.TabControl1.Size = New System.Drawing.Size(1000, 704)
        Me.TabControl1.TabIndex = 7
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabProfit, Me.TabClose})
        '
        'WebImage1
        '
        Me.WebImage1.Credentials = Nothing
        Me.WebImage1.Url = "http://webservices.example/1magews/WebImage.asmx"
        Me.WebImage1.UseDefaultCredentials = False
        '
        'frmCloseDeal
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCloseDeal.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCloseDeal.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCloseDeal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Close Deal File [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabClose.ResumeLayout(False)
        Me.TabClose.PerformLayout()
        Me.pnlProbsOuter.ResumeLayout(False)
        Me.pnlProbsInner.ResumeLayout(False)
        Me.pnlProbsInner.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCostAnalysis As DorleVo.DmsButton
    Friend WithEvents btnViewSummary As DorleVo.DmsButton
    Friend WithEvents WebImage1 As DorleVo.uk.co.vallelin.development.WebImage
End Class
