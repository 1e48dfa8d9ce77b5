<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmAutoTraderStockManagement
    Inherits TalvoTia.frmDmsBase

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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.RptStockData = New DorleVo.DmsReport()
        Me.BtnFeatures = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMotTests = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSearchSimilarAdverts = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPublishAdvert = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnViewAdvertOnline = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'RptStockData
        '
        Me.RptStockData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptStockData.Location = New System.Drawing.Point(9, 41)
        Me.RptStockData.Name = "RptStockData"
        Me.RptStockData.Size = New System.Drawing.Size(766, 398)
        Me.RptStockData.TabIndex = 0
        '
        'BtnFeatures
        '
        Me.BtnFeatures.Location = New System.Drawing.Point(9, 9)
        Me.BtnFeatures.Name = "BtnFeatures"
        Me.BtnFeatures.Size = New System.Drawing.Size(120, 23)
        Me.BtnFeatures.TabIndex = 1
        Me.BtnFeatures.Text = "Standard Features"
        '
        'BtnMotTests
        '
        Me.BtnMotTests.Location = New System.Drawing.Point(135, 9)
        Me.BtnMotTests.Name = "BtnMotTests"
        Me.BtnMotTests.Size = New System.Drawing.Size(120, 23)
        Me.BtnMotTests.TabIndex = 2
        Me.BtnMotTests.Text = "MOT Tests"
        '
        'BtnSearchSimilarAdverts
        '
        Me.BtnSearchSimilarAdverts.Location = New System.Drawing.Point(261, 9)
        Me.BtnSearchSimilarAdverts.Name = "BtnSearchSimilarAdverts"
        Me.BtnSearchSimilarAdverts.Size = New System.Drawing.Size(120, 23)
        Me.BtnSearchSimilarAdverts.TabIndex = 3
        Me.BtnSearchSimilarAdverts.Text = "Similar Adverts"
        '
        'BtnPublishAdvert
        '
        Me.BtnPublishAdvert.Location = New System.Drawing.Point(387, 9)
        Me.BtnPublishAdvert.Name = "BtnPublishAdvert"
        Me.BtnPublishAdvert.Size = New System.Drawing.Size(120, 23)
        Me.BtnPublishAdvert.TabIndex = 4
        Me.BtnPublishAdvert.Text = "Publish Advert"
        '
        'BtnViewAdvertOnline
        '
        Me.BtnViewAdvertOnline.Location = New System.Drawing.Point(513, 9)
        Me.BtnViewAdvertOnline.Name = "BtnViewAdvertOnline"
        Me.BtnViewAdvertOnline.Size = New System.Drawing.Size(120, 23)
        Me.BtnViewAdvertOnline.TabIndex = 5
        Me.BtnViewAdvertOnline.Text = "View Advert Online"
        '
        'BtnClose
        '
        Me.BtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClose.Location = New System.Drawing.Point(700, 445)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 23)
        Me.BtnClose.TabIndex = 6
        Me.BtnClose.Text = "Close"
        '
        'FrmAutoTraderStockManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 476)
        Me.Controls.Add(Me.RptStockData)
        Me.Controls.Add(Me.BtnFeatures)
        Me.Controls.Add(Me.BtnMotTests)
        Me.Controls.Add(Me.BtnSearchSimilarAdverts)
        Me.Controls.Add(Me.BtnPublishAdvert)
        Me.Controls.Add(Me.BtnViewAdvertOnline)
        Me.Controls.Add(Me.BtnClose)
        Me.Name = "FrmAutoTraderStockManagement"
        Me.Text = "AutoTrader Stock Management"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RptStockData As DorleVo.DmsReport
    Friend WithEvents BtnFeatures As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMotTests As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearchSimilarAdverts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPublishAdvert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnViewAdvertOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
End Class
