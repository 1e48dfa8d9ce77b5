<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPayLinkRefundReport
    Inherits DorleVo.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.refundReport = New DorleVo.DmsReport()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DmsDateTo = New DorleVo.DmsTextBox()
        Me.DmsDateFrom = New DorleVo.DmsTextBox()
        Me.btnMimetoReport = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 424)
        '
        'refundReport
        '
        Me.refundReport.AllowColumnMove = False
        Me.refundReport.AllowSort = True
        Me.refundReport.AllowUpdate = True
        Me.refundReport.AllowUpdateOnBlur = False
        Me.refundReport.AlternatingRows = True
        Me.refundReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.refundReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refundReport.Appearance.Options.UseFont = True
        Me.refundReport.AutoFilter = True
        Me.refundReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refundReport.CaptionHeight = 17
        Me.refundReport.CollapseColor = System.Drawing.Color.Black
        Me.refundReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.refundReport.DataMember = ""
        Me.refundReport.DataSource = Nothing
        Me.refundReport.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.refundReport.DmsDataControl = DmsDataControl1
        Me.refundReport.ExpandColor = System.Drawing.Color.Black
        Me.refundReport.ExportInProgress = False
        Me.refundReport.FetchRowStyles = True
        Me.refundReport.FilterBar = False
        Me.refundReport.GroupBar = False
        Me.refundReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.refundReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.refundReport.Heading = "Report"
        Me.refundReport.Location = New System.Drawing.Point(12, 66)
        Me.refundReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.refundReport.MarqueeStyle = Nothing
        Me.refundReport.MultiSelect = False
        Me.refundReport.Name = "refundReport"
        Me.refundReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.refundReport.ScrollTrack = False
        Me.refundReport.ShowSelectedCell = True
        Me.refundReport.Size = New System.Drawing.Size(776, 352)
        Me.refundReport.SourceDataView = Nothing
        Me.refundReport.TabIndex = 5
        Me.refundReport.ToolTipController = Nothing
        Me.refundReport.WrapCellPointer = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(255, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Date To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Date From"
        '
        'DmsDateTo
        '
        Me.DmsDateTo.Amc = 3
        Me.DmsDateTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsDateTo.Appearance.Options.UseFont = True
        Me.DmsDateTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsDateTo.DmsDataControl = Nothing
        Me.DmsDateTo.IsModified = False
        Me.DmsDateTo.IsSage = False
        Me.DmsDateTo.Location = New System.Drawing.Point(306, 27)
        Me.DmsDateTo.MultiLine = False
        Me.DmsDateTo.MultiLineSeperator = "ü"
        Me.DmsDateTo.Name = "DmsDateTo"
        Me.DmsDateTo.Password = False
        Me.DmsDateTo.RecordName = "report"
        Me.DmsDateTo.SelectionStart = 0
        Me.DmsDateTo.Size = New System.Drawing.Size(126, 24)
        Me.DmsDateTo.Svmc = 0
        Me.DmsDateTo.TabIndex = 32
        Me.DmsDateTo.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsDateTo.Vmc = 0
        '
        'DmsDateFrom
        '
        Me.DmsDateFrom.Amc = 2
        Me.DmsDateFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsDateFrom.Appearance.Options.UseFont = True
        Me.DmsDateFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsDateFrom.DmsDataControl = Nothing
        Me.DmsDateFrom.IsModified = False
        Me.DmsDateFrom.IsSage = False
        Me.DmsDateFrom.Location = New System.Drawing.Point(75, 27)
        Me.DmsDateFrom.MultiLine = False
        Me.DmsDateFrom.MultiLineSeperator = "ü"
        Me.DmsDateFrom.Name = "DmsDateFrom"
        Me.DmsDateFrom.Password = False
        Me.DmsDateFrom.RecordName = "report"
        Me.DmsDateFrom.SelectionStart = 0
        Me.DmsDateFrom.Size = New System.Drawing.Size(126, 24)
        Me.DmsDateFrom.Svmc = 0
        Me.DmsDateFrom.TabIndex = 31
        Me.DmsDateFrom.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsDateFrom.Vmc = 0
        '
        'btnMimetoReport
        '
        Me.btnMimetoReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMimetoReport.Appearance.Options.UseFont = True
        Me.btnMimetoReport.DefaultButton = False
        Me.btnMimetoReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMimetoReport.Location = New System.Drawing.Point(520, 27)
        Me.btnMimetoReport.Name = "btnMimetoReport"
        Me.btnMimetoReport.Size = New System.Drawing.Size(72, 24)
        Me.btnMimetoReport.TabIndex = 35
        Me.btnMimetoReport.Text = "Report"
        Me.btnMimetoReport.UseVisualStyleBackColor = False
        '
        'frmPayLinkRefundReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnMimetoReport)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsDateTo)
        Me.Controls.Add(Me.DmsDateFrom)
        Me.Controls.Add(Me.refundReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPayLinkRefundReport"
        Me.Text = "Pay Link Refund"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.refundReport, 0)
        Me.Controls.SetChildIndex(Me.DmsDateFrom, 0)
        Me.Controls.SetChildIndex(Me.DmsDateTo, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.btnMimetoReport, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents refundReport As DorleVo.DmsReport
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsDateTo As DorleVo.DmsTextBox
    Friend WithEvents DmsDateFrom As DorleVo.DmsTextBox
    Friend WithEvents btnMimetoReport As DorleVo.DmsButton
End Class
