<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalLedgerViewAccount
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnView As DorleVo.DmsButton
    Friend WithEvents rptNominal As DorleVo.DmsReport
    Friend WithEvents btnPrint As DorleVo.DmsButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedgerViewAccount))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnPrint = New DorleVo.DmsButton
        Me.btnView = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.rptNominal = New DorleVo.DmsReport
        Me.Panel1.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnView)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 72)
        Me.Panel1.TabIndex = 1
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.Enabled = False
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(911, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.DefaultButton = True
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Location = New System.Drawing.Point(912, 40)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 3
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = CType(1, Short)
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(130, 22)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "NominalCode"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dtLookup
        Me.DmsTextBox1.Vmc = CType(0, Short)
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(18, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nominal Account"
        Me.Label1.TextAlign = Nothing
        '
        'rptNominal
        '
        Me.rptNominal.AllowColumnMove = False
        Me.rptNominal.AllowSort = False
        Me.rptNominal.AllowUpdate = False
        Me.rptNominal.AllowUpdateOnBlur = False
        Me.rptNominal.AlternatingRows = False
        Me.rptNominal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptNominal.Appearance.Options.UseFont = True
        Me.rptNominal.AutoFilter = True
        Me.rptNominal.CaptionHeight = 17
        Me.rptNominal.CollapseColor = System.Drawing.Color.Black
        Me.rptNominal.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptNominal.DataMember = ""
        Me.rptNominal.DataSource = Nothing
        Me.rptNominal.DataView = Nothing
        Me.rptNominal.DmsDataControl = Nothing
        Me.rptNominal.ExpandColor = System.Drawing.Color.Black
        Me.rptNominal.FetchRowStyles = True
        Me.rptNominal.FilterBar = False
        Me.rptNominal.GroupBar = False
        Me.rptNominal.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptNominal.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Summary
        Me.rptNominal.Heading = "Report"
        Me.rptNominal.Location = New System.Drawing.Point(9, 80)
        Me.rptNominal.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptNominal.MarqueeStyle = Nothing
        Me.rptNominal.MultiSelect = False
        Me.rptNominal.Name = "rptNominal"
        Me.rptNominal.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNominal.ScrollTrack = False
        Me.rptNominal.ShowSelectedCell = True
        Me.rptNominal.Size = New System.Drawing.Size(990, 569)
        Me.rptNominal.SourceDataView = Nothing
        Me.rptNominal.TabIndex = 4
        Me.rptNominal.ToolTipController = Nothing
        Me.rptNominal.WrapCellPointer = True
        '
        'frmNominalLedgerViewAccount
        '
        Me.AcceptButton = Me.btnView
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.rptNominal)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmNominalLedgerViewAccount"
        Me.Text = "View Nominal Account"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.rptNominal, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
