<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTelephoneBook
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents TeleBook As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Search As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents Button1 As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTelephoneBook))
        Me.DmsTable1 = New DorleVo.DmsTable
        Me.Label1 = New DorleVo.DmsLabel
        Me.TeleBook = New System.Windows.Forms.ComboBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.Search = New System.Windows.Forms.TextBox
        Me.btnSearch = New DorleVo.DmsButton
        Me.Button1 = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Visible = True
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
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(0, 48)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(800, 528)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.XPStyle
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Telephone Book"
        Me.Label1.TextAlign = Nothing
        '
        'TeleBook
        '
        Me.TeleBook.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeleBook.Items.AddRange(New Object() {"Personal", "General", "Suppliers", "Account Customers"})
        Me.TeleBook.Location = New System.Drawing.Point(120, 16)
        Me.TeleBook.Name = "TeleBook"
        Me.TeleBook.Size = New System.Drawing.Size(152, 21)
        Me.TeleBook.TabIndex = 3
        Me.TeleBook.Tag = "Telephone Book"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(304, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Search Text"
        Me.Label2.TextAlign = Nothing
        '
        'Search
        '
        Me.Search.Location = New System.Drawing.Point(408, 16)
        Me.Search.Name = "Search"
        Me.Search.Size = New System.Drawing.Size(136, 20)
        Me.Search.TabIndex = 5
        '
        'btnSearch
        '
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(584, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.DefaultButton = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(672, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "&New"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmTelephoneBook
        '
        Me.AcceptButton = Me.btnSearch
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Search)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TeleBook)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsTable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTelephoneBook"
        Me.Text = "Telephone Book"
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TeleBook, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Search, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
