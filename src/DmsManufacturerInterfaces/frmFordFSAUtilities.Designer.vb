<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordFSAUtilities
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents CheckAlertsButton As DorleVo.DmsButton
    Friend WithEvents VinTextBox As DorleVo.DmsTextBox
    Friend WithEvents VinLabel As DorleVo.DmsLabel
    Friend WithEvents btnRetrieveHistory As DorleVo.DmsButton
    Friend WithEvents DmsReport2 As DorleVo.DmsReport
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordFSAUtilities))
        Me.VinTextBox = New DorleVo.DmsTextBox
        Me.VinLabel = New DorleVo.DmsLabel
        Me.btnRetrieveHistory = New DorleVo.DmsButton
        Me.DmsReport2 = New DorleVo.DmsReport
        Me.CheckAlertsButton = New DorleVo.DmsButton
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
        'VinTextBox
        '
        Me.VinTextBox.Amc = 1
        Me.VinTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VinTextBox.IsSage = False
        Me.VinTextBox.Location = New System.Drawing.Point(114, 38)
        Me.VinTextBox.MultiLine = False
        Me.VinTextBox.MultiLineSeperator = "ü"
        Me.VinTextBox.Name = "VinTextBox"
        Me.VinTextBox.Password = False
        Me.VinTextBox.RecordName = "fsaHistory"
        Me.VinTextBox.SelectionStart = 0
        Me.VinTextBox.Size = New System.Drawing.Size(213, 24)
        Me.VinTextBox.Svmc = 0
        Me.VinTextBox.TabIndex = 1
        Me.VinTextBox.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.VinTextBox.Vmc = 0
        '
        'VinLabel
        '
        Me.VinLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VinLabel.ImageAlign = Nothing
        Me.VinLabel.Location = New System.Drawing.Point(12, 38)
        Me.VinLabel.Name = "VinLabel"
        Me.VinLabel.Size = New System.Drawing.Size(96, 13)
        Me.VinLabel.TabIndex = 15
        Me.VinLabel.Text = "Chassis/VIN number"
        Me.VinLabel.TextAlign = Nothing
        '
        'btnRetrieveHistory
        '
        Me.btnRetrieveHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieveHistory.Appearance.Options.UseFont = True
        Me.btnRetrieveHistory.DefaultButton = True
        Me.btnRetrieveHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRetrieveHistory.Location = New System.Drawing.Point(377, 39)
        Me.btnRetrieveHistory.Name = "btnRetrieveHistory"
        Me.btnRetrieveHistory.Size = New System.Drawing.Size(171, 23)
        Me.btnRetrieveHistory.TabIndex = 2
        Me.btnRetrieveHistory.Text = "Retrieve alert check history"
        Me.btnRetrieveHistory.UseVisualStyleBackColor = False
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = False
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport2.Appearance.Options.UseFont = True
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.AutoScroll = True
        Me.DmsReport2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport2.CaptionHeight = 17
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DmsDataControl = Nothing
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport2.FetchRowStyles = True
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FirstRow
        Me.DmsReport2.Heading = "Report"
        Me.DmsReport2.Location = New System.Drawing.Point(15, 84)
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(719, 493)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 18
        Me.DmsReport2.WrapCellPointer = True
        '
        'CheckAlertsButton
        '
        Me.CheckAlertsButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAlertsButton.Appearance.Options.UseFont = True
        Me.CheckAlertsButton.DefaultButton = True
        Me.CheckAlertsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckAlertsButton.Location = New System.Drawing.Point(563, 38)
        Me.CheckAlertsButton.Name = "CheckAlertsButton"
        Me.CheckAlertsButton.Size = New System.Drawing.Size(171, 23)
        Me.CheckAlertsButton.TabIndex = 19
        Me.CheckAlertsButton.Text = "Check Alerts"
        Me.CheckAlertsButton.UseVisualStyleBackColor = False
        '
        'frmFordFSAUtilities
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.CheckAlertsButton)
        Me.Controls.Add(Me.DmsReport2)
        Me.Controls.Add(Me.btnRetrieveHistory)
        Me.Controls.Add(Me.VinLabel)
        Me.Controls.Add(Me.VinTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordFSAUtilities"
        Me.Text = "frmFordFSAUtilities"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.VinTextBox, 0)
        Me.Controls.SetChildIndex(Me.VinLabel, 0)
        Me.Controls.SetChildIndex(Me.btnRetrieveHistory, 0)
        Me.Controls.SetChildIndex(Me.DmsReport2, 0)
        Me.Controls.SetChildIndex(Me.CheckAlertsButton, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
