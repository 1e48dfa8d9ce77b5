<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentSenseReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaymentSenseReport))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnReport = New DorleVo.DmsButton()
        Me.rgpReportType = New DevExpress.XtraEditors.RadioGroup()
        Me.grdPaymentSenseReport = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.rgpReportType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPaymentSenseReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Report Type"
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = True
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(541, 15)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 11
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'rgpReportType
        '
        Me.rgpReportType.EditValue = "END_OF_DAY"
        Me.rgpReportType.Location = New System.Drawing.Point(108, 15)
        Me.rgpReportType.Name = "rgpReportType"
        Me.rgpReportType.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgpReportType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("END_OF_DAY", "End Of Day"), New DevExpress.XtraEditors.Controls.RadioGroupItem("BANKING", "Banking"), New DevExpress.XtraEditors.Controls.RadioGroupItem("X_BALANCE", "x Balance"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Z_BALANCE", "z Balance")})
        Me.rgpReportType.Size = New System.Drawing.Size(420, 23)
        Me.rgpReportType.TabIndex = 13
        '
        'grdPaymentSenseReport
        '
        Me.grdPaymentSenseReport.Location = New System.Drawing.Point(9, 53)
        Me.grdPaymentSenseReport.MainView = Me.GridView1
        Me.grdPaymentSenseReport.Name = "grdPaymentSenseReport"
        Me.grdPaymentSenseReport.Size = New System.Drawing.Size(1332, 647)
        Me.grdPaymentSenseReport.TabIndex = 14
        Me.grdPaymentSenseReport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.grdPaymentSenseReport
        Me.GridView1.Name = "GridView1"
        '
        'frmPaymentSenseReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.grdPaymentSenseReport)
        Me.Controls.Add(Me.rgpReportType)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPaymentSenseReport"
        Me.Text = "Payment Sense Report"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.btnReport, 0)
        Me.Controls.SetChildIndex(Me.rgpReportType, 0)
        Me.Controls.SetChildIndex(Me.grdPaymentSenseReport, 0)
        CType(Me.rgpReportType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPaymentSenseReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents rgpReportType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents grdPaymentSenseReport As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
