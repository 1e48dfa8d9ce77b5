<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGMAuthoriseOrders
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
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents rptOrders As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGMAuthoriseOrders))
        Me.rptOrders = New DorleVo.DmsReport
        Me.btnReport = New DorleVo.DmsButton
        Me.DmsBranchList1 = New DorleVo.DmsBranchList
        Me.Label1 = New DorleVo.DmsLabel
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'rptOrders
        '
        Me.rptOrders.AllowColumnMove = False
        Me.rptOrders.AllowSort = True
        Me.rptOrders.AllowUpdate = False
        Me.rptOrders.AllowUpdateOnBlur = False
        Me.rptOrders.AlternatingRows = False
        Me.rptOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptOrders.AutoFilter = True
        Me.rptOrders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptOrders.CaptionHeight = 17
        Me.rptOrders.CollapseColor = System.Drawing.Color.Black
        Me.rptOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOrders.DataMember = ""
        Me.rptOrders.DataSource = Nothing
        Me.rptOrders.DataView = Nothing
        Me.rptOrders.DmsDataControl = Nothing
        Me.rptOrders.ExpandColor = System.Drawing.Color.Black
        Me.rptOrders.FetchRowStyles = True
        Me.rptOrders.FilterBar = False
        Me.rptOrders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOrders.GroupBar = False
        Me.rptOrders.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptOrders.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Closed
        Me.rptOrders.Heading = "Report"
        Me.rptOrders.Location = New System.Drawing.Point(0, 56)
        Me.rptOrders.MarqueeStyle = Nothing
        Me.rptOrders.MultiSelect = False
        Me.rptOrders.Name = "rptOrders"
        Me.rptOrders.ReportFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOrders.ScrollTrack = False
        Me.rptOrders.ShowSelectedCell = True
        Me.rptOrders.Size = New System.Drawing.Size(756, 504)
        Me.rptOrders.SourceDataView = Nothing
        Me.rptOrders.TabIndex = 0
        Me.rptOrders.WrapCellPointer = True
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.MediumBlue
        Me.btnReport.DefaultButton = True
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.White
        Me.btnReport.Location = New System.Drawing.Point(672, 16)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 2
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 1
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(120, 16)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Report"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 24)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Branches"
        '
        'frmGMAuthoriseOrders
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 606)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.rptOrders)
        Me.Name = "frmGMAuthoriseOrders"
        Me.Text = "Orders Requiring Authorisation"
        Me.Controls.SetChildIndex(Me.rptOrders, 0)
        Me.Controls.SetChildIndex(Me.btnReport, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
