<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerMultiVehicleSelect
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btnSelect As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnNoneOfThese As DorleVo.DmsButton
    Friend WithEvents BtnAddNewVehicle As DorleVo.DmsButton
    Friend WithEvents tableVehicle As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerMultiVehicleSelect))
        Dim clsDmsData15 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.btnSelect = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.tableVehicle = New DorleVo.DmsReport
        Me.btnNoneOfThese = New DorleVo.DmsButton
        Me.BtnAddNewVehicle = New DorleVo.DmsButton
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
        'btnSelect
        '
        Me.btnSelect.DefaultButton = False
        Me.btnSelect.DmsDataControl = Nothing
        Me.btnSelect.Enabled = False
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect.Location = New System.Drawing.Point(461, 330)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "&Select"
        Me.btnSelect.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(553, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'tableVehicle
        '
        Me.tableVehicle.AllowColumnMove = True
        Me.tableVehicle.AllowSort = True
        Me.tableVehicle.AllowUpdate = False
        Me.tableVehicle.AllowUpdateOnBlur = False
        Me.tableVehicle.AlternatingRows = False
        Me.tableVehicle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableVehicle.AutoFilter = True
        Me.tableVehicle.CaptionHeight = 17
        Me.tableVehicle.CollapseColor = System.Drawing.Color.Black
        Me.tableVehicle.ComboBoxSource = Nothing
        Me.tableVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.tableVehicle.DataMember = ""
        Me.tableVehicle.DataSource = Nothing
        Me.tableVehicle.DataView = Nothing
        clsDmsData15.NoEvents = False
        clsDmsData15.OperatingSilent = False
        clsDmsData15.SessionId = Nothing
        Me.tableVehicle.DmsDataControl = clsDmsData15
        Me.tableVehicle.ExpandColor = System.Drawing.Color.Black
        Me.tableVehicle.ExportInProgress = False
        Me.tableVehicle.FetchRowStyles = True
        Me.tableVehicle.FilterBar = False
        Me.tableVehicle.GroupBar = False
        Me.tableVehicle.GroupByCaption = "Drag a column header here to group by that column"
        Me.tableVehicle.GroupSummary = CType(1, Short)
        Me.tableVehicle.Heading = "Report"
        Me.tableVehicle.Location = New System.Drawing.Point(9, 9)
        Me.tableVehicle.LookupDataSource = Nothing
        Me.tableVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.repGridView
        Me.tableVehicle.MarqueeStyle = Nothing
        Me.tableVehicle.MultiSelect = False
        Me.tableVehicle.Name = "tableVehicle"
        Me.tableVehicle.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tableVehicle.ScrollTrack = False
        Me.tableVehicle.ShowSelectedCell = True
        Me.tableVehicle.Size = New System.Drawing.Size(621, 304)
        Me.tableVehicle.SourceDataView = Nothing
        Me.tableVehicle.TabIndex = 4
        Me.tableVehicle.ToolTipController = Nothing
        Me.tableVehicle.WrapCellPointer = True
        '
        'btnNoneOfThese
        '
        Me.btnNoneOfThese.DefaultButton = False
        Me.btnNoneOfThese.DmsDataControl = Nothing
        Me.btnNoneOfThese.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoneOfThese.Location = New System.Drawing.Point(344, 330)
        Me.btnNoneOfThese.Name = "btnNoneOfThese"
        Me.btnNoneOfThese.Size = New System.Drawing.Size(102, 23)
        Me.btnNoneOfThese.TabIndex = 5
        Me.btnNoneOfThese.Text = "None of these (px)"
        Me.btnNoneOfThese.UseVisualStyleBackColor = False
        Me.btnNoneOfThese.Visible = False
        '
        'BtnAddNewVehicle
        '
        Me.BtnAddNewVehicle.DefaultButton = False
        Me.BtnAddNewVehicle.DmsDataControl = Nothing
        Me.BtnAddNewVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddNewVehicle.Location = New System.Drawing.Point(252, 330)
        Me.BtnAddNewVehicle.Name = "BtnAddNewVehicle"
        Me.BtnAddNewVehicle.Size = New System.Drawing.Size(75, 23)
        Me.BtnAddNewVehicle.TabIndex = 6
        Me.BtnAddNewVehicle.Text = "&Add Vehicle"
        Me.BtnAddNewVehicle.UseVisualStyleBackColor = False
        '
        'frmCustomerMultiVehicleSelect
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 365)
        Me.Controls.Add(Me.BtnAddNewVehicle)
        Me.Controls.Add(Me.btnNoneOfThese)
        Me.Controls.Add(Me.tableVehicle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelect)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerMultiVehicleSelect.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerMultiVehicleSelect.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCustomerMultiVehicleSelect"
        Me.Text = "Multi-Vehicle Customer Selection"
        Me.Controls.SetChildIndex(Me.btnSelect, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.tableVehicle, 0)
        Me.Controls.SetChildIndex(Me.btnNoneOfThese, 0)
        Me.Controls.SetChildIndex(Me.BtnAddNewVehicle, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
