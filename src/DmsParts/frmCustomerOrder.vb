''' <summary>
''' Collects a customer order for one part and hands the entered values back to the caller. The
''' constructor loads the part detail and part sale arrays into the form's dms store and seeds an
''' OrderDetail record with defaults. It then shapes the layout for retail or non-retail use. The
''' read-only properties read OrderDetail fields, and one control, back out, while Confirm and
''' Cancel set DialogResult so the caller knows whether to use them. A deposit handler keeps the
''' deposit at or above the part's minimum.
''' </summary>
Public Class frmCustomerOrder
    Inherits TalvoTia.frmDmsBase

    Dim _Qty As String
    Dim _Retail As Boolean

    Public Sub New(ByVal Part As PrideRel.DynamicArray, ByVal Qty As String, ByVal Retail As Boolean, ByVal PartSale As PrideRel.DynamicArray)
        InitializeComponent()

        ' Each record is created under a fixed name before its array is assigned, because every
        ' later Data and dataNumeric call finds its values by these names.
        dms.CreateRecordOnly("PartDetail")
        dms.Record("PartDetail") = Part
        dms.CreateRecordOnly("Part")
        dms.Record("Part") = PartSale
        _Qty = Qty
        _Retail = Retail
        'set default text

        dms.CreateRecordOnly("OrderDetail")
        dms.Data("OrderDetail", 1) = dms.Data("PartDetail", 1)
        dms.dataNumeric("OrderDetail", 2) = _Qty
        ' Field 3 takes only the first value of PartDetail field 19, and the Supplier property
        ' returns it.
        dms.Data("OrderDetail", 3) = dms.Data("PartDetail", 19, 1)

        ' Field 4 is the default order category, 3 for retail and 1 otherwise, and the
        ' OrderCategory property reads its first value.
        If _Retail Then
            dms.Data("OrderDetail", 4) = CStr(3)
        Else
            dms.Data("OrderDetail", 4) = CStr(1)
        End If
        dms.Data("OrderDetail", 5) = dms.Data("PartDetail", 15)
        ' Field 6 defaults to the current DMS date; OrderDate returns it unless field 9 is "1".
        dms.Data("OrderDetail", 6) = DorleVo.clsDmsData.Date
        ' Field 7 is the deposit. Retail takes PartDetail field 31. Otherwise it takes Part field
        ' 4, replaced by PartDetail field 44 when the user parameter SELL.AT.MINIMUM.DEPOSIT is
        ' "1"; field 44 is the same minimum that the DmsTextBox8 handler enforces.
        If _Retail Then
            dms.Data("OrderDetail", 7) = dms.Data("PartDetail", 31)
        Else
            dms.Data("OrderDetail", 7) = dms.Data("Part", 4)
            If dmsuser.Parameter("SELL.AT.MINIMUM.DEPOSIT") = "1" Then
                dms.Data("OrderDetail", 7) = dms.Data("PartDetail", 44)
            End If
        End If


        ' Retail orders hide the order date, expected cost, category and already-on-order inputs
        ' and relabel the franchise caption as Supplier.
        If _Retail Then
            txtRetailPrice.Amc = 4
            lblFranchise.Text = "Supplier"
            lblDateToOrder.Visible = False
            lblExpectedCost.Visible = False
            lblOrderCat.Visible = False
            txtAlreadyOnOrder.Visible = False
            txtDateToOrder.Visible = False
            txtExpectedCost.Visible = False
            txtOrderCat.Visible = False
        End If

        ' All six extra-detail pairs are hidden first, and each is shown again only if its flag in
        ' PartDetail field 45 is positive; for example, if value 3 of field 45 is 2, only the NRE
        ' pair becomes visible.
        lblVin.Visible = False
        lblCle.Visible = False
        lblNRE.Visible = False
        lblEmetteur.Visible = False
        lblRoue.Visible = False
        lblPneumatique.Visible = False
        txtVin.Visible = False
        txtCle.Visible = False
        txtNRE.Visible = False
        txtEmetteur.Visible = False
        txtRoue.Visible = False
        txtPneumatique.Visible = False

        If dms.dataNumeric("PartDetail", 45, 1) > 0 Then
            lblVin.Visible = True
            txtVin.Visible = True
        End If
        If dms.dataNumeric("PartDetail", 45, 2) > 0 Then
            lblCle.Visible = True
            txtCle.Visible = True
        End If
        If dms.dataNumeric("PartDetail", 45, 3) > 0 Then
            lblNRE.Visible = True
            txtNRE.Visible = True
        End If
        If dms.dataNumeric("PartDetail", 45, 4) > 0 Then
            lblEmetteur.Visible = True
            txtEmetteur.Visible = True
        End If
        If dms.dataNumeric("PartDetail", 45, 5) > 0 Then
            lblRoue.Visible = True
            txtRoue.Visible = True
        End If
        If dms.dataNumeric("PartDetail", 45, 6) > 0 Then
            lblPneumatique.Visible = True
            txtPneumatique.Visible = True
        End If


    End Sub
    Private Sub frmCustomerOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' An exception while closing is written to diagnostics instead of reaching the caller.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCustomerOrder_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCustomerOrder_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Returns field 2 as a number; the constructor seeded it from the Qty string it was given.
    ''' </summary>
    Public ReadOnly Property Qty() As Integer
        Get
            Return dms.dataNumeric("OrderDetail", 2)
        End Get
    End Property
    Public ReadOnly Property OrderCategory() As String
        Get
            Return dms.Data("OrderDetail", 4, 1)
        End Get
    End Property
    ''' <summary>
    ''' The only property not read from OrderDetail; it comes straight from the dropdown's selected
    ''' text.
    ''' </summary>
    Public ReadOnly Property SecondCategory() As String
        Get
            Return ddlSecondCategory.SelectedText
        End Get
    End Property
    Public ReadOnly Property Supplier() As String
        Get
            Return dms.Data("OrderDetail", 3)
        End Get
    End Property
    Public ReadOnly Property ExpectedCost() As String
        Get
            Return dms.datamr2("OrderDetail", 5)
        End Get
    End Property
    Public ReadOnly Property OrderDate() As String
        Get
            ' This reads the OrderDetail record, which the Already on Order checkbox is bound to.
            ' When the box is ticked, the text "On Order" replaces the date.
            If dms.Data("OrderDetail", 9) = "1" Then
                Return "On Order"
            Else
                Return dms.Data("OrderDetail", 6)
            End If

        End Get
    End Property
    Public ReadOnly Property Deposit() As String
        Get
            Return dms.datamr2("OrderDetail", 7)
        End Get
    End Property
    ''' <summary>
    ''' The constructor does not seed fields 10 and 11, so these return only what was entered on the
    ''' form.
    ''' </summary>
    Public ReadOnly Property OrderInfo() As String
        Get
            Return dms.Data("OrderDetail", 10)
        End Get
    End Property
    Public ReadOnly Property Notes() As String
        Get
            Return dms.Data("OrderDetail", 11)
        End Get
    End Property

    ''' <summary>
    ''' If PartDetail field 44 is blank, no check is made. Otherwise, with a minimum of 50 and an
    ''' entered deposit of 30, a message is shown and the deposit is reset to 50; an entry of 60 is
    ''' kept.
    ''' </summary>
    Private Sub DmsTextBox8_DmsUpdated() Handles DmsTextBox8.DmsUpdated
        If dms.Data("PartDetail", 44) <> "" Then
            If dms.dataNumeric("PartDetail", 44) > dms.dataNumeric("OrderDetail", 7) Then
                Call DorleVo.clsDmsData.DmsMsgbox("Minimum Deposit is " & dms.datamr2("PartDetail", 44), MsgBoxStyle.Critical, "Deposit")
                dms.Data("OrderDetail", 7) = dms.Data("PartDetail", 44)
            End If
        End If
    End Sub
End Class
