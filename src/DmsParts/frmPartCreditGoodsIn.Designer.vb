<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartCreditGoodsIn
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents rptGoodsIn As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartCreditGoodsIn))
        Me.rptGoodsIn = New DorleVo.DmsReport
        Me.btnOk = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 406)
        Me.StatusBar1.Size = New System.Drawing.Size(624, 24)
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
        'rptGoodsIn
        '
        Me.rptGoodsIn.AllowColumnMove = True
        Me.rptGoodsIn.AllowSort = True
        Me.rptGoodsIn.AllowUpdate = False
        Me.rptGoodsIn.AllowUpdateOnBlur = False
        Me.rptGoodsIn.AlternatingRows = False
        Me.rptGoodsIn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptGoodsIn.AutoFilter = True
        Me.rptGoodsIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptGoodsIn.CaptionHeight = 17
        Me.rptGoodsIn.CollapseColor = System.Drawing.Color.Black
        Me.rptGoodsIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGoodsIn.DataMember = ""
        Me.rptGoodsIn.DataSource = Nothing
        Me.rptGoodsIn.DataView = Nothing
        Me.rptGoodsIn.DmsDataControl = Nothing
        Me.rptGoodsIn.ExpandColor = System.Drawing.Color.Black
        Me.rptGoodsIn.FetchRowStyles = True
        Me.rptGoodsIn.FilterBar = False
        Me.rptGoodsIn.GroupBar = False
        Me.rptGoodsIn.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptGoodsIn.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.rptGoodsIn.Heading = "Report"
        Me.rptGoodsIn.Location = New System.Drawing.Point(0, 8)
        Me.rptGoodsIn.MarqueeStyle = Nothing
        Me.rptGoodsIn.MultiSelect = False
        Me.rptGoodsIn.Name = "rptGoodsIn"
        Me.rptGoodsIn.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGoodsIn.ScrollTrack = False
        Me.rptGoodsIn.ShowSelectedCell = True
        Me.rptGoodsIn.Size = New System.Drawing.Size(616, 352)
        Me.rptGoodsIn.SourceDataView = Nothing
        Me.rptGoodsIn.TabIndex = 1
        Me.rptGoodsIn.WrapCellPointer = True
        '
        'btnOk
        '
        Me.btnOk.DefaultButton = False
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(536, 376)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(448, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmPartCreditGoodsIn
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(624, 430)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.rptGoodsIn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartCreditGoodsIn"
        Me.Text = "Goods In No to Credit"
        Me.Controls.SetChildIndex(Me.rptGoodsIn, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
