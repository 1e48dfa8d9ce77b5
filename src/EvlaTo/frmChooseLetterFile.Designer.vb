Partial Class frmChooseLetterFile
    Inherits frmDmsBase

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents tableLetters As DorleVo.DmsTable
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents SolrifenButton1 As DorleVo.DmsButton
    Friend WithEvents lblType As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblType = New DorleVo.DmsLabel()
        Me.tableLetters = New DorleVo.DmsTable()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.SolrifenButton1 = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 435)
        Me.StatusBar1.Size = New System.Drawing.Size(521, 24)
        '
        'lblType
        '
        Me.lblType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblType.ImageAlign = Nothing
        Me.lblType.Location = New System.Drawing.Point(8, 24)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(41, 13)
        Me.lblType.TabIndex = 1
        Me.lblType.Text = "Letters :"
        Me.lblType.TextAlign = Nothing
        '
        'tableLetters
        '
        Me.tableLetters.AllowManualSort = False
        Me.tableLetters.AllowMultiSelect = False
        Me.tableLetters.Backcolor = System.Drawing.Color.Empty
        Me.tableLetters.Checked = False
        Me.tableLetters.Cols = 0
        Me.tableLetters.ColumnAutoSize = True
        Me.tableLetters.DmsDataControl = Nothing
        Me.tableLetters.Location = New System.Drawing.Point(55, 24)
        Me.tableLetters.Name = "tableLetters"
        Me.tableLetters.NoRefresh = False
        Me.tableLetters.Size = New System.Drawing.Size(311, 367)
        Me.tableLetters.TabIndex = 2
        Me.tableLetters.TableStyle = DorleVo.DmsTable.Style.Banded
        '
        'btnCreate
        '
        Me.btnCreate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreate.Appearance.Options.UseForeColor = True
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(402, 24)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 3
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'SolrifenButton1
        '
        Me.SolrifenButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SolrifenButton1.Appearance.Options.UseForeColor = True
        Me.SolrifenButton1.DefaultButton = False
        Me.SolrifenButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton1.Location = New System.Drawing.Point(402, 368)
        Me.SolrifenButton1.Name = "SolrifenButton1"
        Me.SolrifenButton1.Size = New System.Drawing.Size(75, 23)
        Me.SolrifenButton1.TabIndex = 4
        Me.SolrifenButton1.Text = "Delete"
        Me.SolrifenButton1.UseVisualStyleBackColor = False
        '
        'frmChooseLetterFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(521, 459)
        Me.Controls.Add(Me.SolrifenButton1)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.tableLetters)
        Me.Controls.Add(Me.lblType)
        Me.Name = "frmChooseLetterFile"
        Me.Text = "Choose Letter "
        Me.Controls.SetChildIndex(Me.lblType, 0)
        Me.Controls.SetChildIndex(Me.tableLetters, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.SolrifenButton1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
