<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquirySelectAppointment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquirySelectAppointment))
        Me.rptSelectAppointment = New DorleVo.DmsReport()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 233)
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
        'rptSelectAppointment
        '
        Me.rptSelectAppointment.AllowColumnMove = True
        Me.rptSelectAppointment.AllowSort = True
        Me.rptSelectAppointment.AllowUpdate = False
        Me.rptSelectAppointment.AllowUpdateOnBlur = False
        Me.rptSelectAppointment.AlternatingRows = False
        Me.rptSelectAppointment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSelectAppointment.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectAppointment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectAppointment.Appearance.Options.UseBorderColor = True
        Me.rptSelectAppointment.Appearance.Options.UseFont = True
        Me.rptSelectAppointment.AutoFilter = True
        Me.rptSelectAppointment.CaptionHeight = 0
        Me.rptSelectAppointment.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectAppointment.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectAppointment.DataMember = ""
        Me.rptSelectAppointment.DataSource = Nothing
        Me.rptSelectAppointment.DataView = Nothing
        Me.rptSelectAppointment.DmsDataControl = Nothing
        Me.rptSelectAppointment.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectAppointment.FetchRowStyles = False
        Me.rptSelectAppointment.FilterBar = False
        Me.rptSelectAppointment.GroupBar = False
        Me.rptSelectAppointment.GroupByCaption = Nothing
        Me.rptSelectAppointment.GroupSummary = DorleVo.DmsReport.GroupFooterMode.HideWhenGroupExpands
        Me.rptSelectAppointment.Heading = Nothing
        Me.rptSelectAppointment.Location = New System.Drawing.Point(5, 5)
        Me.rptSelectAppointment.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSelectAppointment.MarqueeStyle = Nothing
        Me.rptSelectAppointment.MultiSelect = False
        Me.rptSelectAppointment.Name = "rptSelectAppointment"
        Me.rptSelectAppointment.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectAppointment.ScrollTrack = False
        Me.rptSelectAppointment.ShowSelectedCell = True
        Me.rptSelectAppointment.Size = New System.Drawing.Size(460, 200)
        Me.rptSelectAppointment.SourceDataView = Nothing
        Me.rptSelectAppointment.TabIndex = 2
        Me.rptSelectAppointment.ToolTipController = Nothing
        Me.rptSelectAppointment.WrapCellPointer = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(361, 220)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmEnquirySelectAppointment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(469, 256)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rptSelectAppointment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquirySelectAppointment"
        Me.Text = "Select Appointment"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptSelectAppointment, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptSelectAppointment As DorleVo.DmsReport
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
