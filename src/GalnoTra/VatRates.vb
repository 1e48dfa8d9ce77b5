Imports DorleVo

Public Class VatRates
    Private dms As New clsDmsData
    'Our constructor function creates the data object and reads in the rates information.

    Public Sub New()
        ' A blank first field means there is no per-company record, so the shared VAT.RATES record
        ' is read instead; a read error falls back the same way.
        Try
            'read per company rates
            dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & Global.Extensions.[Global].DmsUser.CompanyNo, clsDmsData.ReadAction.Read)
            'if it doesn't exist, then read the default
            If dms.data("Vat", 1) = "" Then dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.Read)
        Catch
            dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.Read) 'If we fail to read per company, then use the default record
        End Try
    End Sub

    'Provide the vat rate
    ' Inputs:  Access the object with VatLineNo
    'Returns:  Access to the Vat rate on that line as a number
    Default Public ReadOnly Property VatRateAsMultiple(ByVal LineNo As Integer) As Decimal
        Get
            Return dms.data("Vat", 2, LineNo)
        End Get
    End Property

    'Provide the standard VatLine's Multiple
    'Returns:  The standard VatRate as a decimal.
    Public ReadOnly Property StandardVatRateAsMultiple() As Decimal
        Get
            Return VatRateAsMultiple(1)
        End Get
    End Property

    ' Inputs:  Access the object with VatLineNo, 
    'Returns:  The VatRate for the specified line as a Percent
    Public ReadOnly Property VatRateAsPercent(ByVal lineno As Integer) As String
        Get
            ' A multiple of 0.2 gives 20.
            Return dms.data("Vat", 2, lineno) * 100
        End Get
    End Property

    'Provide the standard VatLine's Percent
    'Returns:  The standard VatRate as a string
    Public ReadOnly Property StandardVatRateAsPercent() As String
        Get
            Return VatRateAsPercent(1)
        End Get
    End Property

    ' Inputs: All the required parts of the Vat Equation
    'Returns: VAT Amount
    Public Function VatAmountFromGoodsExVat(ByVal GoodsExVat As String, ByVal VatLineNo As Integer) As String
        Try
            ' A non-numeric amount or rate returns "0.00" rather than throwing.
            Return CDec(GoodsExVat) * CDec(dms.data("Vat", 2, VatLineNo))
        Catch
            Return "0.00"
        End Try
    End Function

    ' Inputs: All the required parts of the Vat Equation
    'Returns: VAT Amount contained in a value including Vat
    Public Function VatAmountFromGoodIncVat(ByVal GoodsIncVat As String, ByVal VatLineNo As Integer) As String
        Try
            ' This extracts the VAT from a gross amount: 120 at 0.2 gives 120 * 0.2 / 1.2 = 20.
            Return CDec(GoodsIncVat) * CDec(dms.data("Vat", 2, VatLineNo)) / (1 + CDec(dms.data("Vat", 2, VatLineNo)))
        Catch
            Return "0.00"
        End Try
    End Function

End Class
