<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalCodeAdvanced
    Inherits DorleVo.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Category As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCategory As DorleVo.DmsLookup
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents txtModel As DorleVo.DmsLookup
    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Category = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCategory = New DorleVo.DmsLookup()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.txtModel = New DorleVo.DmsLookup()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 242)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(440, 24)
        '
        'Category
        '
        Me.Category.Location = New System.Drawing.Point(16, 24)
        Me.Category.Name = "Category"
        Me.Category.TabIndex = 1
        Me.Category.Text = "Category"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Job Type"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Make"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Model"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Franchise"
        '
        'txtCategory
        '
        Me.txtCategory.AllowCreate = False
        Me.txtCategory.Amc = 5
        Me.txtCategory.DefaultValue = Nothing
        Me.txtCategory.Description = Nothing
        Me.txtCategory.DmsRecordName = "NomCode"
        Me.txtCategory.Location = New System.Drawing.Point(120, 24)
        Me.txtCategory.LookupAmc = "1"
        Me.txtCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtCategory.LookupItemName = Nothing
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(280, 24)
        Me.txtCategory.Svmc = 0
        Me.txtCategory.TabIndex = 6
        Me.txtCategory.Value = Nothing
        Me.txtCategory.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 7
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Customer", "Warranty", "Internal", "Sales Department", "Insurance", "Lease Co"}
        Me.DmsLookup1.DmsRecordName = "NomCode"
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 88)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(280, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 7
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4", "5", "6"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 6
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsRecordName = "NomCode"
        Me.DmsLookup2.Location = New System.Drawing.Point(120, 56)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "FRANCHISE"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(280, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 8
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 8
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsRecordName = "NomCode"
        Me.DmsLookup3.Location = New System.Drawing.Point(120, 120)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "MODEL.DATA"
        Me.DmsLookup3.LookupItemName = "MAKES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(280, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 9
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'txtModel
        '
        Me.txtModel.AllowCreate = False
        Me.txtModel.Amc = 9
        Me.txtModel.DefaultValue = Nothing
        Me.txtModel.Description = Nothing
        Me.txtModel.DmsRecordName = "NomCode"
        Me.txtModel.Location = New System.Drawing.Point(120, 152)
        Me.txtModel.LookupAmc = "1"
        Me.txtModel.LookupFileName = "MODEL.DATA"
        Me.txtModel.LookupItemName = ""
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(280, 24)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 10
        Me.txtModel.Value = Nothing
        Me.txtModel.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.MediumBlue
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(360, 200)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 32)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'frmNominalCodeAdvanced
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 266)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Category)
        Me.Name = "frmNominalCodeAdvanced"
        Me.Text = "Nominal Code - Advanced"
        Me.Controls.SetChildIndex(Me.Category, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtCategory, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
