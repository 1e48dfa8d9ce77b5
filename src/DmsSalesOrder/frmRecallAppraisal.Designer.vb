Imports DorleVo

Partial Class frmRecallAppraisal

    Friend WithEvents rptAppraisalList As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecallAppraisal))
        Me.rptAppraisalList = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 438)
        Me.StatusBar1.Size = New System.Drawing.Size(680, 24)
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
        'rptAppraisalList
        '
        Me.rptAppraisalList.AllowColumnMove = True
        Me.rptAppraisalList.AllowSort = True
        Me.rptAppraisalList.AllowUpdate = False
        Me.rptAppraisalList.AllowUpdateOnBlur = False
        Me.rptAppraisalList.AlternatingRows = False
        Me.rptAppraisalList.AutoFilter = True
        Me.rptAppraisalList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAppraisalList.CaptionHeight = 17
        Me.rptAppraisalList.CollapseColor = System.Drawing.Color.Black
        Me.rptAppraisalList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAppraisalList.DataMember = ""
        Me.rptAppraisalList.DataSource = Nothing
        Me.rptAppraisalList.DataView = Nothing
        Me.rptAppraisalList.DmsDataControl = Nothing
        Me.rptAppraisalList.ExpandColor = System.Drawing.Color.Black
        Me.rptAppraisalList.FetchRowStyles = True
        Me.rptAppraisalList.FilterBar = False
        Me.rptAppraisalList.GroupBar = False
        Me.rptAppraisalList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAppraisalList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DefaultOff
        Me.rptAppraisalList.Heading = "Report"
        Me.rptAppraisalList.Location = New System.Drawing.Point(8, 8)
        Me.rptAppraisalList.MarqueeStyle = Nothing
        Me.rptAppraisalList.MultiSelect = False
        Me.rptAppraisalList.Name = "rptAppraisalList"
        Me.rptAppraisalList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAppraisalList.ScrollTrack = False
        Me.rptAppraisalList.ShowSelectedCell = True
        Me.rptAppraisalList.Size = New System.Drawing.Size(664, 376)
        Me.rptAppraisalList.SourceDataView = Nothing
        Me.rptAppraisalList.TabIndex = 1
        Me.rptAppraisalList.WrapCellPointer = True
        '
        'frmRecallAppraisal
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(680, 462)
        Me.Controls.Add(Me.rptAppraisalList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRecallAppraisal"
        Me.Text = "Recall Appraisal"
        Me.Controls.SetChildIndex(Me.rptAppraisalList, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
