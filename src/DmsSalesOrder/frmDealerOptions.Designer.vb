<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealerOptions
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tablePage As DorleVo.DmsTable
    Friend WithEvents tableOptions As DorleVo.DmsTable
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealerOptions))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.tablePage = New DorleVo.DmsTable()
        Me.tableOptions = New DorleVo.DmsTable()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.rptPage = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 408)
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
        'tablePage
        '
        Me.tablePage.AllowManualSort = False
        Me.tablePage.AllowMultiSelect = False
        Me.tablePage.Backcolor = System.Drawing.Color.Empty
        Me.tablePage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tablePage.Checked = False
        Me.tablePage.Cols = 0
        Me.tablePage.ColumnAutoSize = True
        Me.tablePage.DmsDataControl = Nothing
        Me.tablePage.Location = New System.Drawing.Point(12, 12)
        Me.tablePage.Name = "tablePage"
        Me.tablePage.NoRefresh = False
        Me.tablePage.Size = New System.Drawing.Size(168, 363)
        Me.tablePage.TabIndex = 1
        Me.tablePage.TableStyle = DorleVo.DmsTable.Style.DmsDealerOptionPages
        '
        'tableOptions
        '
        Me.tableOptions.AllowManualSort = False
        Me.tableOptions.AllowMultiSelect = False
        Me.tableOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableOptions.Backcolor = System.Drawing.Color.Empty
        Me.tableOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tableOptions.Checked = False
        Me.tableOptions.Cols = 0
        Me.tableOptions.ColumnAutoSize = True
        Me.tableOptions.DmsDataControl = Nothing
        Me.tableOptions.Location = New System.Drawing.Point(186, 12)
        Me.tableOptions.Name = "tableOptions"
        Me.tableOptions.NoRefresh = False
        Me.tableOptions.Size = New System.Drawing.Size(503, 363)
        Me.tableOptions.TabIndex = 2
        Me.tableOptions.TableStyle = DorleVo.DmsTable.Style.DmsHotSpot
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(462, 390)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Special Option"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(591, 390)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 32)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'rptPage
        '
        Me.rptPage.AllowColumnMove = True
        Me.rptPage.AllowSort = True
        Me.rptPage.AllowUpdate = False
        Me.rptPage.AllowUpdateOnBlur = False
        Me.rptPage.AlternatingRows = False
        Me.rptPage.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptPage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPage.Appearance.Options.UseBorderColor = True
        Me.rptPage.Appearance.Options.UseFont = True
        Me.rptPage.AutoFilter = True
        Me.rptPage.CaptionHeight = 0
        Me.rptPage.CollapseColor = System.Drawing.Color.Empty
        Me.rptPage.ComboBoxSource = Nothing
        Me.rptPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPage.DataMember = ""
        Me.rptPage.DataSource = Nothing
        Me.rptPage.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptPage.DmsDataControl = clsDmsData1
        Me.rptPage.ExpandColor = System.Drawing.Color.Empty
        Me.rptPage.ExportInProgress = False
        Me.rptPage.FetchRowStyles = False
        Me.rptPage.FilterBar = False
        Me.rptPage.GroupBar = False
        Me.rptPage.GroupByCaption = Nothing
        Me.rptPage.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DmsNever
        Me.rptPage.Heading = Nothing
        Me.rptPage.Location = New System.Drawing.Point(186, 12)
        Me.rptPage.LookupDataSource = Nothing
        Me.rptPage.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid_View
        Me.rptPage.MarqueeStyle = Nothing
        Me.rptPage.MultiSelect = False
        Me.rptPage.Name = "rptPage"
        Me.rptPage.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPage.ScrollTrack = False
        Me.rptPage.ShowSelectedCell = True
        Me.rptPage.Size = New System.Drawing.Size(489, 363)
        Me.rptPage.SourceDataView = Nothing
        Me.rptPage.TabIndex = 5
        Me.rptPage.ToolTipController = Nothing
        Me.rptPage.WrapCellPointer = False
        '
        'frmDealerOptions
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(698, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.rptPage)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.tableOptions)
        Me.Controls.Add(Me.tablePage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmDealerOptions.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDealerOptions"
        Me.Text = "Dealer Options"
        Me.Controls.SetChildIndex(Me.tablePage, 0)
        Me.Controls.SetChildIndex(Me.tableOptions, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.rptPage, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptPage As DorleVo.DmsReport
End Class
