<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingClickToMail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingClickToMail))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.lvwTemplates = New System.Windows.Forms.ListView()
        Me.fname = New System.Windows.Forms.ColumnHeader()
        Me.btnCtmOpts = New DorleVo.DmsButton()
        Me.btnSubmit = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.lblMaxSpendText = New DorleVo.DmsLabel()
        Me.lblBalanceText = New DorleVo.DmsLabel()
        Me.btnShowProof = New DorleVo.DmsButton()
        Me.chkStd = New System.Windows.Forms.CheckBox()
        Me.chk1st = New System.Windows.Forms.CheckBox()
        Me.btnEstimate = New DorleVo.DmsButton()
        Me.lblEstimate = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.lblMaxSpend = New DorleVo.DmsLabel()
        Me.lblBalance = New DorleVo.DmsLabel()
        Me.btnViewMailingList = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.btnNewTemplate = New DorleVo.DmsButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtEmailOnError = New System.Windows.Forms.TextBox()
        Me.txtEmailOnSuccess = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 817)
        Me.StatusBar1.Size = New System.Drawing.Size(1303, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Available Templates"
        Me.Label1.TextAlign = Nothing
        '
        'lvwTemplates
        '
        Me.lvwTemplates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.fname})
        Me.lvwTemplates.FullRowSelect = True
        Me.lvwTemplates.GridLines = True
        Me.lvwTemplates.Location = New System.Drawing.Point(120, 12)
        Me.lvwTemplates.Name = "lvwTemplates"
        Me.lvwTemplates.Size = New System.Drawing.Size(215, 126)
        Me.lvwTemplates.TabIndex = 2
        Me.lvwTemplates.UseCompatibleStateImageBehavior = False
        Me.lvwTemplates.View = System.Windows.Forms.View.Details
        '
        'fname
        '
        Me.fname.Text = "Filename"
        '
        'btnCtmOpts
        '
        Me.btnCtmOpts.DefaultButton = False
        Me.btnCtmOpts.Enabled = False
        Me.btnCtmOpts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCtmOpts.Location = New System.Drawing.Point(341, 12)
        Me.btnCtmOpts.Name = "btnCtmOpts"
        Me.btnCtmOpts.Size = New System.Drawing.Size(111, 22)
        Me.btnCtmOpts.TabIndex = 3
        Me.btnCtmOpts.Text = "CTM Options"
        Me.btnCtmOpts.UseVisualStyleBackColor = False
        '
        'btnSubmit
        '
        Me.btnSubmit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubmit.DefaultButton = False
        Me.btnSubmit.Enabled = False
        Me.btnSubmit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSubmit.Location = New System.Drawing.Point(123, 342)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(96, 22)
        Me.btnSubmit.TabIndex = 4
        Me.btnSubmit.Text = "Submit"
        Me.btnSubmit.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(31, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Email on Error"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(14, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Email on Success"
        Me.Label3.TextAlign = Nothing
        '
        'lblMaxSpendText
        '
        Me.lblMaxSpendText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxSpendText.ImageAlign = Nothing
        Me.lblMaxSpendText.Location = New System.Drawing.Point(12, 204)
        Me.lblMaxSpendText.Name = "lblMaxSpendText"
        Me.lblMaxSpendText.Size = New System.Drawing.Size(86, 13)
        Me.lblMaxSpendText.TabIndex = 9
        Me.lblMaxSpendText.Text = "CTM Max Spend £"
        Me.lblMaxSpendText.TextAlign = Nothing
        '
        'lblBalanceText
        '
        Me.lblBalanceText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBalanceText.ImageAlign = Nothing
        Me.lblBalanceText.Location = New System.Drawing.Point(25, 234)
        Me.lblBalanceText.Name = "lblBalanceText"
        Me.lblBalanceText.Size = New System.Drawing.Size(70, 13)
        Me.lblBalanceText.TabIndex = 10
        Me.lblBalanceText.Text = "CTM Balance £"
        Me.lblBalanceText.TextAlign = Nothing
        '
        'btnShowProof
        '
        Me.btnShowProof.DefaultButton = False
        Me.btnShowProof.Enabled = False
        Me.btnShowProof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowProof.Location = New System.Drawing.Point(341, 96)
        Me.btnShowProof.Name = "btnShowProof"
        Me.btnShowProof.Size = New System.Drawing.Size(111, 23)
        Me.btnShowProof.TabIndex = 11
        Me.btnShowProof.Text = "Show Proof"
        Me.btnShowProof.UseVisualStyleBackColor = False
        '
        'chkStd
        '
        Me.chkStd.Checked = True
        Me.chkStd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkStd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStd.Location = New System.Drawing.Point(120, 255)
        Me.chkStd.Name = "chkStd"
        Me.chkStd.Size = New System.Drawing.Size(72, 24)
        Me.chkStd.TabIndex = 12
        Me.chkStd.Text = "Standard"
        '
        'chk1st
        '
        Me.chk1st.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk1st.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1st.Location = New System.Drawing.Point(198, 255)
        Me.chk1st.Name = "chk1st"
        Me.chk1st.Size = New System.Drawing.Size(72, 24)
        Me.chk1st.TabIndex = 17
        Me.chk1st.Text = "First Class"
        '
        'btnEstimate
        '
        Me.btnEstimate.DefaultButton = False
        Me.btnEstimate.Enabled = False
        Me.btnEstimate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstimate.Location = New System.Drawing.Point(123, 313)
        Me.btnEstimate.Name = "btnEstimate"
        Me.btnEstimate.Size = New System.Drawing.Size(96, 23)
        Me.btnEstimate.TabIndex = 18
        Me.btnEstimate.Text = "Estimate"
        Me.btnEstimate.UseVisualStyleBackColor = False
        '
        'lblEstimate
        '
        Me.lblEstimate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEstimate.ImageAlign = Nothing
        Me.lblEstimate.Location = New System.Drawing.Point(120, 415)
        Me.lblEstimate.Name = "lblEstimate"
        Me.lblEstimate.Size = New System.Drawing.Size(22, 13)
        Me.lblEstimate.TabIndex = 19
        Me.lblEstimate.Text = "0.00"
        Me.lblEstimate.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(31, 415)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Estimate Cost £"
        Me.Label4.TextAlign = Nothing
        '
        'lblMaxSpend
        '
        Me.lblMaxSpend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxSpend.ImageAlign = Nothing
        Me.lblMaxSpend.Location = New System.Drawing.Point(120, 203)
        Me.lblMaxSpend.Name = "lblMaxSpend"
        Me.lblMaxSpend.Size = New System.Drawing.Size(22, 13)
        Me.lblMaxSpend.TabIndex = 21
        Me.lblMaxSpend.Text = "0.00"
        Me.lblMaxSpend.TextAlign = Nothing
        '
        'lblBalance
        '
        Me.lblBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBalance.ImageAlign = Nothing
        Me.lblBalance.Location = New System.Drawing.Point(120, 234)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(22, 13)
        Me.lblBalance.TabIndex = 22
        Me.lblBalance.Text = "0.00"
        Me.lblBalance.TextAlign = Nothing
        '
        'btnViewMailingList
        '
        Me.btnViewMailingList.DefaultButton = False
        Me.btnViewMailingList.Enabled = False
        Me.btnViewMailingList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewMailingList.Location = New System.Drawing.Point(341, 68)
        Me.btnViewMailingList.Name = "btnViewMailingList"
        Me.btnViewMailingList.Size = New System.Drawing.Size(111, 22)
        Me.btnViewMailingList.TabIndex = 23
        Me.btnViewMailingList.Text = "View Mailing List"
        Me.btnViewMailingList.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(341, 40)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(111, 22)
        Me.DmsButton2.TabIndex = 24
        Me.DmsButton2.Text = "View Fields"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'btnNewTemplate
        '
        Me.btnNewTemplate.DefaultButton = False
        Me.btnNewTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewTemplate.Location = New System.Drawing.Point(341, 125)
        Me.btnNewTemplate.Name = "btnNewTemplate"
        Me.btnNewTemplate.Size = New System.Drawing.Size(111, 23)
        Me.btnNewTemplate.TabIndex = 25
        Me.btnNewTemplate.Text = "New Template"
        Me.btnNewTemplate.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtEmailOnError
        '
        Me.txtEmailOnError.Location = New System.Drawing.Point(119, 144)
        Me.txtEmailOnError.Name = "txtEmailOnError"
        Me.txtEmailOnError.Size = New System.Drawing.Size(216, 20)
        Me.txtEmailOnError.TabIndex = 26
        '
        'txtEmailOnSuccess
        '
        Me.txtEmailOnSuccess.Location = New System.Drawing.Point(120, 172)
        Me.txtEmailOnSuccess.Name = "txtEmailOnSuccess"
        Me.txtEmailOnSuccess.Size = New System.Drawing.Size(215, 20)
        Me.txtEmailOnSuccess.TabIndex = 27
        '
        'frmNewMarketingClickToMail
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 502)
        Me.Controls.Add(Me.txtEmailOnSuccess)
        Me.Controls.Add(Me.txtEmailOnError)
        Me.Controls.Add(Me.btnNewTemplate)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.btnViewMailingList)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.lblMaxSpend)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblEstimate)
        Me.Controls.Add(Me.btnEstimate)
        Me.Controls.Add(Me.chk1st)
        Me.Controls.Add(Me.chkStd)
        Me.Controls.Add(Me.btnShowProof)
        Me.Controls.Add(Me.lblBalanceText)
        Me.Controls.Add(Me.lblMaxSpendText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.btnCtmOpts)
        Me.Controls.Add(Me.lvwTemplates)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingClickToMail"
        Me.Text = "Campaign Click-To-Mail"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.lvwTemplates, 0)
        Me.Controls.SetChildIndex(Me.btnCtmOpts, 0)
        Me.Controls.SetChildIndex(Me.btnSubmit, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.lblMaxSpendText, 0)
        Me.Controls.SetChildIndex(Me.lblBalanceText, 0)
        Me.Controls.SetChildIndex(Me.btnShowProof, 0)
        Me.Controls.SetChildIndex(Me.chkStd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.chk1st, 0)
        Me.Controls.SetChildIndex(Me.btnEstimate, 0)
        Me.Controls.SetChildIndex(Me.lblEstimate, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.lblMaxSpend, 0)
        Me.Controls.SetChildIndex(Me.lblBalance, 0)
        Me.Controls.SetChildIndex(Me.btnViewMailingList, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.btnNewTemplate, 0)
        Me.Controls.SetChildIndex(Me.txtEmailOnError, 0)
        Me.Controls.SetChildIndex(Me.txtEmailOnSuccess, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents lvwTemplates As System.Windows.Forms.ListView
    Friend WithEvents fname As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnCtmOpts As DorleVo.DmsButton
    Friend WithEvents btnSubmit As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents lblMaxSpendText As DorleVo.DmsLabel
    Friend WithEvents lblBalanceText As DorleVo.DmsLabel
    Friend WithEvents btnShowProof As DorleVo.DmsButton
    Friend WithEvents chkStd As System.Windows.Forms.CheckBox
    Friend WithEvents chk1st As System.Windows.Forms.CheckBox
    Friend WithEvents btnEstimate As DorleVo.DmsButton
    Friend WithEvents lblEstimate As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents lblMaxSpend As DorleVo.DmsLabel
    Friend WithEvents lblBalance As DorleVo.DmsLabel
    Friend WithEvents btnViewMailingList As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents btnNewTemplate As DorleVo.DmsButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtEmailOnError As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailOnSuccess As System.Windows.Forms.TextBox
End Class
