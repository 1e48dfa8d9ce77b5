<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquirySelectCIS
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquirySelectCIS))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.rptSelectCIS = New DorleVo.DmsReport
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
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
        'rptSelectCIS
        '
        Me.rptSelectCIS.AllowColumnMove = True
        Me.rptSelectCIS.AllowSort = True
        Me.rptSelectCIS.AllowUpdate = False
        Me.rptSelectCIS.AllowUpdateOnBlur = False
        Me.rptSelectCIS.AlternatingRows = False
        Me.rptSelectCIS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSelectCIS.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectCIS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectCIS.Appearance.Options.UseBorderColor = True
        Me.rptSelectCIS.Appearance.Options.UseFont = True
        Me.rptSelectCIS.AutoFilter = True
        Me.rptSelectCIS.CaptionHeight = 0
        Me.rptSelectCIS.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectCIS.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectCIS.DataMember = ""
        Me.rptSelectCIS.DataSource = Nothing
        Me.rptSelectCIS.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.rptSelectCIS.DmsDataControl = ClsDmsData1
        Me.rptSelectCIS.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectCIS.FetchRowStyles = False
        Me.rptSelectCIS.FilterBar = False
        Me.rptSelectCIS.GroupBar = False
        Me.rptSelectCIS.GroupByCaption = Nothing
        Me.rptSelectCIS.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Recordcount
        Me.rptSelectCIS.Heading = Nothing
        Me.rptSelectCIS.Location = New System.Drawing.Point(9, 9)
        Me.rptSelectCIS.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSelectCIS.MarqueeStyle = Nothing
        Me.rptSelectCIS.MultiSelect = False
        Me.rptSelectCIS.Name = "rptSelectCIS"
        Me.rptSelectCIS.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectCIS.ScrollTrack = False
        Me.rptSelectCIS.ShowSelectedCell = True
        Me.rptSelectCIS.Size = New System.Drawing.Size(414, 131)
        Me.rptSelectCIS.SourceDataView = Nothing
        Me.rptSelectCIS.TabIndex = 2
        Me.rptSelectCIS.ToolTipController = Nothing
        Me.rptSelectCIS.WrapCellPointer = False
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(348, 150)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 3
        Me.btnCreate.Text = "Create New"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(261, 150)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'frmEnquirySelectCIS
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 180)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.rptSelectCIS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquirySelectCIS"
        Me.Text = "Select Previous CIS"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptSelectCIS, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptSelectCIS As DorleVo.DmsReport
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
