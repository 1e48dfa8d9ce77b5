<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarsNotesTablet
    Inherits TalvoTia.frmDmsBaseTouch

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
        Me.tblLoanCarsNotes = New DorleVo.DmsTableTabletTablet()
        Me.txtVehicleAssociatedNotes = New DorleVo.DmsTextBoxMultilineTablet()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'tblLoanCarsNotes
        '
        Me.tblLoanCarsNotes.AllowManualSort = False
        Me.tblLoanCarsNotes.AllowMultiSelect = False
        Me.tblLoanCarsNotes.Backcolor = System.Drawing.Color.Empty
        Me.tblLoanCarsNotes.Checked = False
        Me.tblLoanCarsNotes.Cols = 0
        Me.tblLoanCarsNotes.ColumnAutoSize = True
        Me.tblLoanCarsNotes.DmsDataControl = Nothing
        Me.tblLoanCarsNotes.Location = New System.Drawing.Point(38, 77)
        Me.tblLoanCarsNotes.Name = "tblLoanCarsNotes"
        Me.tblLoanCarsNotes.NoRefresh = False
        Me.tblLoanCarsNotes.Size = New System.Drawing.Size(627, 218)
        Me.tblLoanCarsNotes.TabIndex = 0
        Me.tblLoanCarsNotes.TableStyle = DorleVo.DmsTableTabletTablet.Style.Cascade
        '
        'txtVehicleAssociatedNotes
        '
        Me.txtVehicleAssociatedNotes.Amc = 1
        Me.txtVehicleAssociatedNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtVehicleAssociatedNotes.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicleAssociatedNotes.IsSage = False
        Me.txtVehicleAssociatedNotes.Location = New System.Drawing.Point(38, 357)
        Me.txtVehicleAssociatedNotes.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtVehicleAssociatedNotes.MultiLine = False
        Me.txtVehicleAssociatedNotes.MultiLineSeperator = "ü"
        Me.txtVehicleAssociatedNotes.Name = "txtVehicleAssociatedNotes"
        Me.txtVehicleAssociatedNotes.RecordName = "notes"
        Me.txtVehicleAssociatedNotes.SelectionStart = 0
        Me.txtVehicleAssociatedNotes.Size = New System.Drawing.Size(627, 135)
        Me.txtVehicleAssociatedNotes.Svmc = 0
        Me.txtVehicleAssociatedNotes.TabIndex = 1
        Me.txtVehicleAssociatedNotes.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.TextOrNumber
        Me.txtVehicleAssociatedNotes.Vmc = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(36, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(212, 45)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "Loan Car Notes"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(36, 313)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(242, 31)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Vehicle Associated Notes"
        '
        'frmLoanCarsNotesTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 522)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtVehicleAssociatedNotes)
        Me.Controls.Add(Me.tblLoanCarsNotes)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.MaximumSize = New System.Drawing.Size(1934, 1207)
        Me.Name = "frmLoanCarsNotesTablet"
        Me.ShowIcon = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tblLoanCarsNotes As DorleVo.DmsTableTabletTablet
    Friend WithEvents txtVehicleAssociatedNotes As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
