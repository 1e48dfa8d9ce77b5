<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsOldUnitsReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents rptPartsToReturn As DorleVo.DmsReport
    Friend WithEvents btnExport As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsOldUnitsReport))
        Me.rptPartsToReturn = New DorleVo.DmsReport
        Me.btnExport = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 542)
        Me.StatusBar1.Size = New System.Drawing.Size(744, 24)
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
        'rptPartsToReturn
        '
        Me.rptPartsToReturn.AllowColumnMove = True
        Me.rptPartsToReturn.AllowSort = True
        Me.rptPartsToReturn.AllowUpdate = False
        Me.rptPartsToReturn.AllowUpdateOnBlur = False
        Me.rptPartsToReturn.AlternatingRows = False
        Me.rptPartsToReturn.AutoFilter = True
        Me.rptPartsToReturn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptPartsToReturn.CaptionHeight = 17
        Me.rptPartsToReturn.CollapseColor = System.Drawing.Color.Black
        Me.rptPartsToReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPartsToReturn.DataMember = ""
        Me.rptPartsToReturn.DataSource = Nothing
        Me.rptPartsToReturn.DataView = Nothing
        Me.rptPartsToReturn.DmsDataControl = Nothing
        Me.rptPartsToReturn.ExpandColor = System.Drawing.Color.Black
        Me.rptPartsToReturn.FetchRowStyles = True
        Me.rptPartsToReturn.FilterBar = False
        Me.rptPartsToReturn.GroupBar = False
        Me.rptPartsToReturn.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptPartsToReturn.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DataBelow
        Me.rptPartsToReturn.Heading = "Report"
        Me.rptPartsToReturn.Location = New System.Drawing.Point(0, 8)
        Me.rptPartsToReturn.MarqueeStyle = Nothing
        Me.rptPartsToReturn.MultiSelect = False
        Me.rptPartsToReturn.Name = "rptPartsToReturn"
        Me.rptPartsToReturn.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPartsToReturn.ScrollTrack = False
        Me.rptPartsToReturn.ShowSelectedCell = True
        Me.rptPartsToReturn.Size = New System.Drawing.Size(744, 488)
        Me.rptPartsToReturn.SourceDataView = Nothing
        Me.rptPartsToReturn.TabIndex = 1
        Me.rptPartsToReturn.WrapCellPointer = True
        '
        'btnExport
        '
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(656, 512)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 2
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'frmPartsOldUnitsReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 566)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.rptPartsToReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartsOldUnitsReport"
        Me.Text = "Old Units List"
        Me.Controls.SetChildIndex(Me.rptPartsToReturn, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
