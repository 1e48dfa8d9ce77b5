<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoProcessReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoProcessReport))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dmsBtnReport = New DorleVo.DmsButton()
        Me.dmsTxtDate = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.chkAllBranches = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dmsBtnExport = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.dmsBtnReport)
        Me.GroupBox1.Controls.Add(Me.dmsTxtDate)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkAllBranches)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(795, 80)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selection"
        '
        'dmsBtnReport
        '
        Me.dmsBtnReport.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnReport.DefaultButton = False
        Me.dmsBtnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnReport.ForeColor = System.Drawing.Color.White
        Me.dmsBtnReport.Location = New System.Drawing.Point(320, 32)
        Me.dmsBtnReport.Name = "dmsBtnReport"
        Me.dmsBtnReport.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnReport.TabIndex = 3
        Me.dmsBtnReport.Text = "Report"
        Me.dmsBtnReport.UseVisualStyleBackColor = False
        '
        'dmsTxtDate
        '
        Me.dmsTxtDate.Amc = 1
        Me.dmsTxtDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.dmsTxtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDate.Location = New System.Drawing.Point(152, 32)
        Me.dmsTxtDate.MultiLine = False
        Me.dmsTxtDate.MultiLineSeperator = "ü"
        Me.dmsTxtDate.Name = "dmsTxtDate"
        Me.dmsTxtDate.Password = False
        Me.dmsTxtDate.RecordName = "selectionparams"
        Me.dmsTxtDate.SelectionStart = CType(0, Object)
        Me.dmsTxtDate.Size = New System.Drawing.Size(144, 24)
        Me.dmsTxtDate.Svmc = 0
        Me.dmsTxtDate.TabIndex = 2
        Me.dmsTxtDate.Type = DorleVo.DmsTextBox.DataType.TypeDate
        Me.dmsTxtDate.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(120, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAllBranches
        '
        Me.chkAllBranches.Checked = True
        Me.chkAllBranches.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllBranches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAllBranches.Location = New System.Drawing.Point(24, 32)
        Me.chkAllBranches.Name = "chkAllBranches"
        Me.chkAllBranches.Size = New System.Drawing.Size(88, 24)
        Me.chkAllBranches.TabIndex = 0
        Me.chkAllBranches.Text = "All Branches"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.dmsBtnExport)
        Me.GroupBox2.Controls.Add(Me.DmsReport1)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(795, 482)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MIMETO Items Processed"
        '
        'dmsBtnExport
        '
        Me.dmsBtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnExport.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnExport.DefaultButton = False
        Me.dmsBtnExport.Enabled = False
        Me.dmsBtnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnExport.ForeColor = System.Drawing.Color.White
        Me.dmsBtnExport.Location = New System.Drawing.Point(667, 450)
        Me.dmsBtnExport.Name = "dmsBtnExport"
        Me.dmsBtnExport.Size = New System.Drawing.Size(112, 24)
        Me.dmsBtnExport.TabIndex = 1
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DmsDataControl = Nothing
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(8, 24)
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(779, 418)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.WrapCellPointer = True
        '
        'frmMimetoProcessReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmMimetoProcessReport"
        Me.Text = "Process Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents dmsBtnReport As DorleVo.DmsButton
    Friend WithEvents dmsTxtDate As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents chkAllBranches As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
End Class
