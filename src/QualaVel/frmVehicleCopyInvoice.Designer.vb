Imports DorleVo

Partial Class frmVehicleCopyInvoice
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents rptInvoices As DorleVo.DmsReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleCopyInvoice))
        Me.rptInvoices = New DorleVo.DmsReport()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()

        Me.StatusBar1.Location = New System.Drawing.Point(0, 446)
        Me.StatusBar1.Size = New System.Drawing.Size(592, 24)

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
        'rptInvoices
        '
        Me.rptInvoices.AllowColumnMove = False
        Me.rptInvoices.AllowSort = True
        Me.rptInvoices.AllowUpdate = False
        Me.rptInvoices.AllowUpdateOnBlur = False
        Me.rptInvoices.AlternatingRows = False
        Me.rptInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptInvoices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptInvoices.Appearance.Options.UseFont = True
        Me.rptInvoices.AutoFilter = True
        Me.rptInvoices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptInvoices.CaptionHeight = 17
        Me.rptInvoices.CollapseColor = System.Drawing.Color.Black
        Me.rptInvoices.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptInvoices.DataMember = ""
        Me.rptInvoices.DataSource = Nothing
        Me.rptInvoices.DataView = Nothing
        Me.rptInvoices.DmsDataControl = Nothing
        Me.rptInvoices.ExpandColor = System.Drawing.Color.Black
        Me.rptInvoices.FetchRowStyles = True
        Me.rptInvoices.FilterBar = False
        Me.rptInvoices.GroupBar = False
        Me.rptInvoices.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptInvoices.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.rptInvoices.Heading = "Report"
        Me.rptInvoices.Location = New System.Drawing.Point(12, 10)
        Me.rptInvoices.MarqueeStyle = Nothing
        Me.rptInvoices.MultiSelect = False
        Me.rptInvoices.Name = "rptInvoices"
        Me.rptInvoices.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptInvoices.ScrollTrack = False
        Me.rptInvoices.ShowSelectedCell = True
        Me.rptInvoices.Size = New System.Drawing.Size(568, 380)
        Me.rptInvoices.SourceDataView = Nothing
        Me.rptInvoices.TabIndex = 1
        Me.rptInvoices.WrapCellPointer = True
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(496, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmVehicleCopyInvoice
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 470)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.rptInvoices)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmVehicleCopyInvoice"
        Me.Text = "Copy Invoice"
        Me.Controls.SetChildIndex(Me.rptInvoices, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
