' A form for entering a one-off option line that is appended to the "SalesOrder" record. Entered
' values live in the scratch "OneOff" record: field 2 is the net price, field 3 the VAT code, and
' field 6 the VAT-inclusive price. Change handlers keep fields 2 and 6 consistent through VatRate,
' which loads the "Vat" parameter record on first use. Add copies the scratch fields into a new
' multivalue position on "SalesOrder", and the read-only properties read that position back once
' the form has closed with OK.
Imports DorleVo
Imports TalvoTia
Imports DorleVo.clsDmsData

Friend Class frmDealerOptionUserDefined
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Position of the line written by Add. It stays 0 until Add succeeds, so the properties are
    ''' only meaningful after that.
    ''' </summary>
    Private dct As Integer
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        'NOTE: for the DealerProfile the OneOff Record is shared and is a trasnfer record
        dms.createrecord("OneOff", "PARAMETERS", "JUNK", ReadAction.clear)
    End Sub

    Public Sub New(ByVal xDms As clsDmsData)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        'NOTE: for the DealerProfile the OneOff Record is shared and is a trasnfer record
        dms = xDms
        dms.createrecord("OneOff", "PARAMETERS", "JUNK", ReadAction.clear)
        ' Starts the VAT code in field 3 at 1, so the price handlers have a code to pass to
        ' VatRate.
        dms.set_data("OneOff", 3, 0, 0, 1)
    End Sub

    Private Sub frmDealerOptionUserDefined_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("AnalysisCodes", "PROFILE.TABLES", "DEALER.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.ReadRecord)

            Dim intcount As Integer
            Dim intdcount As Integer = dms.Dcount("AnalysisCodes", 1, 0)
            ' The arrays are sized intdcount + 1 so that slot 0 can hold the fixed
            ' "Accessory"/"32" entry ahead of table entries 1 to intdcount.
            Dim astrDescription(intdcount) As String
            Dim astrValues(intdcount) As String


            astrDescription(0) = "Accessory"
            astrValues(0) = "32"

            For intcount = 1 To intdcount
                astrDescription(intcount) = dms.data("AnalysisCodes", 2, intcount, 0)
                astrValues(intcount) = dms.data("AnalysisCodes", 1, intcount, 0)
            Next

            txtAnalysisCode.Description = astrDescription
            txtAnalysisCode.Value = astrValues

        Catch ex As Exception
            WriteDiagnostics("frmDealerOptionUserDefined_frmDealerOptionUserDefined_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' With DmsTextBox1 empty nothing happens. On any error the message is logged and the form
        ' stays open.
        If DmsTextBox1.Text <> "" Then
            Try
                ' VatRate is scaled by 10000, so the division gives VAT in price units and Int
                ' rounds it down. For example, a price of 1000 at a rate of 0.2 gives 1000 × 2000
                ' / 10000 = 200.
                Dim vatAmount = Int(dms.datanumeric("OneOff", 2, 0, 0) * Me.VatRate(dms.data("OneOff", 3, 0, 0)) / 10000)
                ' Appending after the current count of field 7 keeps existing option lines intact.
                dct = dms.Dcount("SalesOrder", 7, 0) + 1
                dms.set_data("SalesOrder", 7, dct, 0, dms.data("OneOff", 1, 0, 0))
                dms.set_data("SalesOrder", 8, dct, 0, dms.data("OneOff", 2, 0, 0))
                dms.set_data("SalesOrder", 9, dct, 0, vatAmount)
                dms.set_data("SalesOrder", 32, dct, 0, dms.data("OneOff", 4, 0, 0))
                dms.set_data("SalesOrder", 37, dct, 0, dms.data("OneOff", 2, 0, 0))
                dms.set_data("SalesOrder", 41, dct, 0, dms.data("OneOff", 3, 0, 0))

                ' Subvalue 1 of field 42 records the line's own position. Subvalue 2 holds the
                ' scratch field 5.
                dms.set_data("SalesOrder", 42, dct, 1, dct)
                dms.set_data("SalesOrder", 42, dct, 2, dms.data("OneOff", 5, 0, 0))

                'Add inc vat ammount
                If Not dms.data("OneOff", 6, 0, 0) = "" Then
                    dms.set_data("SalesOrder", 135, dct, 0, dms.data("OneOff", 6, 0, 0))
                    ' When an inclusive price is given, VAT becomes VAT + Int(inclusive − net −
                    ' VAT), so net plus VAT matches it. For example, net 1000, VAT 200 and
                    ' inclusive 1199.5 give Int(−0.5) = −1, so VAT becomes 199.
                    dms.set_datanumeric("SalesOrder", 9, dct, 0, dms.datanumeric("SalesOrder", 9, dct, 0) + Int(dms.datanumeric("SalesOrder", 135, dct, 0) - dms.datanumeric("SalesOrder", 8, dct, 0) - dms.datanumeric("SalesOrder", 9, dct, 0)))
                End If

                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Catch ex As Exception
                WriteDiagnostics("frmDealerOptionUserDefined_btnAdd_Click - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    Public ReadOnly Property Description() As String
        Get
            Description = dms.data("SalesOrder", 7, dct, 0)
        End Get
    End Property
    Public ReadOnly Property SalePrice() As String
        Get
            SalePrice = dms.data("SalesOrder", 8, dct, 0)
        End Get
    End Property
    Public ReadOnly Property SalePriceIncVat() As String
        Get
            SalePriceIncVat = dms.data("SalesOrder", 135, dct, 0)
        End Get
    End Property
    Public ReadOnly Property Vat() As String
        Get
            Vat = dms.data("SalesOrder", 9, dct, 0)
        End Get
    End Property
    Public ReadOnly Property Cost() As String
        Get
            Cost = dms.data("SalesOrder", 32, dct, 0)
        End Get
    End Property
    Public ReadOnly Property VatCode() As String
        Get
            VatCode = dms.data("SalesOrder", 41, dct, 0)
        End Get
    End Property
    Public ReadOnly Property OtherData() As String
        Get
            OtherData = dms.data("SalesOrder", 42, dct, 2)
        End Get
    End Property
    Public ReadOnly Property Retail() As String
        Get
            Retail = dms.data("SalesOrder", 37, dct, 0)
        End Get
    End Property
    ''' <summary>
    ''' Uses the company-specific "VAT.RATES." record and falls back to the generic "VAT.RATES" when
    ''' field 1 is empty. The record is loaded only once, while "Vat" does not exist yet.
    ''' </summary>
    Default Friend ReadOnly Property VatRate(ByVal Rate As String) As Decimal
        Get
            If Not dms.RecordExists("Vat") Then
                dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
                If dms.data("Vat", 1, 0, 0) = "" Then dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", DorleVo.clsDmsData.ReadAction.ReadRecord)
            End If
            ' A code of "0" or a non-numeric code yields 0. Otherwise the code indexes field 2 and
            ' the rate is multiplied by 10000.
            If Rate = "0" Or Not IsNumeric(Rate) Then
                VatRate = "0.00"
            Else
                VatRate = CDec(dms.data("Vat", 2, Rate, 0)) * 10000
            End If
        End Get
    End Property
    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated

    End Sub
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Recomputes the inclusive price from the net price, net × (10000 + rate) / 10000. For
            ' example, 100 at rate 2000 gives 120.
            dms.set_datanumeric("OneOff", 6, 0, 0, (dms.datanumeric("OneOff", 2, 0, 0) * (10000 + Me.VatRate(dms.datanumeric("OneOff", 3, 0, 0))) / 10000))
        Catch ex As Exception
            WriteDiagnostics("frmDealerOptionUserDefined_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            ' Same recomputation as the lookup handler, run when the net price is edited.
            dms.set_datanumeric("OneOff", 6, 0, 0, (dms.datanumeric("OneOff", 2, 0, 0) * (10000 + Me.VatRate(dms.datanumeric("OneOff", 3, 0, 0))) / 10000))
        Catch ex As Exception
            WriteDiagnostics("frmDealerOptionUserDefined_DmsTextBox2_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        Try
            ' Inverse of the inclusive calculation: 120 × 10000 / (10000 + 2000) gives back a net
            ' price of 100.
            dms.set_datanumeric("OneOff", 2, 0, 0, (dms.datanumeric("OneOff", 6, 0, 0) * 10000 / (10000 + Me.VatRate(dms.datanumeric("OneOff", 3, 0, 0)))))
        Catch ex As Exception
            WriteDiagnostics("frmDealerOptionUserDefined_DmsTextBox4_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
