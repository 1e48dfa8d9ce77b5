<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesEmailTemplateEditor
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesEmailTemplateEditor))
    Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Me.EmlTextBox = New System.Windows.Forms.TextBox()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.NewButton = New DorleVo.DmsButton()
    Me.UseButton = New DorleVo.DmsButton()
    Me.DeleteButton = New DorleVo.DmsButton()
    Me.EmailList = New DorleVo.DmsReport()
    Me.pnlEditor = New System.Windows.Forms.Panel()
    Me.DmsHTMLEmail1 = New DorleVo.DmsHTMLEmail()
    Me.TamplateName = New DorleVo.DmsTextBox()
    Me.SaveButton = New DorleVo.DmsButton()
    Me.subject = New DorleVo.DmsTextBox()
    Me.Label1 = New DorleVo.DmsLabel()
    Me.TamplateDesc = New DorleVo.DmsTextBox()
    Me.Label2 = New DorleVo.DmsLabel()
    Me.CancelButton = New DorleVo.DmsButton()
    Me.TestButton = New DorleVo.DmsButton()
    Me.Label3 = New DorleVo.DmsLabel()
    Me.SendButton = New DorleVo.DmsButton()
    Me.EMLabel = New DorleVo.DmsLabel()
    Me.Panel1.SuspendLayout()
    Me.pnlEditor.SuspendLayout()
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
    'EmlTextBox
    '
    Me.EmlTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EmlTextBox.Location = New System.Drawing.Point(543, 45)
    Me.EmlTextBox.Name = "EmlTextBox"
    Me.EmlTextBox.Size = New System.Drawing.Size(160, 22)
    Me.EmlTextBox.TabIndex = 58
    Me.EmlTextBox.Visible = False
    '
    'Panel1
    '
    Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Panel1.Controls.Add(Me.NewButton)
    Me.Panel1.Controls.Add(Me.UseButton)
    Me.Panel1.Controls.Add(Me.DeleteButton)
    Me.Panel1.Controls.Add(Me.EmailList)
    Me.Panel1.Location = New System.Drawing.Point(3, 7)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1340, 714)
    Me.Panel1.TabIndex = 66
    '
    'NewButton
    '
    Me.NewButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.NewButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NewButton.Appearance.Options.UseFont = True
    Me.NewButton.DefaultButton = False
    Me.NewButton.DmsDataControl = Nothing
    Me.NewButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.NewButton.Location = New System.Drawing.Point(1174, 34)
    Me.NewButton.Name = "NewButton"
    Me.NewButton.Size = New System.Drawing.Size(92, 23)
    Me.NewButton.TabIndex = 36
    Me.NewButton.Text = "New Template"
    Me.NewButton.UseVisualStyleBackColor = False
    '
    'UseButton
    '
    Me.UseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UseButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UseButton.Appearance.Options.UseFont = True
    Me.UseButton.DefaultButton = False
    Me.UseButton.DmsDataControl = Nothing
    Me.UseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.UseButton.Location = New System.Drawing.Point(1175, 158)
    Me.UseButton.Name = "UseButton"
    Me.UseButton.Size = New System.Drawing.Size(92, 23)
    Me.UseButton.TabIndex = 38
    Me.UseButton.Text = "Use Template"
    Me.UseButton.UseVisualStyleBackColor = False
    Me.UseButton.Visible = False
    '
    'DeleteButton
    '
    Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DeleteButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DeleteButton.Appearance.Options.UseFont = True
    Me.DeleteButton.DefaultButton = False
    Me.DeleteButton.DmsDataControl = Nothing
    Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DeleteButton.Location = New System.Drawing.Point(1174, 63)
    Me.DeleteButton.Name = "DeleteButton"
    Me.DeleteButton.Size = New System.Drawing.Size(92, 23)
    Me.DeleteButton.TabIndex = 37
    Me.DeleteButton.Text = "Delete Template"
    Me.DeleteButton.UseVisualStyleBackColor = False
    '
    'EmailList
    '
    Me.EmailList.AllowColumnMove = True
    Me.EmailList.AllowSort = True
    Me.EmailList.AllowUpdate = False
    Me.EmailList.AllowUpdateOnBlur = False
    Me.EmailList.AlternatingRows = False
    Me.EmailList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.EmailList.Appearance.BorderColor = System.Drawing.Color.Transparent
    Me.EmailList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EmailList.Appearance.Options.UseBorderColor = True
    Me.EmailList.Appearance.Options.UseFont = True
    Me.EmailList.AutoFilter = True
    Me.EmailList.CaptionHeight = 0
    Me.EmailList.CollapseColor = System.Drawing.Color.Empty
    Me.EmailList.ComboBoxSource = Nothing
    Me.EmailList.Cursor = System.Windows.Forms.Cursors.Default
    Me.EmailList.DataMember = ""
    Me.EmailList.DataSource = Nothing
    Me.EmailList.DataView = Nothing
    ClsDmsData1.NoEvents = False
    ClsDmsData1.OperatingSilent = False
    ClsDmsData1.SessionId = ""
    Me.EmailList.DmsDataControl = ClsDmsData1
    Me.EmailList.ExpandColor = System.Drawing.Color.Empty
    Me.EmailList.ExportInProgress = False
    Me.EmailList.FetchRowStyles = False
    Me.EmailList.FilterBar = False
    Me.EmailList.GroupBar = False
    Me.EmailList.GroupByCaption = Nothing
    Me.EmailList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Uppercase
    Me.EmailList.Heading = Nothing
    Me.EmailList.Location = New System.Drawing.Point(7, 3)
    Me.EmailList.LookupDataSource = Nothing
    Me.EmailList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
    Me.EmailList.MarqueeStyle = Nothing
    Me.EmailList.MultiSelect = False
    Me.EmailList.Name = "EmailList"
    Me.EmailList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.EmailList.ScrollTrack = False
    Me.EmailList.ShowSelectedCell = True
    Me.EmailList.Size = New System.Drawing.Size(1120, 707)
    Me.EmailList.SourceDataView = Nothing
    Me.EmailList.TabIndex = 2
    Me.EmailList.ToolTipController = Nothing
    Me.EmailList.WrapCellPointer = False
    '
    'pnlEditor
    '
    Me.pnlEditor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pnlEditor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.pnlEditor.Controls.Add(Me.DmsHTMLEmail1)
    Me.pnlEditor.Controls.Add(Me.TamplateName)
    Me.pnlEditor.Controls.Add(Me.SaveButton)
    Me.pnlEditor.Controls.Add(Me.subject)
    Me.pnlEditor.Controls.Add(Me.Label1)
    Me.pnlEditor.Controls.Add(Me.TamplateDesc)
    Me.pnlEditor.Controls.Add(Me.Label2)
    Me.pnlEditor.Controls.Add(Me.CancelButton)
    Me.pnlEditor.Controls.Add(Me.TestButton)
    Me.pnlEditor.Controls.Add(Me.Label3)
    Me.pnlEditor.Controls.Add(Me.SendButton)
    Me.pnlEditor.Controls.Add(Me.EMLabel)
    Me.pnlEditor.Controls.Add(Me.EmlTextBox)
    Me.pnlEditor.Location = New System.Drawing.Point(0, -1)
    Me.pnlEditor.Name = "pnlEditor"
    Me.pnlEditor.Size = New System.Drawing.Size(1343, 724)
    Me.pnlEditor.TabIndex = 67
    Me.pnlEditor.Visible = False
    '
    'DmsHTMLEmail1
    '
    clsDmsData2.NoEvents = False
    clsDmsData2.OperatingSilent = False
    clsDmsData2.SessionId = ""
    Me.DmsHTMLEmail1.DmsDataControl = clsDmsData2
    Me.DmsHTMLEmail1.DmsRecordName = "SALES.EMAIL.FIELDS"
    Me.DmsHTMLEmail1.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><meta" & _
    " content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body " & _
    "bgcolor=""#ffffff""></body></html>"
    Me.DmsHTMLEmail1.Location = New System.Drawing.Point(12, 109)
    Me.DmsHTMLEmail1.Name = "DmsHTMLEmail1"
    Me.DmsHTMLEmail1.ShowFields = True
    Me.DmsHTMLEmail1.Size = New System.Drawing.Size(1326, 494)
    Me.DmsHTMLEmail1.TabIndex = 64
    '
    'TamplateName
    '
    Me.TamplateName.Amc = 1
    Me.TamplateName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TamplateName.Appearance.Options.UseFont = True
    Me.TamplateName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TamplateName.DmsDataControl = Nothing
    Me.TamplateName.IsModified = False
    Me.TamplateName.IsSage = False
    Me.TamplateName.Location = New System.Drawing.Point(68, 16)
    Me.TamplateName.MultiLine = False
    Me.TamplateName.MultiLineSeperator = "ü"
    Me.TamplateName.Name = "TamplateName"
    Me.TamplateName.Password = False
    Me.TamplateName.RecordName = "Data"
    Me.TamplateName.SelectionStart = 0
    Me.TamplateName.Size = New System.Drawing.Size(130, 24)
    Me.TamplateName.Svmc = 0
    Me.TamplateName.TabIndex = 61
    Me.TamplateName.Type = DorleVo.DmsTextBox.DataType.Char
    Me.TamplateName.Vmc = 1
    '
    'SaveButton
    '
    Me.SaveButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SaveButton.Appearance.Options.UseFont = True
    Me.SaveButton.DefaultButton = False
    Me.SaveButton.DmsDataControl = Nothing
    Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.SaveButton.Location = New System.Drawing.Point(865, 18)
    Me.SaveButton.Name = "SaveButton"
    Me.SaveButton.Size = New System.Drawing.Size(55, 23)
    Me.SaveButton.TabIndex = 52
    Me.SaveButton.Text = "Save"
    Me.SaveButton.UseVisualStyleBackColor = False
    '
    'subject
    '
    Me.subject.Amc = 6
    Me.subject.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.subject.Appearance.Options.UseFont = True
    Me.subject.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.subject.DmsDataControl = Nothing
    Me.subject.IsModified = False
    Me.subject.IsSage = False
    Me.subject.Location = New System.Drawing.Point(68, 43)
    Me.subject.MultiLine = False
    Me.subject.MultiLineSeperator = "ü"
    Me.subject.Name = "subject"
    Me.subject.Password = False
    Me.subject.RecordName = "Data"
    Me.subject.SelectionStart = 0
    Me.subject.Size = New System.Drawing.Size(306, 24)
    Me.subject.Svmc = 0
    Me.subject.TabIndex = 63
    Me.subject.Type = DorleVo.DmsTextBox.DataType.Char
    Me.subject.Vmc = 1
    '
    'Label1
    '
    Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label1.ImageAlign = Nothing
    Me.Label1.Location = New System.Drawing.Point(19, 17)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(27, 13)
    Me.Label1.TabIndex = 53
    Me.Label1.Text = "Name"
    Me.Label1.TextAlign = Nothing
    '
    'TamplateDesc
    '
    Me.TamplateDesc.Amc = 2
    Me.TamplateDesc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TamplateDesc.Appearance.Options.UseFont = True
    Me.TamplateDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TamplateDesc.DmsDataControl = Nothing
    Me.TamplateDesc.IsModified = False
    Me.TamplateDesc.IsSage = False
    Me.TamplateDesc.Location = New System.Drawing.Point(341, 16)
    Me.TamplateDesc.MultiLine = False
    Me.TamplateDesc.MultiLineSeperator = "ü"
    Me.TamplateDesc.Name = "TamplateDesc"
    Me.TamplateDesc.Password = False
    Me.TamplateDesc.RecordName = "Data"
    Me.TamplateDesc.SelectionStart = 0
    Me.TamplateDesc.Size = New System.Drawing.Size(362, 24)
    Me.TamplateDesc.Svmc = 0
    Me.TamplateDesc.TabIndex = 62
    Me.TamplateDesc.Type = DorleVo.DmsTextBox.DataType.Char
    Me.TamplateDesc.Vmc = 1
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(270, 17)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(53, 13)
    Me.Label2.TabIndex = 54
    Me.Label2.Text = "Description"
    Me.Label2.TextAlign = Nothing
    '
    'CancelButton
    '
    Me.CancelButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CancelButton.Appearance.Options.UseFont = True
    Me.CancelButton.DefaultButton = False
    Me.CancelButton.DmsDataControl = Nothing
    Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CancelButton.Location = New System.Drawing.Point(865, 46)
    Me.CancelButton.Name = "CancelButton"
    Me.CancelButton.Size = New System.Drawing.Size(55, 23)
    Me.CancelButton.TabIndex = 55
    Me.CancelButton.Text = "Cancel"
    Me.CancelButton.UseVisualStyleBackColor = False
    '
    'TestButton
    '
    Me.TestButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TestButton.Appearance.Options.UseFont = True
    Me.TestButton.DefaultButton = False
    Me.TestButton.DmsDataControl = Nothing
    Me.TestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.TestButton.Location = New System.Drawing.Point(749, 17)
    Me.TestButton.Name = "TestButton"
    Me.TestButton.Size = New System.Drawing.Size(92, 23)
    Me.TestButton.TabIndex = 60
    Me.TestButton.Text = "Test Template"
    Me.TestButton.UseVisualStyleBackColor = False
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(10, 46)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(36, 13)
    Me.Label3.TabIndex = 56
    Me.Label3.Text = "Subject"
    Me.Label3.TextAlign = Nothing
    '
    'SendButton
    '
    Me.SendButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SendButton.Appearance.Options.UseFont = True
    Me.SendButton.DefaultButton = False
    Me.SendButton.DmsDataControl = Nothing
    Me.SendButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.SendButton.Location = New System.Drawing.Point(749, 46)
    Me.SendButton.Name = "SendButton"
    Me.SendButton.Size = New System.Drawing.Size(92, 23)
    Me.SendButton.TabIndex = 59
    Me.SendButton.Text = "Send"
    Me.SendButton.UseVisualStyleBackColor = False
    Me.SendButton.Visible = False
    '
    'EMLabel
    '
    Me.EMLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.EMLabel.ImageAlign = Nothing
    Me.EMLabel.Location = New System.Drawing.Point(431, 48)
    Me.EMLabel.Name = "EMLabel"
    Me.EMLabel.Size = New System.Drawing.Size(90, 13)
    Me.EMLabel.TabIndex = 57
    Me.EMLabel.Text = "Test Email Address"
    Me.EMLabel.TextAlign = Nothing
    Me.EMLabel.Visible = False
    '
    'frmSalesEmailTemplateEditor
    '
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1350, 729)
    Me.Controls.Add(Me.pnlEditor)
    Me.Controls.Add(Me.Panel1)
    Me.IconOptions.Icon = CType(resources.GetObject("frmSalesEmailTemplateEditor.IconOptions.Icon"), System.Drawing.Icon)
    Me.Name = "frmSalesEmailTemplateEditor"
    Me.Text = "Email Template Editor"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.Panel1, 0)
    Me.Controls.SetChildIndex(Me.pnlEditor, 0)
    Me.Panel1.ResumeLayout(False)
    Me.pnlEditor.ResumeLayout(False)
    Me.pnlEditor.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents EmailList As DorleVo.DmsReport
  Friend WithEvents NewButton As DorleVo.DmsButton
  Friend WithEvents DeleteButton As DorleVo.DmsButton
  Friend WithEvents UseButton As DorleVo.DmsButton
  Friend WithEvents subject As DorleVo.DmsTextBox
  Friend WithEvents TamplateDesc As DorleVo.DmsTextBox
  Friend WithEvents TamplateName As DorleVo.DmsTextBox
  Friend WithEvents TestButton As DorleVo.DmsButton
  Friend WithEvents SendButton As DorleVo.DmsButton
  Friend WithEvents EmlTextBox As System.Windows.Forms.TextBox
  Friend WithEvents EMLabel As DorleVo.DmsLabel
  Friend WithEvents Label3 As DorleVo.DmsLabel
  Friend WithEvents CancelButton As DorleVo.DmsButton
  Friend WithEvents Label2 As DorleVo.DmsLabel
  Friend WithEvents Label1 As DorleVo.DmsLabel
  Friend WithEvents SaveButton As DorleVo.DmsButton
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents pnlEditor As System.Windows.Forms.Panel
  Friend WithEvents DmsHTMLEmail1 As DorleVo.DmsHTMLEmail
End Class
