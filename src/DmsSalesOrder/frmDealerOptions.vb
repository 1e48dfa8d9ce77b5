''' <summary>
''' Lets the user pick dealer-fitted options and adds each chosen one as a new line on the sales
''' order held in the shared dms records. A page list is loaded into tablePage. Clicking a page
''' fills the "Page" record and builds the rptPage grid with prices worked out through VatRate.
''' Choosing a grid row runs selectline, which appends the option to the "SalesOrder" record and
''' raises the events that tell the host form. A page must be clicked before a row is chosen,
''' because selectline reads the "Page" record that the click fills.
''' </summary>
Friend Class frmDealerOptions
    Inherits TalvoTia.frmDmsBase

    Public Event optionChanged()
    Public Event AddOption(ByVal Description As String, ByVal SalePrice As String, ByVal Vat As String, ByVal Cost As String, ByVal VatCode As String, ByVal OtherData As String, ByVal Retail As String, ByVal VatIncSale As String)
    ''' <summary>
    ''' Raised with the option's description, its sale price, and its page number and value
    ''' position. The Add button sends zeros for both numbers.
    ''' </summary>
    Public Event OptionAddedFromRecommendation(description As String, salePrice As String, accessoryPageNo As Integer, accessoryValueMark As Integer)


    ''' <summary>
    ''' Can be Nothing when the parameterless constructor is used, so every use checks for it first.
    ''' </summary>
    Private _salesOrder As SalesOrder

    ''' <summary>
    ''' Page number from the most recent page click. It is passed on with
    ''' OptionAddedFromRecommendation.
    ''' </summary>
    Private _selectedAccessoryPageNo As Integer
    ''' <summary>
    ''' Value position in "Page" of the option most recently chosen.
    ''' </summary>
    Private _selectedAccessoryVm As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        PopulatePageList()

    End Sub

    Public Sub New(ByVal xfer_SalesOrder As SalesOrder, ByVal xfer_dms As DorleVo.clsDmsData)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _salesOrder = xfer_SalesOrder
        dms = xfer_dms
        PopulatePageList()
    End Sub

    ''' <summary>
    ''' The "PageList" record is read only if it is not already loaded. Hidden column 1 keeps each
    ''' entry's position in that record, so skipped entries do not shift the page numbers.
    ''' </summary>
    Private Sub PopulatePageList()
        Dim tmpRecordExists As Boolean

        tmpRecordExists = dms.RecordExists("PageList")
        If tmpRecordExists = False Then
            dms.createrecord("PageList", "MODEL.DATA", "DEALER.OPTION.TABLES", DorleVo.clsDmsData.ReadAction.DmsDisabled)
        End If

        Dim loopCtr As Integer
        With tablePage
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "#"
            .ColWidth(1) = 0
            .ColHeaderDesc(2) = "Dealer Option Pages"
            .ColWidth(2) = .Width
        End With
        For loopCtr = 1 To dms.Dcount("PageList", 1, 0)
            ' Blank entries and entries starting with "*" are not listed, but their positions
            ' still count.
            If Not dms.data("PageList", 1, loopCtr, 0).StartsWith("*") And dms.data("PageList", 1, loopCtr, 0) <> "" Then
                tablePage.AddRow(New String() {loopCtr, dms.data("PageList", 1, loopCtr, 0)}, False, False)
            End If
        Next

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub TablePage_RowClick(ByVal rowNo As Integer) Handles tablePage.RowClick
        Try
            Dim loopCtr As Integer
            Dim vatAmount As Decimal
            Dim RecordId As String()

            ' Replaces the visible row index with the page position stored in hidden column 1.
            rowNo = tablePage.data(rowNo, 1, 1)

            Me._selectedAccessoryPageNo = rowNo

            ' Page 1 is read from a key built from the Model record id: parts 0, 1 and 8, then
            ' ".D.OPTS". If that read fails, "Page" is reset. If it comes back empty, the key made
            ' from parts 0 and 1 alone is tried.
            If rowNo = 1 Then
                Try
                    RecordId = dms.Id("Model").Split("."c)
                    dms.createrecord("Page", "MODEL.DATA", RecordId(0) & "." & RecordId(1) & "." & RecordId(8) & ".D.OPTS", DorleVo.clsDmsData.ReadAction.DmsDisabled)
                Catch
                    dms.resetrecord("Page")
                End Try
                If dms.data("Page", 1, 0, 0) = "" Then
                    dms.createrecord("Page", "MODEL.DATA", RecordId(0) & "." & RecordId(1) & ".D.OPTS", DorleVo.clsDmsData.ReadAction.DmsDisabled)
                End If
            Else
                ' Other pages come from a server program, given the page number and the user's
                ' branch. Its result replaces the "Page" record.
                dms.CreateRecordOnly("Page")
                dms.data("Page", 1, 0, 0) = rowNo
                dms.data("Page", 2, 0, 0) = dmsuser.BranchNo
                dms.record("Page") = dms.CallProg("WIN.SALES.ORDER.DEALER.OPTION.PAGE", dms.record("Page"))
            End If

            Dim lineCount As Integer
            Dim tmpVatAmount As String
            Dim tmpSalePrice As String

            ' In rptPage, row 1 holds the column headers, row 2 the column formats, and option i
            ' goes in row i + 2.
            lineCount = dms.Dcount("Page", 1, 0)
            dms.CreateRecordOnly("rptPage")
            dms.data("rptPage", 1, 1, 0) = "Description"
            dms.data("rptPage", 1, 2, 0) = "Price"
            dms.data("rptPage", 1, 3, 0) = "VAT"
            dms.data("rptPage", 1, 4, 0) = "Total"
            dms.data("rptPage", 1, 5, 0) = "Code"
            dms.data("rptPage", 1, 6, 0) = "Available?"
            dms.data("rptPage", 2, 1, 0) = 50
            dms.data("rptPage", 2, 2, 0) = "R10"
            dms.data("rptPage", 2, 3, 0) = "R10"
            dms.data("rptPage", 2, 4, 0) = "R10"
            ' When the first option has nothing in field 20, the Code and Available? columns get
            ' format "H0" instead of "10".
            If dms.data("Page", 20, 0, 0) = "" Then
                dms.data("rptPage", 2, 5, 0) = "H0"
                dms.data("rptPage", 2, 6, 0) = "H0"
            Else
                dms.data("rptPage", 2, 5, 0) = "10"
                dms.data("rptPage", 2, 6, 0) = "10"
            End If

            For loopCtr = 1 To lineCount
                ' Field 17 holds a VAT-inclusive price, and VAT is taken out of it. With VatRate
                ' 2000 the multiplier is 20/120, so 120.00 gives VAT 20.00 and a price of 100.00.
                ' tmpVatAmount ends up holding the price before VAT, which is shown under "Price".
                If dms.data("Page", 17, loopCtr, 0) <> "" Then
                    tmpSalePrice = dms.datamr2("Page", 17, loopCtr, 0)
                    vatAmount = Format(dms.datamr2("Page", 17, loopCtr, 0) * (VatRate(dms.data("Page", 4, loopCtr, 0)) / 100) / (100 + (VatRate(dms.data("Page", 4, loopCtr, 0)) / 100)), "0.00")
                    tmpVatAmount = Format(tmpSalePrice - vatAmount, "0.00")
                Else
                    tmpVatAmount = dms.datamr2("Page", 2, loopCtr, 1)
                    ' Without field 17, VAT is added to the net price in field 2, value 1. With a
                    ' net of 100.00 and VatRate 2000: CInt(100.00 × 20) = 2000, divided by 100
                    ' gives 20.00, for a total of 120.00.
                    vatAmount = Format(CInt(dms.datamr2("Page", 2, loopCtr, 1) * VatRate(dms.data("Page", 4, loopCtr, 0)) / 100) / 100, "0.00")
                    tmpSalePrice = Format((dms.datamr2("Page", 2, loopCtr, 1) + vatAmount), "0.00")
                End If

                dms.data("rptPage", loopCtr + 2, 1, 0) = dms.data("Page", 1, loopCtr, 0)
                dms.data("rptPage", loopCtr + 2, 2, 0) = tmpVatAmount
                dms.data("rptPage", loopCtr + 2, 3, 0) = vatAmount
                dms.data("rptPage", loopCtr + 2, 4, 0) = tmpSalePrice
                dms.data("rptPage", loopCtr + 2, 5, 0) = dms.data("Page", 19, loopCtr, 0)

                dms.data("rptPage", loopCtr + 2, 6, 0) = dms.datanumeric("Page", 20, loopCtr, 0)
            Next

            rptPage.DataSource = dms.BuildDataSet("rptPage").Tables(0).DefaultView
            rptPage.AutoWidthColumn()

        Catch Ex As Exception
            WriteDiagnostics("frmDealerOptions_tablePage_RowClick - Error: " & Ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Gives the rate for a VAT code as the stored rate times 10000, so a stored 0.2 returns 2000.
    ''' It returns 0 for VAT-free orders, for code "0" and for a non-numeric code. The "Vat" record
    ''' is loaded once: first the company-specific parameters, then the general ones if those are
    ''' empty.
    ''' </summary>
    Default Friend ReadOnly Property VatRate(ByVal Rate As String) As Decimal
        Get
            Dim vatRecordExists As Boolean

            If Not IsNothing(_salesOrder) AndAlso _salesOrder.VatFree Then
                Return "0.00"
            End If

            vatRecordExists = dms.RecordExists("Vat")
            If vatRecordExists = False Then
                dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & TalvoTia.frmDmsBase.dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.DmsDisabled)
                If dms.data("Vat", 1, 0, 0) = "" Then
                    dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", DorleVo.clsDmsData.ReadAction.DmsDisabled)
                End If
            End If

            If Rate = "0" Or Not IsNumeric(Rate) Then
                Return "0.00"
            Else
                Return CDec(dms.data("Vat", 2, Rate, 0)) * 10000
            End If

        End Get

    End Property

    Private Sub TableOptions_RowSelected(ByVal rowNo As Integer) Handles tableOptions.RowSelected
        selectline(rowNo)
    End Sub
    ''' <summary>
    ''' Appends option rowno from "Page" as a new line at position ctr, one past the existing values
    ''' in field 7. It fills fields 7, 8, 9, 32, 37, 41, 42 and, for VAT-inclusive prices, 135. It
    ''' then raises AddOption, optionChanged and OptionAddedFromRecommendation, in that order.
    ''' </summary>
    Private Sub selectline(rowno As Integer)
        Dim Cost As Integer
        Try
            _selectedAccessoryVm = rowno

            Dim ctr As Integer
            ctr = dms.Dcount("SalesOrder", 7, 0) + 1
            If dms.data("Page", 16, rowno, 0) <> "" Then

                Dim dmsfunc As New DmsObjects.Functions
                Dim retValuePricing As AccessoryPricing
                Dim accessoryObj
                Try
                    ' Field 16 names a class in DmsSalesOrder.dll whose Calculate method prices
                    ' the option from the sales order. If loading or pricing fails, a message is
                    ' shown and no line or event is produced.
                    accessoryObj = DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder." & dms.data("Page", 16, rowno, 0), Nothing)
                    retValuePricing = accessoryObj.Calculate(_salesOrder)
                    'populate data in respective tables
                    dms.datanumeric("SalesOrder", 9, ctr, 0) = retValuePricing.Vat
                    dms.data("SalesOrder", 8, ctr, 0) = retValuePricing.SalesPrice
                    dms.datanumeric("SalesOrder", 37, ctr, 0) = retValuePricing.SalesPrice
                    dms.datanumeric("SalesOrder", 32, ctr, 0) = retValuePricing.Cost
                    Cost = retValuePricing.Cost
                Catch
                    DorleVo.clsDmsData.DmsMsgbox("Error Loading Accessory : " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                    Exit Sub
                End Try
            Else

                If dms.data("Page", 17, rowno, 0) <> "" Then
                    ' Works the net price back from the VAT-inclusive price, rounded half up, and
                    ' writes it into "Page". For example 12001 with rate 2000 gives Int(10000.83 +
                    ' 0.5) = 10001.
                    dms.datanumeric("Page", 2, rowno, 1) = Int(dms.datanumeric("Page", 17, rowno, 0) * 10000 / (10000 + VatRate(dms.data("Page", 4, rowno, 0))) + 0.5)
                    dms.datanumeric("SalesOrder", 135, ctr, 0) = dms.data("Page", 17, rowno, 0)
                End If

                dms.data("SalesOrder", 8, ctr, 0) = dms.data("Page", 2, rowno, 1)
                dms.data("SalesOrder", 9, ctr, 0) = dms.datanumeric("Page", 2, rowno, 1) * VatRate(dms.data("Page", 4, rowno, 0)) / 10000
                If dms.data("Page", 17, rowno, 0) <> "" Then
                    ' Sets VAT to the gross price minus the net price, which soaks up rounding.
                    ' For 12001 and 10001 the VAT becomes 2000 rather than 2000.2.
                    dms.datanumeric("SalesOrder", 9, ctr, 0) = dms.datanumeric("SalesOrder", 9, ctr, 0) + dms.datanumeric("SalesOrder", 135, ctr, 0) - dms.datanumeric("SalesOrder", 8, ctr, 0) - dms.datanumeric("SalesOrder", 9, ctr, 0)
                End If

                Cost = dms.datanumeric("Page", 3, rowno, 0)
                If dms.datanumeric("Page", 13, rowno, 0) <> 0 Then
                    ' Adds field 13's share of the net price to the cost. With a net of 10000 and
                    ' 500 in field 13, that adds 10000 × 500 / 10500 ≈ 476.19. Cost is an Integer,
                    ' so the sum is rounded when it is assigned.
                    Cost = Cost + (dms.datanumeric("Page", 2, rowno, 1) * dms.datanumeric("Page", 13, rowno, 0)) / (10000 + dms.datanumeric("Page", 13, rowno, 0))
                End If
                dms.datanumeric("SalesOrder", 32, ctr, 0) = Cost
                dms.data("SalesOrder", 37, ctr, 0) = dms.data("Page", 2, rowno, 0)
            End If

            dms.data("SalesOrder", 7, ctr, 0) = dms.data("Page", 1, rowno, 0)
            dms.data("SalesOrder", 41, ctr, 0) = dms.data("Page", 4, rowno, 0)
            ' Each new line's number is one more than the value in subvalue 1 of the last existing
            ' field 42 entry.
            dms.data("SalesOrder", 42, ctr, 1) = dms.datanumeric("SalesOrder", 42, dms.Dcount("SalesOrder", 42, 0), 1) + 1
            dms.data("SalesOrder", 42, ctr, 2) = dms.data("Page", 11, rowno, 0)
            dms.data("SalesOrder", 42, ctr, 3) = dms.data("Page", 12, rowno, 0)
            dms.data("SalesOrder", 42, ctr, 4) = dms.data("Page", 13, rowno, 0)
            dms.datanumeric("SalesOrder", 42, ctr, 5) = Cost

            If Not IsNothing(_salesOrder) AndAlso _salesOrder.VatFree Then
                dms.data(
                    "SalesOrder",
                    14,
                    ctr + 1,
                    0
                ) = "1"
            End If

            ' The arguments follow the AddOption parameter order. OtherData comes from field 42
            ' subvalue 2, Retail from field 37, and VatIncSale from field 135.
            RaiseEvent AddOption(dms.data("SalesOrder", 7, ctr, 0),
                 dms.data("SalesOrder", 8, ctr, 0),
                 dms.data("SalesOrder", 9, ctr, 0),
                 dms.data("SalesOrder", 32, ctr, 0),
                 dms.data("SalesOrder", 41, ctr, 0),
                 dms.data("SalesOrder", 42, ctr, 2),
                 dms.data("SalesOrder", 37, ctr, 0),
                 dms.data("SalesOrder", 135, ctr, 0))
            RaiseEvent optionChanged()
            RaiseEvent OptionAddedFromRecommendation(dms.data("SalesOrder", 7, ctr, 0),
                                                     dms.data("SalesOrder", 8, ctr, 0), _selectedAccessoryPageNo, _selectedAccessoryVm)
        Catch Ex As Exception
            WriteDiagnostics("frmDealerOptions_tableOptions_RowSelected - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Events are raised only when the dialog returns OK. Here optionChanged comes before
            ' AddOption.
            Using fdou = New frmDealerOptionUserDefined(dms)
                If fdou.ShowDialog() <> DialogResult.OK Then Exit Sub
                RaiseEvent optionChanged()
                RaiseEvent AddOption(fdou.Description, fdou.SalePrice, fdou.Vat, fdou.Cost, fdou.VatCode, fdou.OtherData, fdou.Retail, fdou.SalePriceIncVat)
                ' A user-defined option has no page, so the price is joined to the VAT code with
                ' SVM and both numbers are sent as 0.
                RaiseEvent OptionAddedFromRecommendation(fdou.Description, fdou.SalePrice & DorleVo.clsDmsData.SVM & fdou.VatCode, 0, 0)
            End Using
        Catch Ex As Exception
            WriteDiagnostics("frmDealerOptions_btnAdd_Click - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub FrmDealerOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            dms.RefreshControls()
        Catch Ex As Exception
            WriteDiagnostics("frmDealerOptions_frmDealerOptions_Load - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Once the form is hosted inside another form, the close button is hidden and disabled.
    ''' </summary>
    Private Sub FrmDealerOptions_MadeContained() Handles MyBase.MadeContained
        Try
            btnClose.Visible = False
            btnClose.Enabled = False
        Catch Ex As Exception
            WriteDiagnostics("frmDealerOptions_frmDealerOptions_MadeContained - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tablePage_RowSelected(RowNo As Integer) Handles tablePage.RowSelected
    End Sub


    Private Sub rptPage_Load(sender As Object, e As EventArgs) Handles rptPage.Load
    End Sub

    ''' <summary>
    ''' The grid row handle's bookmark plus one is used as the "Page" value position. This relies on
    ''' the rows being bound in the same order they were built from "Page".
    ''' </summary>
    Private Sub rptPage_RowSelected2(rowNo As Integer) Handles rptPage.RowSelected2
        Dim selectedRow As Integer = rptPage.GridView1.GetRowHandle(rowNo)
        selectline(rptPage.RowBookmark(selectedRow) + 1)
    End Sub
End Class
