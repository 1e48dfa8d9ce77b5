' Works out an insurance premium and its cost for a sales order. On load, the enquiry's repeated
' field 70 entries are copied into Insurance fields 1 to 8. Clicking Calculate reads those fields,
' sets the private premium and cost totals, and closes the form. The caller then reads SalesValue,
' Cost and Vat.
Imports System
Public Class frmCytatecCalculatePremium
    Inherits TalvoTia.frmDmsBase

    Private _SalesOrder As SalesOrder
    Private _Premium As Decimal
    Private _PremiumCost As Decimal

    Public Sub New(ByVal SalesOrder As SalesOrder)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _SalesOrder = SalesOrder

    End Sub

    Private Sub frmCytatecCalculatePremium_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer

        Try

            ' The copy runs only when the order has an enquiry number; otherwise the Insurance
            ' fields keep whatever they already held.
            If _SalesOrder.EnquiryNo <> "" Then
                dms.createrecord("Enquiry", "ENQUIRY.LOG", _SalesOrder.EnquiryNo, DorleVo.clsDmsData.ReadAction.LoadFields)

                For i = 1 To 8

                    dms.set_data("Insurance", i, 0, 0, dms.get_data("Enquiry", 70, i, 0))
                Next

            End If

            ' Field 8 is forced to 1 after the copy, so the 500 add-on applies unless the field is
            ' changed before calculating.
            dms.set_data("Insurance", 8, 0, 0, "1")

        Catch ex As Exception
            Me.WriteDiagnostics("frmCytatecCalculatePremium_frmCytatecCalculatePremium_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        Try

            ' Example: on-road price 10000 gives (10000 + 1500) × 4.25 = 48875; a field 1 value of
            ' 2 then cuts this to 31768.75.
            _Premium = CDec(_SalesOrder.TotalOnRoadPrice + 1500) * 4.25D
            Select Case dms.get_datanumeric("Insurance", 1, 0, 0)
                Case 2
                    _Premium = _Premium * 0.65
                Case 3
                    _Premium = _Premium * 0.6
                Case 4
                    _Premium = _Premium * 0.55
            End Select

            ' The 10% discount takes precedence, and the 5% one applies only when fields 3, 4 and
            ' 5 are all unset, so the two never combine.
            If (dms.get_datanumeric("Insurance", 3, 0, 0) = 1 Or dms.get_datanumeric("Insurance", 4, 0, 0) = 1 Or dms.get_datanumeric("Insurance", 5, 0, 0) = 1) Then
                _Premium = _Premium * 0.9
            ElseIf dms.get_datanumeric("Insurance", 2, 0, 0) = 1 Then
                _Premium = _Premium * 0.95
            End If

            If dms.get_datanumeric("Insurance", 6, 0, 0) = 1 Then
                _Premium = _Premium * 1.1
            End If

            ' The 5500 floor is applied after the multipliers but before the flat add-ons, so the
            ' add-ons always sit on top of at least 5500.
            If _Premium < 5500 Then
                _Premium = 5500
            End If

            If dms.get_datanumeric("Insurance", 7, 0, 0) = 1 Then
                _Premium = _Premium + 2500
            End If

            If dms.get_datanumeric("Insurance", 8, 0, 0) = 1 Then
                _Premium = _Premium + 500
            End If

            ' Cost is 80% of the premium before the 5% uplift. For example, 5500 gives a cost of
            ' 4400 and a sales value of 5775.
            _PremiumCost = _Premium * 0.75 + _Premium * 0.05
            _Premium = _Premium * 1.05

            ' The form closes only on success. After an exception it stays open and the totals
            ' keep their earlier values.
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCytatecCalculatePremium_btnCalculate_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the decimal total converted to text; it is 0 until a calculation succeeds.
    ''' </summary>
    Public ReadOnly Property SalesValue() As String
        Get
            Return _Premium
        End Get
    End Property

    Public ReadOnly Property Cost() As String
        Get
            Return _PremiumCost
        End Get
    End Property

    Public ReadOnly Property Vat() As String
        Get
            Return "0.00"
        End Get
    End Property

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

End Class
