' Fills a grid with one row for an enquiry's main part exchange and one row for each additional
' part exchange, then totals the four money columns into labels. Everything runs from the Load
' event: FormatUI colours the panels, sets the column headers, colours the labels and then calls
' LoadData. The two fields set by the parameterised constructor supply the row data, and _rowCount
' tracks the last grid row written so the totals loop knows how far to read. Each step logs its
' own exceptions and returns, so a failure in one step does not stop the steps that follow it.
Option Explicit On

Public Class frmEnquiryViewMultiPX

#Region "Declarations"

    Private _dBlue As Color = Color.DarkBlue
    Private _silver As Color = Color.Silver
    Private _wSmoke As Color = Color.WhiteSmoke
    Private _MultiPX As JalriToAdditionalPxCollection
    Private _SinglePX As JalriToEnqMainPX
    ''' <summary>
    ''' Counts the grid rows filled so far and is never reset, so the totals loop reads rows 1 to
    ''' this value.
    ''' </summary>
    Private _rowCount As Integer = 0

#End Region

#Region "New"

    Public Sub New()
        InitializeComponent()
        ' Do not add any Initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' _SinglePX is always built here from EnquiryString. The parameterless constructor leaves both
    ''' part exchange fields Nothing, so LoadData adds no rows and every total shows 0.00.
    ''' </summary>
    Public Sub New(ByVal MultiPX As JalriToAdditionalPxCollection, EnquiryString As String)
        InitializeComponent()

        _MultiPX = MultiPX

        _SinglePX = New JalriToEnqMainPX(EnquiryString)

    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' The handler's Try catches only what escapes FormatUI, which itself catches and logs
    ''' everything.
    ''' </summary>
    Private Sub frmEnquiryViewMultiPX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            FormatUI()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.frmEnquiryViewMultiPX_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Headers are set before LoadData so the rows it adds line up with columns 1 to 7. Each called
    ''' step traps its own errors, so a failed colour step still lets the data load.
    ''' </summary>
    Private Sub FormatUI()
        Try

            PanelsSetup()

            PxTableSetup()

            PxLableSetup()

            LoadData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.FormatUI - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadData()
        Try

            ' The main part exchange from the enquiry is the first row, and each additional one
            ' follows as a row of its own. _rowCount is raised first, so the first row written is
            ' row 1. Data fills only a row that AddRow has made.
            If Not IsNothing(_SinglePX) Then

                _rowCount += 1
                dmsTblPX.AddRow(New PrideRel.DynamicArray With {.StringVal = " "})

                ' Columns 1 to 7 must follow the header order set in PxTableSetup. The table is
                ' built with Cols = 7. The recon cost is held in hundredths, as the other amounts.
                dmsTblPX.Data(_rowCount, 1, 1) = _SinglePX.vrmNumber
                dmsTblPX.Data(_rowCount, 2, 1) = _SinglePX.modelCode
                dmsTblPX.Data(_rowCount, 3, 1) = _SinglePX.registrationODate
                dmsTblPX.Data(_rowCount, 4, 1) = _SinglePX.standInValueMr2
                dmsTblPX.Data(_rowCount, 5, 1) = _SinglePX.customerPriceMr2
                dmsTblPX.Data(_rowCount, 6, 1) = dms.Oconv(_SinglePX.refurbCost, "MR2")
                dmsTblPX.Data(_rowCount, 7, 1) = _SinglePX.settlementValueMr2

            End If

            ' An additional part exchange's fields are read by position from a scratch record.
            If Not IsNothing(_MultiPX) Then
                ' One scratch record is reused for every vehicle, and each row is read from it
                ' before the next vehicle overwrites it.
                dms.CreateRecordOnly("additionalPX")
                ' Vehicles are indexed from 1. A vehicleCount of 0 adds no rows.
                For pxCount As Integer = 1 To _MultiPX.vehicleCount
                    ' Replacing each SVM delimiter with AM turns the stored string into a record
                    ' that dms.data can address by field number, which is how fields 2 to 14 below
                    ' are read.
                    dms.record("additionalPX").StringVal = _MultiPX.PxVehicle(pxCount).pxRecordString.Replace(DorleVo.clsDmsData.SVM, DorleVo.clsDmsData.AM)

                    _rowCount += 1
                    dmsTblPX.AddRow(New PrideRel.DynamicArray With {.StringVal = " "})

                    ' The field numbers here map record positions onto the same column order as
                    ' the main row above.
                    dmsTblPX.Data(_rowCount, 1, 1) = dms.data("additionalPX", 14)
                    dmsTblPX.Data(_rowCount, 2, 1) = dms.data("additionalPX", 2)
                    dmsTblPX.Data(_rowCount, 3, 1) = dms.dataDate("additionalPX", 3)
                    dmsTblPX.Data(_rowCount, 4, 1) = dms.datamr2("additionalPX", 9)
                    dmsTblPX.Data(_rowCount, 5, 1) = dms.datamr2("additionalPX", 10)
                    dmsTblPX.Data(_rowCount, 6, 1) = dms.datamr2("additionalPX", 8)
                    dmsTblPX.Data(_rowCount, 7, 1) = dms.datamr2("additionalPX", 12)
                Next
            End If

            ' The totals add up columns 4 to 7 of every row shown.
            Dim totals(3) As Decimal
            For row As Integer = 1 To _rowCount
                For col As Integer = 4 To 7
                    ' totals has four slots, 0 to 3. For example, column 4 (SIV) goes to slot 0
                    ' and column 7 (Settlement) goes to slot 3. If any cell in columns 4 to 7
                    ' cannot be converted, CDec throws and the catch below logs the error, so none
                    ' of the total labels is set.
                    totals(col - 4) += CDec(dmsTblPX.Data(row, col, 1))
                Next
            Next
            ' With a main row SIV of 100.50 and one additional row SIV of 200.00, this label shows
            ' 300.50.
            lblTotSIV.Text = totals(0).ToString("0.00")
            lblTotCustPrice.Text = totals(1).ToString("0.00")
            lblTotRecon.Text = totals(2).ToString("0.00")
            lblTotSettlement.Text = totals(3).ToString("0.00")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.LoadData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadMainPX()
        Try

            Dim _enqId As String = String.Empty

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.LoadMainPX - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PanelsSetup()
        Try

            pnlTable.BackColor = _dBlue
            pnlSummaryContainer.BackColor = _dBlue


            pnlSummaryTable.BackColor = _wSmoke
            pnlTitle.BackColor = _dBlue
            pnlTotSiv.BackColor = _wSmoke
            pnlTotCustPrice.BackColor = _wSmoke
            pnlTotRecon.BackColor = _wSmoke
            pnlTotSettlement.BackColor = _wSmoke
            pnlTotCustPriceValue.BackColor = _wSmoke
            pnlTotReconValue.BackColor = _wSmoke
            pnlTotSettlementValue.BackColor = _wSmoke
            pnlTotSIVValue.BackColor = _wSmoke
            pnlTotals.BackColor = _dBlue

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.PanelsSetup - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The column numbers used here are the same ones LoadData writes to, so a column moved here
    ''' must also be moved in both write blocks and in the 4 to 7 totals range.
    ''' </summary>
    Private Sub PxTableSetup()
        Try

            With dmsTblPX
                .ColHeaderDesc(1) = "VRM Number"
                .ColWidth(1) = 80
                .ColHeaderDesc(2) = "Make/Model"
                .ColWidth(2) = 320
                .ColHeaderDesc(3) = "Registration Date"
                .ColWidth(3) = 40
                .ColHeaderDesc(4) = "SIV"
                .ColWidth(4) = 80
                .ColHeaderDesc(5) = "Cust Price"
                .ColWidth(5) = 80
                .ColHeaderDesc(6) = "Recon Cost"
                .ColWidth(6) = 80
                .ColHeaderDesc(7) = "Settlement"
                .ColWidth(7) = 80
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.PxTableSetup - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PxLableSetup()
        Try

            Label1.BackColor = _wSmoke
            Label2.BackColor = _wSmoke
            Label3.BackColor = _wSmoke
            Label4.BackColor = _wSmoke
            lblTotCustPrice.BackColor = _wSmoke
            lblTotRecon.BackColor = _wSmoke
            lblTotSettlement.BackColor = _wSmoke
            lblTotSIV.BackColor = _wSmoke

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryViewMultiPX.PxLableSetup - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsTblPX_RowSelected(ByVal RowNo As Integer) Handles dmsTblPX.RowSelected

    End Sub

#End Region
End Class
