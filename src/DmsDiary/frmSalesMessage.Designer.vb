<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesMessage))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnCustomer = New DorleVo.DmsButton()
        Me.btnInternal = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lblToFrom = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnSend = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtRecipient = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubject = New DevExpress.XtraEditors.TextEdit()
        Me.chkAnswerReqd = New DevExpress.XtraEditors.CheckEdit()
        Me.btnReply = New DorleVo.DmsButton()
        Me.lblDate = New DorleVo.DmsLabel()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.txtTime = New DorleVo.DmsTextBox()
        Me.lblTime = New DorleVo.DmsLabel()
        Me.rptSelectTemplate = New DorleVo.DmsReport()
        Me.DmsHTMLEmail1 = New DorleVo.DmsHTMLEmail()
        Me.btnSuggestMessage = New DorleVo.DmsButton()
        CType(Me.txtRecipient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnswerReqd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnCustomer
        '
        Me.btnCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCustomer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCustomer.Appearance.Options.UseBackColor = True
        Me.btnCustomer.Appearance.Options.UseForeColor = True
        Me.btnCustomer.DefaultButton = False
        Me.btnCustomer.DmsDataControl = Nothing
        Me.btnCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCustomer.Location = New System.Drawing.Point(471, 42)
        Me.btnCustomer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(75, 23)
        Me.btnCustomer.TabIndex = 18
        Me.btnCustomer.Text = "&Customer"
        Me.btnCustomer.UseVisualStyleBackColor = False
        '
        'btnInternal
        '
        Me.btnInternal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnInternal.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnInternal.Appearance.Options.UseBackColor = True
        Me.btnInternal.Appearance.Options.UseForeColor = True
        Me.btnInternal.DefaultButton = False
        Me.btnInternal.DmsDataControl = Nothing
        Me.btnInternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInternal.Location = New System.Drawing.Point(471, 14)
        Me.btnInternal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnInternal.Name = "btnInternal"
        Me.btnInternal.Size = New System.Drawing.Size(72, 23)
        Me.btnInternal.TabIndex = 17
        Me.btnInternal.Text = "&Internal"
        Me.btnInternal.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(21, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Subject"
        Me.Label2.TextAlign = Nothing
        '
        'lblToFrom
        '
        Me.lblToFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblToFrom.ImageAlign = Nothing
        Me.lblToFrom.Location = New System.Drawing.Point(21, 16)
        Me.lblToFrom.Name = "lblToFrom"
        Me.lblToFrom.Size = New System.Drawing.Size(12, 13)
        Me.lblToFrom.TabIndex = 14
        Me.lblToFrom.Text = "To"
        Me.lblToFrom.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(584, 533)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 36)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSend.Appearance.Options.UseBackColor = True
        Me.btnSend.Appearance.Options.UseForeColor = True
        Me.btnSend.DefaultButton = False
        Me.btnSend.DmsDataControl = Nothing
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Location = New System.Drawing.Point(704, 533)
        Me.btnSend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(90, 36)
        Me.btnSend.TabIndex = 19
        Me.btnSend.Text = "Send Message"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(21, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Message"
        Me.Label3.TextAlign = Nothing
        '
        'txtRecipient
        '
        Me.txtRecipient.Location = New System.Drawing.Point(129, 17)
        Me.txtRecipient.Name = "txtRecipient"
        Me.txtRecipient.Size = New System.Drawing.Size(324, 20)
        Me.txtRecipient.TabIndex = 70
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(129, 45)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(324, 20)
        Me.txtSubject.TabIndex = 71
        '
        'chkAnswerReqd
        '
        Me.chkAnswerReqd.Location = New System.Drawing.Point(339, 518)
        Me.chkAnswerReqd.Name = "chkAnswerReqd"
        Me.chkAnswerReqd.Properties.Caption = "Answerback Required"
        Me.chkAnswerReqd.Size = New System.Drawing.Size(129, 19)
        Me.chkAnswerReqd.TabIndex = 72
        Me.chkAnswerReqd.Visible = False
        '
        'btnReply
        '
        Me.btnReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReply.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReply.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReply.Appearance.Options.UseBackColor = True
        Me.btnReply.Appearance.Options.UseForeColor = True
        Me.btnReply.DefaultButton = False
        Me.btnReply.DmsDataControl = Nothing
        Me.btnReply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReply.Location = New System.Drawing.Point(716, 533)
        Me.btnReply.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReply.Name = "btnReply"
        Me.btnReply.Size = New System.Drawing.Size(90, 36)
        Me.btnReply.TabIndex = 73
        Me.btnReply.Text = "Reply"
        Me.btnReply.UseVisualStyleBackColor = False
        Me.btnReply.Visible = False
        '
        'lblDate
        '
        Me.lblDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDate.ImageAlign = Nothing
        Me.lblDate.Location = New System.Drawing.Point(621, 20)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(23, 13)
        Me.lblDate.TabIndex = 74
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlign = Nothing
        Me.lblDate.Visible = False
        '
        'txtDate
        '
        Me.txtDate.AIPrompt = ""
        Me.txtDate.Amc = 3
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.Enabled = False
        Me.txtDate.HintText = ""
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(661, 20)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDate.Password = False
        Me.txtDate.ReadOnly = False
        Me.txtDate.RecordName = "message"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(112, 26)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 75
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.Long
        Me.txtDate.Visible = False
        Me.txtDate.Vmc = 1
        Me.txtDate.WordWrap = False
        '
        'txtTime
        '
        Me.txtTime.AIPrompt = ""
        Me.txtTime.Amc = 4
        Me.txtTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTime.DmsDataControl = Nothing
        Me.txtTime.Enabled = False
        Me.txtTime.HintText = ""
        Me.txtTime.IsModified = False
        Me.txtTime.IsSage = False
        Me.txtTime.Location = New System.Drawing.Point(829, 20)
        Me.txtTime.MultiLine = False
        Me.txtTime.MultiLineSeperator = "ü"
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTime.Password = False
        Me.txtTime.ReadOnly = False
        Me.txtTime.RecordName = "message"
        Me.txtTime.SelectionStart = 0
        Me.txtTime.Size = New System.Drawing.Size(112, 26)
        Me.txtTime.Svmc = 0
        Me.txtTime.TabIndex = 77
        Me.txtTime.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtTime.Visible = False
        Me.txtTime.Vmc = 1
        Me.txtTime.WordWrap = False
        '
        'lblTime
        '
        Me.lblTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTime.ImageAlign = Nothing
        Me.lblTime.Location = New System.Drawing.Point(789, 20)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(22, 13)
        Me.lblTime.TabIndex = 76
        Me.lblTime.Text = "Time"
        Me.lblTime.TextAlign = Nothing
        Me.lblTime.Visible = False
        '
        'rptSelectTemplate
        '
        Me.rptSelectTemplate.AllowColumnMove = False
        Me.rptSelectTemplate.AllowSort = False
        Me.rptSelectTemplate.AllowUpdate = False
        Me.rptSelectTemplate.AllowUpdateOnBlur = False
        Me.rptSelectTemplate.AlternatingRows = False
        Me.rptSelectTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSelectTemplate.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectTemplate.Appearance.Options.UseBorderColor = True
        Me.rptSelectTemplate.Appearance.Options.UseFont = True
        Me.rptSelectTemplate.AutoFilter = True
        Me.rptSelectTemplate.CacheResults = False
        Me.rptSelectTemplate.CaptionHeight = 0
        Me.rptSelectTemplate.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectTemplate.ComboBoxSource = Nothing
        Me.rptSelectTemplate.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectTemplate.DataMember = ""
        Me.rptSelectTemplate.DataSource = Nothing
        Me.rptSelectTemplate.DataView = Nothing
        Me.rptSelectTemplate.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptSelectTemplate.DmsDataControl = clsDmsData1
        Me.rptSelectTemplate.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectTemplate.ExportInProgress = False
        Me.rptSelectTemplate.FetchRowStyles = False
        Me.rptSelectTemplate.FilterBar = False
        Me.rptSelectTemplate.GroupBar = False
        Me.rptSelectTemplate.GroupByCaption = Nothing
        Me.rptSelectTemplate.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.rptSelectTemplate.Heading = Nothing
        Me.rptSelectTemplate.Location = New System.Drawing.Point(753, 108)
        Me.rptSelectTemplate.LookupDataSource = Nothing
        Me.rptSelectTemplate.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSelectTemplate.MarqueeStyle = Nothing
        Me.rptSelectTemplate.MultiSelect = False
        Me.rptSelectTemplate.Name = "rptSelectTemplate"
        Me.rptSelectTemplate.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectTemplate.ScrollTrack = False
        Me.rptSelectTemplate.ShowSelectedCell = True
        Me.rptSelectTemplate.Size = New System.Drawing.Size(236, 419)
        Me.rptSelectTemplate.SourceDataView = Nothing
        Me.rptSelectTemplate.TabIndex = 69
        Me.rptSelectTemplate.ToolTipController = Nothing
        Me.rptSelectTemplate.WrapCellPointer = False
        '
        'DmsHTMLEmail1
        '
        Me.DmsHTMLEmail1.DmsDataControl = Nothing
        Me.DmsHTMLEmail1.DmsRecordName = ""
        Me.DmsHTMLEmail1.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><meta" &
    " content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body b" &
    "gcolor=""#ffffff""></body></html>"
        Me.DmsHTMLEmail1.Location = New System.Drawing.Point(12, 91)
        Me.DmsHTMLEmail1.Name = "DmsHTMLEmail1"
        Me.DmsHTMLEmail1.ShowFields = False
        Me.DmsHTMLEmail1.Size = New System.Drawing.Size(968, 410)
        Me.DmsHTMLEmail1.TabIndex = 78
        '
        'btnSuggestMessage
        '
        Me.btnSuggestMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSuggestMessage.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSuggestMessage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSuggestMessage.Appearance.Options.UseBackColor = True
        Me.btnSuggestMessage.Appearance.Options.UseForeColor = True
        Me.btnSuggestMessage.DefaultButton = False
        Me.btnSuggestMessage.DmsDataControl = Nothing
        Me.btnSuggestMessage.Enabled = False
        Me.btnSuggestMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSuggestMessage.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSuggestMessage.Location = New System.Drawing.Point(31, 519)
        Me.btnSuggestMessage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSuggestMessage.Name = "btnSuggestMessage"
        Me.btnSuggestMessage.Size = New System.Drawing.Size(145, 36)
        Me.btnSuggestMessage.TabIndex = 79
        Me.btnSuggestMessage.Text = "Suggest Message"
        Me.btnSuggestMessage.UseVisualStyleBackColor = False
        '
        'frmSalesMessage
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1007, 580)
        Me.Controls.Add(Me.btnSuggestMessage)
        Me.Controls.Add(Me.rptSelectTemplate)
        Me.Controls.Add(Me.DmsHTMLEmail1)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnReply)
        Me.Controls.Add(Me.chkAnswerReqd)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.txtRecipient)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.btnCustomer)
        Me.Controls.Add(Me.btnInternal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblToFrom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesMessage.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesMessage.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSalesMessage"
        Me.Text = "Message [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblToFrom, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.btnInternal, 0)
        Me.Controls.SetChildIndex(Me.btnCustomer, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtRecipient, 0)
        Me.Controls.SetChildIndex(Me.txtSubject, 0)
        Me.Controls.SetChildIndex(Me.chkAnswerReqd, 0)
        Me.Controls.SetChildIndex(Me.btnReply, 0)
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.lblTime, 0)
        Me.Controls.SetChildIndex(Me.txtTime, 0)
        Me.Controls.SetChildIndex(Me.DmsHTMLEmail1, 0)
        Me.Controls.SetChildIndex(Me.rptSelectTemplate, 0)
        Me.Controls.SetChildIndex(Me.btnSuggestMessage, 0)
        CType(Me.txtRecipient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnswerReqd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCustomer As DorleVo.DmsButton
    Friend WithEvents btnInternal As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lblToFrom As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnSend As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtRecipient As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAnswerReqd As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnReply As DorleVo.DmsButton
    Friend WithEvents lblDate As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents txtTime As DorleVo.DmsTextBox
    Friend WithEvents lblTime As DorleVo.DmsLabel
    Friend WithEvents rptSelectTemplate As DorleVo.DmsReport
    Friend WithEvents DmsHTMLEmail1 As DorleVo.DmsHTMLEmail
    Friend WithEvents btnSuggestMessage As DorleVo.DmsButton
End Class
