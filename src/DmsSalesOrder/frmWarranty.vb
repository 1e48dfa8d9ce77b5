' Lets the user choose a warranty for a sales order from a list held in the dms record store, then
' copies its miles, term, prices, VAT and cost into the "SalesOrder" record and raises AddWarranty
' for the hosting code. RefreshTable loads the "Warranties" record, keyed by the vehicle's model
' code or a general key, and fills DmsTable1. A row click takes the listed price, the Discount
' menu item sends it through frmDiscount first, and Add builds a warranty in frmCreateWarranty
' instead. Cancel blanks the SalesOrder fields, and exceptions are written to diagnostics rather
' than rethrown.
Imports DorleVo.clsDmsData
Imports TalvoTia.Log.Logging
Imports DmsObjects
Imports JalriTo.clsCustomer
Imports PrideRel

Partial Friend Class frmWarranty
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Raised by the row, Discount and Add paths with the values just written into SalesOrder,
    ''' except that Add passes the term divided by 12.
    ''' </summary>
    Public Event AddWarranty(ByVal miles As String, ByVal term As String, ByVal salePrice As String, ByVal vat As String, ByVal cost As String, ByVal description As String)

    Private _salesOrder As SalesOrder
    ''' <summary>
    ''' Together with _modelCode, decides which warranty record RefreshTable loads.
    ''' </summary>
    Private _isNewVehicle As Boolean
    Private _modelCode As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Fills the table straight away, and the Load handler fills it again when the form is shown.
    ''' </summary>
    Public Sub New(xfer_SalesOrder As SalesOrder, xfer_dms As DorleVo.clsDmsData)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _salesOrder = xfer_SalesOrder
        dms = xfer_dms
        ' A Nothing sales order gives a Nothing Boolean, which converts to False, so the general
        ' warranty list is used.
        _isNewVehicle = _salesOrder?.IsNewVehicle
        _modelCode = dms.Id("Model")

        RefreshTable()
    End Sub

    ''' <summary>
    ''' Takes the flag and model code directly and leaves filling the table to the Load handler.
    ''' </summary>
    Public Sub New(xfer_dms As DorleVo.clsDmsData, isNewVehicle As Boolean, modelCode As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms = xfer_dms
        _isNewVehicle = isNewVehicle
        _modelCode = modelCode

    End Sub

    Private Sub RefreshTable()
        Try
            ' After consultation, adjust warranties code to default 
            ' to GENERAL.WARRANTIES unless model code supplied as 
            ' second-level substructure
            If _modelCode = "" OrElse _isNewVehicle = False Then
                ' Used for used vehicles or when there is no model code.
                dms.CreateRecord("Warranties", "MODEL.DATA", "GENERAL.WARRANTIES", DorleVo.clsDmsData.ReadAction.Lock)
            Else
                ' Keeps the first two dot-separated parts of the model code, so "AB.CD.EF" reads
                ' "AB.CD.WARRANTIES"; a code with no dot throws here and the Catch logs it,
                ' leaving the table empty.
                dms.CreateRecord("Warranties", "MODEL.DATA", _modelCode.Split(New Char() {CChar(".")})(0) & "." & _modelCode.Split(New Char() {CChar(".")})(1) & ".WARRANTIES", DorleVo.clsDmsData.ReadAction.Lock)
            End If
            With DmsTable1
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 80
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "VAT"
                .ColWidth(3) = 80
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Total"
                .ColJustification(4) = HorizontalAlignment.Right
                .ColWidth(4) = 80

                Dim desc As String
                ' Row n of the table shows value n of each attribute, so the handlers below pass
                ' RowNo straight to dms.Data as the value index.
                For count As Integer = 1 To dms.Dcount("Warranties", 1)
                    If dms.Data("Warranties", 6, count) <> "" Then
                        desc = dms.Data("Warranties", 6, count)
                    Else
                        ' Without a stored description, miles 60 and term 3 show as "60k Miles, 3
                        ' years".
                        desc = dms.Data("Warranties", 1, count) & "k Miles, " & dms.Data("Warranties", 2, count) & " years"
                    End If

                    ' Total is price plus VAT in display form, e.g. "250.00" and "50.00" give
                    ' "300.00".
                    .AddRow(New String() {
                        desc,
                        dms.DataMr2("Warranties", 3, count),
                        dms.DataMr2("Warranties", 5, count),
                        Format(CDec(dms.DataMr2("Warranties", 3, count)) + CDec(dms.DataMr2("Warranties", 5, count)), "0.00")
                    }, False, False)
                Next
                ' This single item arrives in DmsTable1_MenuClick as MenuNo 0.
                .CreateMenu(New String() {"Discount"})
            End With
        Catch ex As Exception
            WriteDiagnostics("frmWarranty_RefreshTable - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub FrmWarranty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshTable()
    End Sub

    Private Sub DmsTable1_RowSelected(RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            dms.Data("SalesOrder", 10) = dms.Data("Warranties", 1, RowNo)     ' miles
            dms.Data("SalesOrder", 11) = dms.Data("Warranties", 2, RowNo)     ' term
            dms.Data("SalesOrder", 12) = dms.Data("Warranties", 3, RowNo)     ' sale ex vat
            dms.Data("SalesOrder", 13) = dms.Data("Warranties", 5, RowNo)     ' vat
            ' Cost starts from attribute 4; when attribute 7 is non-zero, price × rate / (10000 +
            ' rate) is added, e.g. cost 5000, price 30000, rate 2000 adds 5000 to make 10000. The
            ' sum is converted back to Int32 by rounding.
            Dim vat As Int32 = CInt(dms.DataNumeric("Warranties", 4, RowNo))
            Select Case dms.DataNumeric("Warranties", 7, RowNo)
                Case 0
                Case Else
                    vat += (dms.DataNumeric("Warranties", 3, RowNo) * dms.DataNumeric("Warranties", 7, RowNo)) / (10000 + dms.DataNumeric("Warranties", 7, RowNo))
            End Select
            ' The adjusted cost goes into both places the sales order keeps it.
            dms.Data("SalesOrder", 13, 2) = CStr(vat)     ' cost inc vat
            dms.Data("SalesOrder", 33) = CStr(vat)     ' cost inc vat
            dms.Data("SalesOrder", 38) = dms.Data("Warranties", 3, RowNo)     ' sale ex vat
            dms.Data("SalesOrder", 10, 2) = dms.Data("Warranties", 6, RowNo)  ' Description

            RaiseEvent AddWarranty(dms.Data("Warranties", 1, RowNo), dms.Data("Warranties", 2, RowNo), dms.Data("Warranties", 3, RowNo), dms.Data("Warranties", 5, RowNo), CStr(vat), dms.Data("Warranties", 6, RowNo))

            ' When hosted inside another form the view stays open after the event.
            If TopLevel Then
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWarranty_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the price, VAT and cost fields that a selection fills, but raises no event.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            dms.Data("SalesOrder", 10) = ""     ' miles
            dms.Data("SalesOrder", 11) = ""     ' term
            dms.Data("SalesOrder", 12) = ""     ' sale ex vat
            dms.Data("SalesOrder", 13) = ""     ' vat
            dms.Data("SalesOrder", 13, 2) = ""     ' cost inc vat
            dms.Data("SalesOrder", 33) = ""     ' cost inc vat
            dms.Data("SalesOrder", 38) = ""     ' sale ex vat

            If TopLevel Then
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWarranty_btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_MenuClick(RowNo As Integer, MenuNo As Integer) Handles DmsTable1.MenuClick
        Try
            ' The integer MenuNo is compared with the string by numeric conversion, so this is the
            ' Discount item.
            If MenuNo = "0" Then
                Dim vatMoney As String = dms.Oconv(CStr(dms.DataNumeric("Warranties", 3, RowNo) + dms.DataNumeric("Warranties", 5, RowNo)), "MR2")
                Dim vatValue As String = dms.Oconv(CStr(dms.DataNumeric("Warranties", 5, RowNo)), "MR2")
                Dim cashPriceEx_VAT As String = dms.Oconv(CStr(dms.DataNumeric("Warranties", 3, RowNo)), "MR2")
                ' The percentage passed is VAT over price, e.g. 100.00 and 120.00 give 20. The
                ' division is on Double, so a zero price yields NaN rather than an exception.
                Using discountForm As New frmDiscount(dms.Data("Warranties", 1, RowNo) & "k Miles, " & dms.Data("Warranties", 2, RowNo) & " years", cashPriceEx_VAT, cashPriceEx_VAT, CStr((CDbl(vatMoney) - CDbl(cashPriceEx_VAT)) / CDbl(cashPriceEx_VAT) * 100), vatValue, vatMoney, True)
                With discountForm
                    If .ShowDialog() <> DialogResult.OK Then Exit Sub
                    ' The dialog's decimal amounts are multiplied by 100 back into stored units,
                    ' and the row's VAT in the Warranties record is overwritten so later reads of
                    ' this row see the discounted figure.
                    dms.Data("Warranties", 5, RowNo) = CStr(CDec(.VatTotal) * 100)
                    dms.Data("SalesOrder", 10) = dms.Data("Warranties", 1, RowNo)
                    dms.Data("SalesOrder", 11) = dms.Data("Warranties", 2, RowNo)
                    dms.Data("SalesOrder", 12) = CStr(CDec(.SalePrice) * 100)
                    dms.Data("SalesOrder", 13) = dms.Data("Warranties", 5, RowNo)
                    ' Cost comes unchanged from attribute 4, without the attribute 7 adjustment
                    ' the row-click path applies.
                    dms.Data("SalesOrder", 13, 2) = dms.Data("Warranties", 4, RowNo)
                    dms.Data("SalesOrder", 33) = dms.Data("Warranties", 4, RowNo)
                    dms.Data("SalesOrder", 38) = dms.Data("Warranties", 3, RowNo)
                    dms.Data("SalesOrder", 10, 2) = dms.Data("Warranties", 6, RowNo)

                    ' Sends the discounted sale price, while SalesOrder 38 above keeps the
                    ' undiscounted attribute 3.
                    RaiseEvent AddWarranty(dms.Data("Warranties", 1, RowNo), dms.Data("Warranties", 2, RowNo), CStr(CDec(.SalePrice) * 100), dms.Data("Warranties", 5, RowNo), dms.Data("Warranties", 4, RowNo), dms.Data("Warranties", 6, RowNo))
                End With
                End Using

                If TopLevel Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWarranty_DmsTable1_MenuClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Using wrnty As New frmCreateWarranty
            If wrnty.ShowDialog = DialogResult.OK Then
                dms.Data("SalesOrder", 10) = wrnty.WarrantyMiles
                dms.Data("SalesOrder", 11) = wrnty.WarrantyTerm
                ' If any amount is not numeric, CLng throws after miles and term are already
                ' written, and the Catch logs it with those two fields left set.
                dms.DataNumeric("SalesOrder", 12) = CLng(wrnty.WarrantySale)
                dms.DataNumeric("SalesOrder", 13) = CLng(wrnty.WarrantyVat)
                dms.DataNumeric("SalesOrder", 13, 2) = CLng(wrnty.WarrantyCost)
                dms.DataNumeric("SalesOrder", 33) = CLng(wrnty.WarrantyCost)
                dms.DataNumeric("SalesOrder", 38) = CLng(wrnty.WarrantySale)
                dms.Data("SalesOrder", 10, 2) = wrnty.WarrantyDescription
                ' The term is stored as entered but sent divided by 12, e.g. 36 becomes "3",
                ' matching the years the table shows.
                RaiseEvent AddWarranty(wrnty.WarrantyMiles, CStr(CDbl(wrnty.WarrantyTerm) / 12), wrnty.WarrantySale, wrnty.WarrantyVat, wrnty.WarrantyCost, wrnty.WarrantyDescription)
                If TopLevel Then
                    Close()
                End If
            End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmWarranty_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
