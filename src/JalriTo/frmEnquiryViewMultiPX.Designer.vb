<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryViewMultiPX
    Inherits TalvoTia.frmDmsBase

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

    Friend WithEvents dmsTblPX As DorleVo.DmsTable
    Friend WithEvents pnlSummaryContainer As System.Windows.Forms.Panel
    Friend WithEvents pnlSummaryTable As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents pnlTable As System.Windows.Forms.Panel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents pnlTotCustPrice As System.Windows.Forms.Panel
    Friend WithEvents pnlTotRecon As System.Windows.Forms.Panel
    Friend WithEvents pnlTotSiv As System.Windows.Forms.Panel
    Friend WithEvents pnlTotSettlement As System.Windows.Forms.Panel
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents pnlTotals As System.Windows.Forms.Panel
    Friend WithEvents pnlTotSettlementValue As System.Windows.Forms.Panel
    Friend WithEvents lblTotSettlement As DorleVo.DmsLabel
    Friend WithEvents pnlTotCustPriceValue As System.Windows.Forms.Panel
    Friend WithEvents lblTotCustPrice As DorleVo.DmsLabel
    Friend WithEvents pnlTotReconValue As System.Windows.Forms.Panel
    Friend WithEvents lblTotRecon As DorleVo.DmsLabel
    Friend WithEvents pnlTotSIVValue As System.Windows.Forms.Panel
    Friend WithEvents lblTotSIV As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryViewMultiPX))
        Me.dmsTblPX = New DorleVo.DmsTable()
        Me.pnlSummaryContainer = New System.Windows.Forms.Panel()
        Me.pnlSummaryTable = New System.Windows.Forms.Panel()
        Me.pnlTotals = New System.Windows.Forms.Panel()
        Me.pnlTotSIVValue = New System.Windows.Forms.Panel()
        Me.lblTotSIV = New DorleVo.DmsLabel()
        Me.pnlTotReconValue = New System.Windows.Forms.Panel()
        Me.lblTotRecon = New DorleVo.DmsLabel()
        Me.pnlTotCustPriceValue = New System.Windows.Forms.Panel()
        Me.lblTotCustPrice = New DorleVo.DmsLabel()
        Me.pnlTotSettlementValue = New System.Windows.Forms.Panel()
        Me.lblTotSettlement = New DorleVo.DmsLabel()
        Me.pnlTotSiv = New System.Windows.Forms.Panel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.pnlTotCustPrice = New System.Windows.Forms.Panel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.pnlTotRecon = New System.Windows.Forms.Panel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.pnlTotSettlement = New System.Windows.Forms.Panel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.pnlTable = New System.Windows.Forms.Panel()
        Me.pnlSummaryContainer.SuspendLayout()
        Me.pnlSummaryTable.SuspendLayout()
        Me.pnlTotals.SuspendLayout()
        Me.pnlTotSIVValue.SuspendLayout()
        Me.pnlTotReconValue.SuspendLayout()
        Me.pnlTotCustPriceValue.SuspendLayout()
        Me.pnlTotSettlementValue.SuspendLayout()
        Me.pnlTotSiv.SuspendLayout()
        Me.pnlTotCustPrice.SuspendLayout()
        Me.pnlTotRecon.SuspendLayout()
        Me.pnlTotSettlement.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.pnlTable.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 736)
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
        'dmsTblPX
        '
        Me.dmsTblPX.AllowManualSort = False
        Me.dmsTblPX.AllowMultiSelect = False
        Me.dmsTblPX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTblPX.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblPX.Checked = False
        Me.dmsTblPX.Cols = 7
        Me.dmsTblPX.ColumnAutoSize = True
        Me.dmsTblPX.DmsDataControl = Nothing
        Me.dmsTblPX.Location = New System.Drawing.Point(2, 2)
        Me.dmsTblPX.Name = "dmsTblPX"
        Me.dmsTblPX.NoRefresh = False
        Me.dmsTblPX.Size = New System.Drawing.Size(628, 228)
        Me.dmsTblPX.TabIndex = 0
        Me.dmsTblPX.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'pnlSummaryContainer
        '
        Me.pnlSummaryContainer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSummaryContainer.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlSummaryContainer.Controls.Add(Me.pnlSummaryTable)
        Me.pnlSummaryContainer.Location = New System.Drawing.Point(0, 240)
        Me.pnlSummaryContainer.Name = "pnlSummaryContainer"
        Me.pnlSummaryContainer.Size = New System.Drawing.Size(632, 192)
        Me.pnlSummaryContainer.TabIndex = 1
        '
        'pnlSummaryTable
        '
        Me.pnlSummaryTable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSummaryTable.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlSummaryTable.Controls.Add(Me.pnlTotals)
        Me.pnlSummaryTable.Controls.Add(Me.pnlTitle)
        Me.pnlSummaryTable.Location = New System.Drawing.Point(2, 2)
        Me.pnlSummaryTable.Name = "pnlSummaryTable"
        Me.pnlSummaryTable.Size = New System.Drawing.Size(628, 188)
        Me.pnlSummaryTable.TabIndex = 0
        '
        'pnlTotals
        '
        Me.pnlTotals.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlTotals.Controls.Add(Me.pnlTotSIVValue)
        Me.pnlTotals.Controls.Add(Me.pnlTotReconValue)
        Me.pnlTotals.Controls.Add(Me.pnlTotCustPriceValue)
        Me.pnlTotals.Controls.Add(Me.pnlTotSettlementValue)
        Me.pnlTotals.Controls.Add(Me.pnlTotSiv)
        Me.pnlTotals.Controls.Add(Me.pnlTotCustPrice)
        Me.pnlTotals.Controls.Add(Me.pnlTotRecon)
        Me.pnlTotals.Controls.Add(Me.pnlTotSettlement)
        Me.pnlTotals.Location = New System.Drawing.Point(4, 20)
        Me.pnlTotals.Name = "pnlTotals"
        Me.pnlTotals.Size = New System.Drawing.Size(362, 70)
        Me.pnlTotals.TabIndex = 7
        '
        'pnlTotSIVValue
        '
        Me.pnlTotSIVValue.BackColor = System.Drawing.Color.Silver
        Me.pnlTotSIVValue.Controls.Add(Me.lblTotSIV)
        Me.pnlTotSIVValue.Location = New System.Drawing.Point(2, 36)
        Me.pnlTotSIVValue.Name = "pnlTotSIVValue"
        Me.pnlTotSIVValue.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotSIVValue.TabIndex = 9
        '
        'lblTotSIV
        '
        Me.lblTotSIV.Appearance.BackColor = System.Drawing.Color.Silver
        Me.lblTotSIV.Appearance.Options.UseBackColor = True
        Me.lblTotSIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotSIV.ImageAlign = Nothing
        Me.lblTotSIV.Location = New System.Drawing.Point(8, 8)
        Me.lblTotSIV.Name = "lblTotSIV"
        Me.lblTotSIV.Size = New System.Drawing.Size(22, 13)
        Me.lblTotSIV.TabIndex = 0
        Me.lblTotSIV.Text = "0.00"
        Me.lblTotSIV.TextAlign = "MiddleRight"
        '
        'pnlTotReconValue
        '
        Me.pnlTotReconValue.BackColor = System.Drawing.Color.Silver
        Me.pnlTotReconValue.Controls.Add(Me.lblTotRecon)
        Me.pnlTotReconValue.Location = New System.Drawing.Point(182, 36)
        Me.pnlTotReconValue.Name = "pnlTotReconValue"
        Me.pnlTotReconValue.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotReconValue.TabIndex = 8
        '
        'lblTotRecon
        '
        Me.lblTotRecon.Appearance.BackColor = System.Drawing.Color.Silver
        Me.lblTotRecon.Appearance.Options.UseBackColor = True
        Me.lblTotRecon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotRecon.ImageAlign = Nothing
        Me.lblTotRecon.Location = New System.Drawing.Point(8, 8)
        Me.lblTotRecon.Name = "lblTotRecon"
        Me.lblTotRecon.Size = New System.Drawing.Size(22, 13)
        Me.lblTotRecon.TabIndex = 0
        Me.lblTotRecon.Text = "0.00"
        Me.lblTotRecon.TextAlign = "MiddleRight"
        '
        'pnlTotCustPriceValue
        '
        Me.pnlTotCustPriceValue.BackColor = System.Drawing.Color.Silver
        Me.pnlTotCustPriceValue.Controls.Add(Me.lblTotCustPrice)
        Me.pnlTotCustPriceValue.Location = New System.Drawing.Point(92, 36)
        Me.pnlTotCustPriceValue.Name = "pnlTotCustPriceValue"
        Me.pnlTotCustPriceValue.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotCustPriceValue.TabIndex = 7
        '
        'lblTotCustPrice
        '
        Me.lblTotCustPrice.Appearance.BackColor = System.Drawing.Color.Silver
        Me.lblTotCustPrice.Appearance.Options.UseBackColor = True
        Me.lblTotCustPrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotCustPrice.ImageAlign = Nothing
        Me.lblTotCustPrice.Location = New System.Drawing.Point(8, 8)
        Me.lblTotCustPrice.Name = "lblTotCustPrice"
        Me.lblTotCustPrice.Size = New System.Drawing.Size(22, 13)
        Me.lblTotCustPrice.TabIndex = 0
        Me.lblTotCustPrice.Text = "0.00"
        Me.lblTotCustPrice.TextAlign = "MiddleRight"
        '
        'pnlTotSettlementValue
        '
        Me.pnlTotSettlementValue.BackColor = System.Drawing.Color.Silver
        Me.pnlTotSettlementValue.Controls.Add(Me.lblTotSettlement)
        Me.pnlTotSettlementValue.Location = New System.Drawing.Point(272, 36)
        Me.pnlTotSettlementValue.Name = "pnlTotSettlementValue"
        Me.pnlTotSettlementValue.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotSettlementValue.TabIndex = 6
        '
        'lblTotSettlement
        '
        Me.lblTotSettlement.Appearance.BackColor = System.Drawing.Color.Silver
        Me.lblTotSettlement.Appearance.Options.UseBackColor = True
        Me.lblTotSettlement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotSettlement.ImageAlign = Nothing
        Me.lblTotSettlement.Location = New System.Drawing.Point(8, 8)
        Me.lblTotSettlement.Name = "lblTotSettlement"
        Me.lblTotSettlement.Size = New System.Drawing.Size(22, 13)
        Me.lblTotSettlement.TabIndex = 0
        Me.lblTotSettlement.Text = "0.00"
        Me.lblTotSettlement.TextAlign = "MiddleRight"
        '
        'pnlTotSiv
        '
        Me.pnlTotSiv.BackColor = System.Drawing.Color.Silver
        Me.pnlTotSiv.Controls.Add(Me.Label3)
        Me.pnlTotSiv.Location = New System.Drawing.Point(2, 2)
        Me.pnlTotSiv.Name = "pnlTotSiv"
        Me.pnlTotSiv.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotSiv.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Label3.Appearance.Options.UseBackColor = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "SIV"
        Me.Label3.TextAlign = "MiddleRight"
        '
        'pnlTotCustPrice
        '
        Me.pnlTotCustPrice.BackColor = System.Drawing.Color.Silver
        Me.pnlTotCustPrice.Controls.Add(Me.Label1)
        Me.pnlTotCustPrice.Location = New System.Drawing.Point(92, 2)
        Me.pnlTotCustPrice.Name = "pnlTotCustPrice"
        Me.pnlTotCustPrice.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotCustPrice.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Label1.Appearance.Options.UseBackColor = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cust Price"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'pnlTotRecon
        '
        Me.pnlTotRecon.BackColor = System.Drawing.Color.Silver
        Me.pnlTotRecon.Controls.Add(Me.Label2)
        Me.pnlTotRecon.Location = New System.Drawing.Point(182, 2)
        Me.pnlTotRecon.Name = "pnlTotRecon"
        Me.pnlTotRecon.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotRecon.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Label2.Appearance.Options.UseBackColor = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Recon"
        Me.Label2.TextAlign = "MiddleRight"
        '
        'pnlTotSettlement
        '
        Me.pnlTotSettlement.BackColor = System.Drawing.Color.Silver
        Me.pnlTotSettlement.Controls.Add(Me.Label4)
        Me.pnlTotSettlement.Location = New System.Drawing.Point(272, 2)
        Me.pnlTotSettlement.Name = "pnlTotSettlement"
        Me.pnlTotSettlement.Size = New System.Drawing.Size(88, 32)
        Me.pnlTotSettlement.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Label4.Appearance.Options.UseBackColor = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Settlement"
        Me.Label4.TextAlign = "MiddleRight"
        '
        'pnlTitle
        '
        Me.pnlTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlTitle.Controls.Add(Me.Label5)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(628, 16)
        Me.pnlTitle.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.Appearance.Options.UseForeColor = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Totals"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'pnlTable
        '
        Me.pnlTable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTable.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlTable.Controls.Add(Me.dmsTblPX)
        Me.pnlTable.Location = New System.Drawing.Point(0, 0)
        Me.pnlTable.Name = "pnlTable"
        Me.pnlTable.Size = New System.Drawing.Size(632, 232)
        Me.pnlTable.TabIndex = 2
        '
        'frmEnquiryViewMultiPX
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 434)
        Me.Controls.Add(Me.pnlTable)
        Me.Controls.Add(Me.pnlSummaryContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnquiryViewMultiPX"
        Me.Text = "View Multiple Part Exchange Collection"
        Me.Controls.SetChildIndex(Me.pnlSummaryContainer, 0)
        Me.Controls.SetChildIndex(Me.pnlTable, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlSummaryContainer.ResumeLayout(False)
        Me.pnlSummaryTable.ResumeLayout(False)
        Me.pnlTotals.ResumeLayout(False)
        Me.pnlTotSIVValue.ResumeLayout(False)
        Me.pnlTotSIVValue.PerformLayout()
        Me.pnlTotReconValue.ResumeLayout(False)
        Me.pnlTotReconValue.PerformLayout()
        Me.pnlTotCustPriceValue.ResumeLayout(False)
        Me.pnlTotCustPriceValue.PerformLayout()
        Me.pnlTotSettlementValue.ResumeLayout(False)
        Me.pnlTotSettlementValue.PerformLayout()
        Me.pnlTotSiv.ResumeLayout(False)
        Me.pnlTotSiv.PerformLayout()
        Me.pnlTotCustPrice.ResumeLayout(False)
        Me.pnlTotCustPrice.PerformLayout()
        Me.pnlTotRecon.ResumeLayout(False)
        Me.pnlTotRecon.PerformLayout()
        Me.pnlTotSettlement.ResumeLayout(False)
        Me.pnlTotSettlement.PerformLayout()
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.pnlTable.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
