<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoanCarReassignment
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoanCarReassignment))
        Dim DmsClsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.LblLoanCar = New DorleVo.DmsLabel()
        Me.BtnClose = New DorleVo.DmsButton()
        Me.RptLoanCarAllocated = New DorleVo.DmsReport()
        Me.BtnDelete = New DorleVo.DmsButton()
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
        'LblLoanCar
        '
        Me.LblLoanCar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblLoanCar.ImageAlign = Nothing
        Me.LblLoanCar.Location = New System.Drawing.Point(12, 12)
        Me.LblLoanCar.Name = "LblLoanCar"
        Me.LblLoanCar.Size = New System.Drawing.Size(212, 13)
        Me.LblLoanCar.TabIndex = 10
        Me.LblLoanCar.Text = "Loan car # is allocated to the following jobs:"
        Me.LblLoanCar.TextAlign = Nothing
        '
        'BtnClose
        '
        Me.BtnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.Appearance.Options.UseFont = True
        Me.BtnClose.DefaultButton = False
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(716, 418)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 23)
        Me.BtnClose.TabIndex = 22
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'RptLoanCarAllocated
        '
        Me.RptLoanCarAllocated.AllowColumnMove = True
        Me.RptLoanCarAllocated.AllowSort = True
        Me.RptLoanCarAllocated.AllowUpdate = False
        Me.RptLoanCarAllocated.AllowUpdateOnBlur = False
        Me.RptLoanCarAllocated.AlternatingRows = False
        Me.RptLoanCarAllocated.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptLoanCarAllocated.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptLoanCarAllocated.Appearance.Options.UseBorderColor = True
        Me.RptLoanCarAllocated.Appearance.Options.UseFont = True
        Me.RptLoanCarAllocated.AutoFilter = True
        Me.RptLoanCarAllocated.CaptionHeight = 0
        Me.RptLoanCarAllocated.CollapseColor = System.Drawing.Color.Empty
        Me.RptLoanCarAllocated.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptLoanCarAllocated.DataMember = ""
        Me.RptLoanCarAllocated.DataSource = Nothing
        Me.RptLoanCarAllocated.DataView = Nothing
        DmsClsData1.NoEvents = False
        DmsClsData1.OperatingSilent = False
        DmsClsData1.SessionId = ""
        Me.RptLoanCarAllocated.DmsDataControl = DmsClsData1
        Me.RptLoanCarAllocated.ExpandColor = System.Drawing.Color.Empty
        Me.RptLoanCarAllocated.ExportInProgress = False
        Me.RptLoanCarAllocated.FetchRowStyles = False
        Me.RptLoanCarAllocated.FilterBar = False
        Me.RptLoanCarAllocated.GroupBar = False
        Me.RptLoanCarAllocated.GroupByCaption = Nothing
        Me.RptLoanCarAllocated.GroupSummary = DorleVo.DmsReport.GroupFooterMode.OnBottom
        Me.RptLoanCarAllocated.Heading = Nothing
        Me.RptLoanCarAllocated.Location = New System.Drawing.Point(9, 50)
        Me.RptLoanCarAllocated.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptLoanCarAllocated.MarqueeStyle = Nothing
        Me.RptLoanCarAllocated.MultiSelect = False
        Me.RptLoanCarAllocated.Name = "RptLoanCarAllocated"
        Me.RptLoanCarAllocated.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptLoanCarAllocated.ScrollTrack = False
        Me.RptLoanCarAllocated.ShowSelectedCell = True
        Me.RptLoanCarAllocated.Size = New System.Drawing.Size(782, 359)
        Me.RptLoanCarAllocated.SourceDataView = Nothing
        Me.RptLoanCarAllocated.TabIndex = 23
        Me.RptLoanCarAllocated.ToolTipController = Nothing
        Me.RptLoanCarAllocated.WrapCellPointer = False
        '
        'BtnDelete
        '
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.DefaultButton = False
        Me.BtnDelete.Enabled = False
        Me.BtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelete.Location = New System.Drawing.Point(618, 418)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 23)
        Me.BtnDelete.TabIndex = 24
        Me.BtnDelete.Text = "Delete"
        Me.BtnDelete.UseVisualStyleBackColor = False
        '
        'FrmLoanCarReassignment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.RptLoanCarAllocated)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.LblLoanCar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmLoanCarReassignment"
        Me.Text = "Loan Car Assignment"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LblLoanCar, 0)
        Me.Controls.SetChildIndex(Me.BtnClose, 0)
        Me.Controls.SetChildIndex(Me.RptLoanCarAllocated, 0)
        Me.Controls.SetChildIndex(Me.BtnDelete, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblLoanCar As DorleVo.DmsLabel
    Friend WithEvents BtnClose As DorleVo.DmsButton
    Friend WithEvents RptLoanCarAllocated As DorleVo.DmsReport
    Friend WithEvents BtnDelete As DorleVo.DmsButton
End Class
