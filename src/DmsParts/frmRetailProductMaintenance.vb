''' <summary>
''' Written here (its own file is not in the tree): the head-office (group) product maintenance that
''' frmRetailPriceList and frmRetailStockList open for a product, and that frmRetailShopProductMaintenance
''' holds in its Group tab. The product is the part record "Part", read and written with the part
''' record programs frmViewPart uses (WIN.PARTS.GET.DETAIL / WIN.PARTS.WRITE.DETAIL); the fields shown
''' are those the shop form names: 2 description, 4 supplier catalogue number, 6 price.
''' </summary>
Public Class frmRetailProductMaintenance
    Inherits TalvoTia.frmDmsBase

    Private WithEvents txtDescription As DorleVo.DmsTextBox
    Private WithEvents txtSupplierCatNo As DorleVo.DmsTextBox
    Private WithEvents txtPrice As DorleVo.DmsTextBox
    Private WithEvents btnSave As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("Part")
    End Sub

    Public Sub New(ByVal productCode As String)
        Me.New()
        LoadPart(productCode)
    End Sub

    Private Sub InitializeComponent()
        Me.txtDescription = NewField("Description", 2, 10)
        Me.txtSupplierCatNo = NewField("Supplier Cat No", 4, 40)
        Me.txtPrice = NewField("Price", 6, 70)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnSave.Text = "Save"
        Me.btnSave.Location = New System.Drawing.Point(130, 104)
        Me.Controls.Add(Me.btnSave)
        Me.ClientSize = New System.Drawing.Size(460, 140)
        Me.Name = "frmRetailProductMaintenance"
        Me.Text = "Product Maintenance"
    End Sub

    Private Function NewField(ByVal caption As String, ByVal amc As Integer, ByVal top As Integer) As DorleVo.DmsTextBox
        Dim lbl As New System.Windows.Forms.Label()
        lbl.Text = caption
        lbl.Location = New System.Drawing.Point(10, top + 3)
        lbl.AutoSize = True
        Dim txt As New DorleVo.DmsTextBox()
        txt.RecordName = "Part"
        txt.Amc = amc
        txt.Location = New System.Drawing.Point(130, top)
        txt.Size = New System.Drawing.Size(300, 21)
        Me.Controls.Add(lbl)
        Me.Controls.Add(txt)
        Return txt
    End Function

    Public Property SaveButtonVisible As Boolean
        Get
            Return btnSave.Visible
        End Get
        Set(ByVal value As Boolean)
            btnSave.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The product record; an empty field 2 after LoadPart means no product matched the code.
    ''' </summary>
    Public Property Part As PrideRel.DynamicArray
        Get
            Return dms.record("Part")
        End Get
        Set(ByVal value As PrideRel.DynamicArray)
            dms.record("Part") = value
            dms.RefreshControls()
        End Set
    End Property

    Public Sub LoadPart(ByVal partNo As String)
        Try
            dms.CreateRecordOnly("PartNo")
            dms.data("PartNo") = UCase(partNo)
            dms.data("PartNo", 2) = CStr(dmsuser.BranchNo)
            dms.data("PartNo", 3) = "1"
            dms.record("Part") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.record("PartNo"))
            ' A reply of "0" means no product was found: the record is left empty.
            If dms.data("Part") = "0" Then dms.resetrecord("Part")
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmRetailProductMaintenance_LoadPart - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub Save()
        Try
            If dms.data("Part") = "" Then Exit Sub
            dms.data("Part", 93) = dmsuser.StaffNo
            dms.data("Part", 49) = dmsuser.BranchNo
            dms.record("Part") = dms.CallProg("WIN.PARTS.WRITE.DETAIL", dms.record("Part"))
        Catch ex As Exception
            WriteDiagnostics("frmRetailProductMaintenance_Save - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub ResetPart()
        dms.resetrecord("Part")
        dms.RefreshControls()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save()
    End Sub

End Class
