<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechniciansClockOnJob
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTouchPad1 As DorleVo.DmsTouchPad
    Friend WithEvents btnClockIn As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents rptSchedule As DorleVo.DmsReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansClockOnJob))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rptSchedule = New DorleVo.DmsReport()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmsTouchPad1 = New DorleVo.DmsTouchPad()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnClockIn = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnClockOut = New DorleVo.DmsButton()
        Me.btnNonProductive = New DorleVo.DmsButton()
        Me.btnViewBonus = New DorleVo.DmsButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Technician"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Technician"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 36)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rptSchedule)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 376)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Scheduled Jobs"
        '
        'rptSchedule
        '
        Me.rptSchedule.AllowColumnMove = False
        Me.rptSchedule.AllowSort = True
        Me.rptSchedule.AllowUpdate = False
        Me.rptSchedule.AllowUpdateOnBlur = False
        Me.rptSchedule.AlternatingRows = False
        Me.rptSchedule.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSchedule.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSchedule.Appearance.Options.UseFont = True
        Me.rptSchedule.AutoFilter = True
        Me.rptSchedule.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSchedule.CaptionHeight = 0
        Me.rptSchedule.CollapseColor = System.Drawing.Color.Black
        Me.rptSchedule.ComboBoxSource = Nothing
        Me.rptSchedule.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSchedule.DataMember = ""
        Me.rptSchedule.DataSource = Nothing
        Me.rptSchedule.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.rptSchedule.DmsDataControl = ClsDmsData1
        Me.rptSchedule.ExpandColor = System.Drawing.Color.Black
        Me.rptSchedule.ExportInProgress = False
        Me.rptSchedule.FetchRowStyles = True
        Me.rptSchedule.FilterBar = False
        Me.rptSchedule.GroupBar = False
        Me.rptSchedule.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSchedule.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Blank
        Me.rptSchedule.Heading = "Report"
        Me.rptSchedule.Location = New System.Drawing.Point(8, 21)
        Me.rptSchedule.LookupDataSource = Nothing
        Me.rptSchedule.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSchedule.MarqueeStyle = Nothing
        Me.rptSchedule.MultiSelect = False
        Me.rptSchedule.Name = "rptSchedule"
        Me.rptSchedule.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSchedule.ScrollTrack = False
        Me.rptSchedule.ShowSelectedCell = True
        Me.rptSchedule.Size = New System.Drawing.Size(986, 349)
        Me.rptSchedule.SourceDataView = Nothing
        Me.rptSchedule.TabIndex = 0
        Me.rptSchedule.ToolTipController = Nothing
        Me.rptSchedule.WrapCellPointer = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsTouchPad1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnClockIn)
        Me.GroupBox2.Controls.Add(Me.btnCancel)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 432)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(728, 272)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Other Job"
        '
        'DmsTouchPad1
        '
        Me.DmsTouchPad1.Amc = 1
        Me.DmsTouchPad1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTouchPad1.Appearance.Options.UseFont = True
        Me.DmsTouchPad1.DmsDataControl = Nothing
        Me.DmsTouchPad1.Location = New System.Drawing.Point(288, 24)
        Me.DmsTouchPad1.Name = "DmsTouchPad1"
        Me.DmsTouchPad1.RecordName = "Job"
        Me.DmsTouchPad1.Size = New System.Drawing.Size(184, 240)
        Me.DmsTouchPad1.TabIndex = 2
        Me.DmsTouchPad1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 26)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Job"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(136, 36)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Job No"
        Me.Label2.TextAlign = Nothing
        '
        'btnClockIn
        '
        Me.btnClockIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClockIn.Appearance.Options.UseFont = True
        Me.btnClockIn.DefaultButton = True
        Me.btnClockIn.DmsDataControl = Nothing
        Me.btnClockIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClockIn.Location = New System.Drawing.Point(528, 168)
        Me.btnClockIn.Name = "btnClockIn"
        Me.btnClockIn.Size = New System.Drawing.Size(144, 88)
        Me.btnClockIn.TabIndex = 4
        Me.btnClockIn.Text = "Clock In"
        Me.btnClockIn.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(536, 104)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(136, 56)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnClockOut
        '
        Me.btnClockOut.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClockOut.Appearance.Options.UseFont = True
        Me.btnClockOut.DefaultButton = False
        Me.btnClockOut.DmsDataControl = Nothing
        Me.btnClockOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClockOut.Location = New System.Drawing.Point(827, 640)
        Me.btnClockOut.Name = "btnClockOut"
        Me.btnClockOut.Size = New System.Drawing.Size(136, 56)
        Me.btnClockOut.TabIndex = 6
        Me.btnClockOut.Text = "Clock Out"
        Me.btnClockOut.UseVisualStyleBackColor = False
        '
        'btnNonProductive
        '
        Me.btnNonProductive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonProductive.Appearance.Options.UseFont = True
        Me.btnNonProductive.DefaultButton = False
        Me.btnNonProductive.DmsDataControl = Nothing
        Me.btnNonProductive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonProductive.Location = New System.Drawing.Point(827, 440)
        Me.btnNonProductive.Name = "btnNonProductive"
        Me.btnNonProductive.Size = New System.Drawing.Size(136, 56)
        Me.btnNonProductive.TabIndex = 7
        Me.btnNonProductive.Text = "Change Non-Productive"
        Me.btnNonProductive.UseVisualStyleBackColor = False
        '
        'btnViewBonus
        '
        Me.btnViewBonus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewBonus.Appearance.Options.UseFont = True
        Me.btnViewBonus.DefaultButton = False
        Me.btnViewBonus.DmsDataControl = Nothing
        Me.btnViewBonus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewBonus.Location = New System.Drawing.Point(827, 512)
        Me.btnViewBonus.Name = "btnViewBonus"
        Me.btnViewBonus.Size = New System.Drawing.Size(136, 56)
        Me.btnViewBonus.TabIndex = 8
        Me.btnViewBonus.Text = "View Pay"
        Me.btnViewBonus.UseVisualStyleBackColor = False
        '
        'frmTechniciansClockOnJob
        '
        Me.AcceptButton = Me.btnClockIn
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.btnViewBonus)
        Me.Controls.Add(Me.btnNonProductive)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClockOut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmTechniciansClockOnJob.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmTechniciansClockOnJob"
        Me.Text = "Clock Technician On Job"
        Me.Controls.SetChildIndex(Me.btnClockOut, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnNonProductive, 0)
        Me.Controls.SetChildIndex(Me.btnViewBonus, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClockOut As DorleVo.DmsButton
    Friend WithEvents btnNonProductive As DorleVo.DmsButton
    Friend WithEvents btnViewBonus As DorleVo.DmsButton
End Class
