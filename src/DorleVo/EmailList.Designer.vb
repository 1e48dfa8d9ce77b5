<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailList
    Inherits DorleVo.frmDmsBase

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
        Dim DmsControlData1 As New DorleVo.clsDmsData()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmailList))
        Me.EmailListReport = New DorleVo.DmsReport()
        Me.BtnDelete = New DorleVo.DmsButton()
        Me.btnNew = New DorleVo.DmsButton()
        Me.BtnUse = New DorleVo.DmsButton()
        Me.DmsHTMLEmail = New DorleVo.DmsHTMLEmail()
        Me.BtnSave = New DorleVo.DmsButton()
        Me.BtnCancel = New DorleVo.DmsButton()
        Me.TextPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.TextPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 613)
        Me.StatusBar1.Size = New System.Drawing.Size(1053, 26)
        '
        'EmailListReport
        '
        Me.EmailListReport.AllowColumnMove = True
        Me.EmailListReport.AllowSort = True
        Me.EmailListReport.AllowUpdate = False
        Me.EmailListReport.AllowUpdateOnBlur = False
        Me.EmailListReport.AlternatingRows = False
        Me.EmailListReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EmailListReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.EmailListReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailListReport.Appearance.Options.UseBorderColor = True
        Me.EmailListReport.Appearance.Options.UseFont = True
        Me.EmailListReport.AutoFilter = True
        Me.EmailListReport.CaptionHeight = 0
        Me.EmailListReport.CollapseColor = System.Drawing.Color.Empty
        Me.EmailListReport.ComboBoxSource = Nothing
        Me.EmailListReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmailListReport.DataMember = ""
        Me.EmailListReport.DataSource = Nothing
        Me.EmailListReport.DataView = Nothing
        DmsControlData1.NoEvents = False
        DmsControlData1.OperatingSilent = False
        DmsControlData1.SessionId = ""
        Me.EmailListReport.DmsDataControl = DmsControlData1
        Me.EmailListReport.ExpandColor = System.Drawing.Color.Empty
        Me.EmailListReport.ExportInProgress = False
        Me.EmailListReport.FetchRowStyles = False
        Me.EmailListReport.FilterBar = False
        Me.EmailListReport.GroupBar = False
        Me.EmailListReport.GroupByCaption = Nothing
        Me.EmailListReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.EmailListReport.Heading = Nothing
        Me.EmailListReport.Location = New System.Drawing.Point(12, 12)
        Me.EmailListReport.LookupDataSource = Nothing
        Me.EmailListReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.EmailListReport.MarqueeStyle = Nothing
        Me.EmailListReport.MultiSelect = False
        Me.EmailListReport.Name = "EmailListReport"
        Me.EmailListReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmailListReport.ScrollTrack = False
        Me.EmailListReport.ShowSelectedCell = True
        Me.EmailListReport.Size = New System.Drawing.Size(911, 595)
        Me.EmailListReport.SourceDataView = Nothing
        Me.EmailListReport.TabIndex = 3
        Me.EmailListReport.ToolTipController = Nothing
        Me.EmailListReport.WrapCellPointer = False
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.DefaultButton = False
        Me.BtnDelete.DmsDataControl = Nothing
        Me.BtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelete.Location = New System.Drawing.Point(945, 173)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 23)
        Me.BtnDelete.TabIndex = 74
        Me.BtnDelete.Text = "&Delete"
        Me.BtnDelete.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.DmsDataControl = Nothing
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(945, 134)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 73
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'BtnUse
        '
        Me.BtnUse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUse.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUse.Appearance.Options.UseFont = True
        Me.BtnUse.DefaultButton = False
        Me.BtnUse.DmsDataControl = Nothing
        Me.BtnUse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUse.Location = New System.Drawing.Point(945, 12)
        Me.BtnUse.Name = "BtnUse"
        Me.BtnUse.Size = New System.Drawing.Size(75, 23)
        Me.BtnUse.TabIndex = 75
        Me.BtnUse.Text = "&Use"
        Me.BtnUse.UseVisualStyleBackColor = False
        '
        'DmsHTMLEmail
        '
        Me.DmsHTMLEmail.DmsDataControl = Nothing
        Me.DmsHTMLEmail.DmsRecordName = ""
        Me.DmsHTMLEmail.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><meta " & _
            "content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body bgco" & _
            "lor=""#ffffff""></body></html>"
        Me.DmsHTMLEmail.Location = New System.Drawing.Point(12, 82)
        Me.DmsHTMLEmail.Name = "DmsHTMLEmail"
        Me.DmsHTMLEmail.ShowFields = True
        Me.DmsHTMLEmail.Size = New System.Drawing.Size(911, 533)
        Me.DmsHTMLEmail.TabIndex = 76
        Me.DmsHTMLEmail.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.DefaultButton = False
        Me.BtnSave.DmsDataControl = Nothing
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSave.Location = New System.Drawing.Point(945, 538)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 23)
        Me.BtnSave.TabIndex = 77
        Me.BtnSave.Text = "&Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        Me.BtnSave.Visible = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.DefaultButton = False
        Me.BtnCancel.DmsDataControl = Nothing
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancel.Location = New System.Drawing.Point(945, 584)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 78
        Me.BtnCancel.Text = "&Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        Me.BtnCancel.Visible = False
        '
        'TextPanel
        '
        Me.TextPanel.Controls.Add(Me.Label3)
        Me.TextPanel.Controls.Add(Me.DmsTextBox3)
        Me.TextPanel.Controls.Add(Me.Label2)
        Me.TextPanel.Controls.Add(Me.Label1)
        Me.TextPanel.Controls.Add(Me.DmsTextBox2)
        Me.TextPanel.Controls.Add(Me.DmsTextBox1)
        Me.TextPanel.Location = New System.Drawing.Point(12, 12)
        Me.TextPanel.Name = "TextPanel"
        Me.TextPanel.Size = New System.Drawing.Size(911, 72)
        Me.TextPanel.TabIndex = 79
        Me.TextPanel.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(584, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Email subject"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = CType(6, Short)
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(587, 31)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "email"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(308, 26)
        Me.DmsTextBox3.Svmc = CType(0, Short)
        Me.DmsTextBox3.TabIndex = 87
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = CType(0, Short)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Template description"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Template name"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = CType(2, Short)
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(268, 31)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "email"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(301, 26)
        Me.DmsTextBox2.Svmc = CType(0, Short)
        Me.DmsTextBox2.TabIndex = 84
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = CType(0, Short)
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = CType(1, Short)
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(6, 31)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "email"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(241, 26)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 83
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = CType(0, Short)
        '
        'EmailList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1053, 639)
        Me.Controls.Add(Me.TextPanel)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.DmsHTMLEmail)
        Me.Controls.Add(Me.BtnUse)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.EmailListReport)
        Me.IconOptions.Icon = CType(Resources.GetObject("EmailList.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "EmailList"
        Me.Text = "EmailList"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.EmailListReport, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.BtnDelete, 0)
        Me.Controls.SetChildIndex(Me.BtnUse, 0)
        Me.Controls.SetChildIndex(Me.DmsHTMLEmail, 0)
        Me.Controls.SetChildIndex(Me.BtnSave, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.Controls.SetChildIndex(Me.TextPanel, 0)
        Me.TextPanel.ResumeLayout(False)
        Me.TextPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EmailListReport As DorleVo.DmsReport
    Friend WithEvents BtnDelete As DorleVo.DmsButton
    Friend WithEvents btnNew As DorleVo.DmsButton
    Friend WithEvents BtnUse As DorleVo.DmsButton
    Friend WithEvents DmsHTMLEmail As DorleVo.DmsHTMLEmail
    Friend WithEvents BtnSave As DorleVo.DmsButton
    Friend WithEvents BtnCancel As DorleVo.DmsButton
    Friend WithEvents TextPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
End Class
