<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectBranch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsReport2 As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsReport2 = New DorleVo.DmsReport
        Me.btnSelect = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Branch"
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = False
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.CaptionHeight = 0
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DmsDataControl = Nothing
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport2.FetchRowStyles = False
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = Nothing
        Me.DmsReport2.Heading = Nothing
        Me.DmsReport2.Location = New System.Drawing.Point(80, 16)
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.Size = New System.Drawing.Size(304, 144)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 1
        Me.DmsReport2.WrapCellPointer = False
        '
        'btnSelect
        '
        Me.btnSelect.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSelect.DefaultButton = False
        Me.btnSelect.Enabled = False
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect.ForeColor = System.Drawing.Color.White
        Me.btnSelect.Location = New System.Drawing.Point(400, 136)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = False
        '
        'frmSelectBranch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(503, 202)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.DmsReport2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmSelectBranch"
        Me.Text = "Select Branch"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSelect As DorleVo.DmsButton
End Class
