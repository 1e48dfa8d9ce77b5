<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMassMot
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents WebService1 As DorleVo.SimplyPostCode.WebService
    Friend WithEvents btnCheck As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Report1 As DorleVo.DmsReport
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NumberRec As DorleVo.DmsLabel
    Friend WithEvents TimeBox As System.Windows.Forms.TextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMassMot))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.WebService1 = New DorleVo.SimplyPostCode.WebService
        Me.btnCheck = New DorleVo.DmsButton
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.Report1 = New DorleVo.DmsReport
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.NumberRec = New DorleVo.DmsLabel
        Me.TimeBox = New System.Windows.Forms.TextBox
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        'WebService1
        '
        Me.WebService1.Credentials = Nothing
        Me.WebService1.Url = "http://www.simplylookupadmin.co.uk/WebService.asmx"
        Me.WebService1.UseDefaultCredentials = False
        '
        'btnCheck
        '
        Me.btnCheck.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheck.Appearance.Options.UseFont = True
        Me.btnCheck.DefaultButton = True
        Me.btnCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheck.Location = New System.Drawing.Point(38, 31)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(75, 23)
        Me.btnCheck.TabIndex = 3
        Me.btnCheck.Text = "Run Check"
        Me.btnCheck.UseVisualStyleBackColor = False
        Me.btnCheck.Visible = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(508, 31)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "extra"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 21)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 13
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DATUM
        Me.DmsTextBox2.Vmc = 2
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(356, 31)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "extra"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 22)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 12
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DATUM
        Me.DmsTextBox1.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(466, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Date to"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(302, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Date from"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = True
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(649, 31)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 14
        Me.DmsButton1.Text = "Make a list"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Report1
        '
        Me.Report1.AllowColumnMove = False
        Me.Report1.AllowSort = False
        Me.Report1.AllowUpdate = True
        Me.Report1.AllowUpdateOnBlur = False
        Me.Report1.AlternatingRows = False
        Me.Report1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Report1.Appearance.Options.UseFont = True
        Me.Report1.AutoFilter = True
        Me.Report1.CaptionHeight = 17
        Me.Report1.CollapseColor = System.Drawing.Color.Black
        Me.Report1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Report1.DataMember = ""
        Me.Report1.DataSource = Nothing
        Me.Report1.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.Report1.DmsDataControl = ClsDmsData1
        Me.Report1.ExpandColor = System.Drawing.Color.Black
        Me.Report1.FetchRowStyles = True
        Me.Report1.FilterBar = False
        Me.Report1.GroupBar = False
        Me.Report1.GroupByCaption = "Drag a column header here to group by that column"
        Me.Report1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.Report1.Heading = "Report"
        Me.Report1.Location = New System.Drawing.Point(12, 59)
        Me.Report1.MainViewStyle = DorleVo.DmsReport.ViewStyles.grid
        Me.Report1.MarqueeStyle = Nothing
        Me.Report1.MultiSelect = False
        Me.Report1.Name = "Report1"
        Me.Report1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Report1.ScrollTrack = False
        Me.Report1.ShowSelectedCell = True
        Me.Report1.Size = New System.Drawing.Size(938, 667)
        Me.Report1.SourceDataView = Nothing
        Me.Report1.TabIndex = 15
        Me.Report1.ToolTipController = Nothing
        Me.Report1.WrapCellPointer = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(217, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 13)
        Me.LabelControl1.TabIndex = 4
        '
        'NumberRec
        '
        Me.NumberRec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NumberRec.ImageAlign = Nothing
        Me.NumberRec.Location = New System.Drawing.Point(763, 35)
        Me.NumberRec.Name = "NumberRec"
        Me.NumberRec.Size = New System.Drawing.Size(0, 13)
        Me.NumberRec.TabIndex = 16
        Me.NumberRec.TextAlign = "MiddleLeft"
        '
        'TimeBox
        '
        Me.TimeBox.Location = New System.Drawing.Point(240, 31)
        Me.TimeBox.Name = "TimeBox"
        Me.TimeBox.Size = New System.Drawing.Size(45, 20)
        Me.TimeBox.TabIndex = 17
        Me.TimeBox.Visible = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(131, 31)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(76, 13)
        Me.DmsLabel1.TabIndex = 18
        Me.DmsLabel1.Text = "Postponed Time"
        Me.DmsLabel1.TextAlign = "MiddleLeft"
        Me.DmsLabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'frmMassMot
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 738)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.TimeBox)
        Me.Controls.Add(Me.NumberRec)
        Me.Controls.Add(Me.Report1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnCheck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMassMot"
        Me.Text = "Mass Mot"
        Me.Controls.SetChildIndex(Me.btnCheck, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.Report1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.NumberRec, 0)
        Me.Controls.SetChildIndex(Me.TimeBox, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
