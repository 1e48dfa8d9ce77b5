<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailProductGroupSales
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents rptHistory As DorleVo.DmsReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailProductGroupSales))
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.rptHistory = New DorleVo.DmsReport
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 574)
        Me.StatusBar1.Size = New System.Drawing.Size(784, 24)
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
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Product Code"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(104, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "PartNo"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DmsCharacter
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "History"
        Me.Label2.TextAlign = Nothing
        '
        'rptHistory
        '
        Me.rptHistory.AllowColumnMove = False
        Me.rptHistory.AllowSort = False
        Me.rptHistory.AllowUpdate = False
        Me.rptHistory.AllowUpdateOnBlur = False
        Me.rptHistory.AlternatingRows = False
        Me.rptHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptHistory.Appearance.Options.UseFont = True
        Me.rptHistory.AutoFilter = True
        Me.rptHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptHistory.CaptionHeight = 17
        Me.rptHistory.CollapseColor = System.Drawing.Color.Black
        Me.rptHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptHistory.DataMember = ""
        Me.rptHistory.DataSource = Nothing
        Me.rptHistory.DataView = Nothing
        Me.rptHistory.DmsDataControl = Nothing
        Me.rptHistory.ExpandColor = System.Drawing.Color.Black
        Me.rptHistory.FetchRowStyles = True
        Me.rptHistory.FilterBar = False
        Me.rptHistory.GroupBar = False
        Me.rptHistory.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Full
        Me.rptHistory.Heading = "Report"
        Me.rptHistory.Location = New System.Drawing.Point(6, 80)
        Me.rptHistory.MarqueeStyle = Nothing
        Me.rptHistory.MultiSelect = False
        Me.rptHistory.Name = "rptHistory"
        Me.rptHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptHistory.ScrollTrack = False
        Me.rptHistory.ShowSelectedCell = True
        Me.rptHistory.Size = New System.Drawing.Size(773, 488)
        Me.rptHistory.SourceDataView = Nothing
        Me.rptHistory.TabIndex = 4
        Me.rptHistory.WrapCellPointer = True
        '
        'frmRetailProductGroupSales
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(784, 598)
        Me.Controls.Add(Me.rptHistory)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRetailProductGroupSales"
        Me.Text = "Retail Product Group Sales History"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.rptHistory, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
