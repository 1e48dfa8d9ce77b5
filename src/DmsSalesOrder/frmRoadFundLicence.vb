' Shows a pick list of road fund licence prices and writes the chosen one into the SalesOrder
' record's field 15 (term, amount, description) on the shared dms data. RefreshTable joins each
' RflPrices row to its RflBands entry and drops band rows whose CO2 range excludes the level in
' Search field 1. Search field 2 is a 1/0 factor that adds or removes the FRF charge for new or
' used vehicles. Picking a row, cancelling or making a one-off entry raises RflAdded and closes
' the form when it is top level.
Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms

Friend Class frmRoadFundLicence

    Inherits TalvoTia.frmDmsBase
    Dim SalesOrder As SalesOrder
    ''' <summary>
    ''' Raised with the chosen description, term and amount, or with three empty strings on cancel,
    ''' so the caller can tell a pick from a cancel.
    ''' </summary>
    Public Event RflAdded(Description As String, term As String, amount As String)
    ''' <summary>
    ''' Holds the RflPrices row number of the last clicked row, not the table row. The value 0 means
    ''' nothing has been clicked yet.
    ''' </summary>
    Dim m_currentRow As Integer = 0

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("RflPrices", "MODEL.DATA", "RFL.PRICES")
        dms.createrecord("RflBands", "PROFILE.TABLES", "RFL.BANDS")
        dms.CreateRecordOnly("Search")
    End Sub

    ''' <summary>
    ''' The caller's dms is adopted, so the field 15 values written here land in the caller's own
    ''' SalesOrder data.
    ''' </summary>
    Public Sub New(ByVal xfer_SalesOrder As SalesOrder, ByVal xfer_dms As DorleVo.clsDmsData, Optional Co2Level As String = "", Optional NewVehicle As Boolean = True)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        SalesOrder = xfer_SalesOrder
        dms = xfer_dms
        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("RflPrices", "MODEL.DATA", "RFL.PRICES")
        dms.createrecord("RflBands", "PROFILE.TABLES", "RFL.BANDS")
        dms.CreateRecordOnly("Search")
        ' An empty CO2 level turns off the band filter in RefreshTable.
        dms.data("Search", 1) = Co2Level
        If NewVehicle Then
            ' This 1 or 0 multiplies the FRF amount, so only new vehicles are charged it.
            dms.data("Search", 2) = 1
        Else
            dms.data("Search", 2) = 0
        End If
        RefreshTable()
    End Sub

    Private Sub RefreshTable()
        Try
            Dim counter As Integer
            Dim Description, totalAmount As String
            Dim NoOfRows As Integer
            Dim Band As Boolean
            With DmsTable1

                .ClearTable()
                .Cols = 7
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 40
                .ColHeaderDesc(2) = "Term"
                .ColWidth(2) = 10
                .ColHeaderDesc(3) = "Type"
                .ColWidth(3) = 20
                .ColHeaderDesc(4) = "Base Price"
                .ColWidth(4) = 10
                .ColHeaderDesc(5) = "FRF/Showroom Tax"
                .ColWidth(5) = 10
                .ColHeaderDesc(6) = "Total"
                .ColWidth(6) = 10
                .ColHeaderDesc(7) = "rowno"
                ' Width 0 hides this column. It keeps the source RflPrices row number, which stops
                ' matching the table row once band rows are filtered out.
                .ColWidth(7) = 0
                .ColJustification(4) = HorizontalAlignment.Right
                .ColJustification(5) = HorizontalAlignment.Right
                .ColJustification(6) = HorizontalAlignment.Right
                .resizeTable()


                ' Fields 1 and 5 can hold different numbers of values, so the larger count bounds
                ' the loop and every row is reached.
                If dms.Dcount("RflPrices", 1) > dms.Dcount("RflPrices", 5) Then
                    NoOfRows = dms.Dcount("RflPrices", 1)
                Else
                    NoOfRows = dms.Dcount("RflPrices", 5)
                End If

                For counter = 1 To NoOfRows
                    Band = True
                    If dms.data("RflPrices", 5, counter, 0) <> "" Then
                        ' Field 5 indexes RflBands. That band's fields 1 to 3 give its name and
                        ' its CO2 range, for example "Band C (101-110)".
                        Description = "Band " & dms.data("RflBands", 1, dms.datanumeric("RflPrices", 5, counter, 0), 0) & " (" & dms.data("RflBands", 2, dms.datanumeric("RflPrices", 5, counter, 0), 0) & "-" & dms.data("RflBands", 3, dms.datanumeric("RflPrices", 5, counter, 0), 0) & ")"
                        If dms.data("Search", 1) <> "" Then
                            ' A band row is skipped when the CO2 level lies outside its inclusive
                            ' range. For example, a level of 120 hides a band of 101 to 110.
                            If dms.datanumeric("Search", 1) < dms.datanumeric("RflBands", 2, dms.datanumeric("RflPrices", 5, counter, 0), 0) Or dms.datanumeric("Search", 1) > dms.datanumeric("RflBands", 3, dms.datanumeric("RflPrices", 5, counter, 0), 0) Then Band = False
                        End If
                    Else
                        Description = dms.data("RflPrices", 1, counter, 0)
                    End If
                    ' Amounts are kept in hundredths. With field 6 = 5500 and a new vehicle this
                    ' gives 55.00; for a used vehicle it gives 0.00.
                    totalAmount = dms.FormatCurrency((dms.datanumeric("RflPrices", 6, counter, 0) * dms.datanumeric("Search", 2)) / 100)

                    ' The Total column converts the formatted FRF back to hundredths and adds the
                    ' base. For example, (12000 + 5500) / 100 gives 175.00.
                    If Band Then .AddRow(New String() { _
                        Description _
                        , dms.data("RflPrices", 3, counter, 0) _
                        , dms.data("RflPrices", 4, counter, 0) _
                        , dms.datamr2("RflPrices", 2, counter, 0) _
                        , totalAmount _
                        , dms.FormatCurrency((dms.datanumeric("RflPrices", 2, counter, 0) + (CDec(totalAmount) * 100)) / 100) _
                        , counter _
                    }, False, False)
                Next counter

            End With

        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_RefreshTable - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmRoadFundLicence_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RefreshTable()

        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_frmRoadFundLicence_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' Reads the hidden column 7 so that add receives the RflPrices row rather than the
            ' display row.
            Call add(CInt(DmsTable1.data(RowNo, 7)))
        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The amount is stored unscaled in hundredths (base + FRF × factor), unlike the divided
    ''' figures shown in the table. " + FRF" is appended to the description only for new vehicles.
    ''' </summary>
    Private Sub add(ByVal cnt As Integer)
        Try
            dms.data("SalesOrder", 15, 1) = dms.data("RflPrices", 3, cnt, 0)
            If dms.data("RflPrices", 5, cnt, 0) <> "" Then
                dms.data("SalesOrder", 15, 3) = "Band " & dms.data("RflBands", 1, dms.datanumeric("RflPrices", 5, cnt, 0), 0) & " RFL"
            Else
                dms.data("SalesOrder", 15, 3) = dms.data("RflPrices", 1, cnt, 0)
            End If
            Dim amount As String = dms.datanumeric("RflPrices", 6, cnt, 0) * dms.datanumeric("Search", 2) + dms.datanumeric("RflPrices", 2, cnt, 0)
            If dms.datanumeric("Search", 2) = 1 Then dms.data("SalesOrder", 15, 3) += " + FRF"
            dms.data("SalesOrder", 15, 2) = amount
            RaiseEvent RflAdded(dms.data("SalesOrder", 15, 3), dms.data("RflPrices", 3, cnt, 0), amount)
            If Me.TopLevel Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_add - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Blanking the three field 15 values removes any licence already held on the order.
            dms.data("SalesOrder", 15, 1) = ""
            dms.data("SalesOrder", 15, 2) = ""
            dms.data("SalesOrder", 15, 3) = ""
            RaiseEvent RflAdded("", "", "")
            If Me.TopLevel Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Does nothing until a row has been clicked.
            If m_currentRow > 0 Then
                Call add(m_currentRow)
                If Me.TopLevel Then Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            m_currentRow = CInt(DmsTable1.data(RowNo, 7))

        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_DmsTable1_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim UserModal As frmRoadFundLicenceOneOff

            ' The dialog shares dms. A non-empty term in field 15 value 1 afterwards is taken as
            ' an entry made there and is passed on through RflAdded.
            UserModal = New frmRoadFundLicenceOneOff(dms)
            UserModal.ShowDialog()
            If dms.data("SalesOrder", 15, 1) <> "" Then
                RaiseEvent RflAdded(dms.data("SalesOrder", 15, 3), dms.data("SalesOrder", 15, 1), dms.data("SalesOrder", 15, 2))
                If Me.TopLevel Then Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicence_Button1_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsTable1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsTable1.Load
    End Sub

    ''' <summary>
    ''' Rebuilds the list. RefreshTable takes its filter and FRF factor from the Search record, not
    ''' from this control itself.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged
        RefreshTable()
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        RefreshTable()
    End Sub
End Class
