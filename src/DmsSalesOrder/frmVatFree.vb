' A dialog that holds a vehicle record and a sales order record in named dms slots and, on OK,
' adjusts the order's VAT fields. If order field 123 is "1" or "3", it zeroes those fields.
' Otherwise it clears field 43 and recomputes each line's VAT through the default VatRate
' property. That property loads the Vat parameter record on first use.
Imports PrideRel
Imports DorleVo
Imports TalvoTia
Imports Plugins.Customer
Imports Plugins.Master
Imports Plugins.Vehicle

Partial Public Class frmVatFree
    Inherits TalvoTia.frmDmsBase

    Private _SalesOrder As SalesOrder

    Public Sub New(Vehicle As DynamicArray, SalesOrder As DynamicArray,
                   SalesOrderObject As SalesOrder)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record slots are created and filled here so that the OK handler and VatRate can read
        ' them by name.
        dms.CreateRecordOnly("Vehicle")
        dms.record("Vehicle") = Vehicle

        dms.CreateRecordOnly("SalesOrder")
        dms.record("SalesOrder") = SalesOrder

        _SalesOrder = SalesOrderObject
    End Sub

    Private Sub frmVatFree_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Try
            If dms.data("SalesOrder", 123, 1, 0) = "1" Or dms.data("SalesOrder", 123, 1, 0) = "3" Then 'Vat Free or Export

                'All set to zero
                dms.data("SalesOrder", 43, 1, 0) = "0"
                dms.data("SalesOrder", 43, 2, 0) = "0"
                ' Values 3 up to the count of field 5 plus 2 in field 43 are zeroed, past the two
                ' set above.
                For Y As Integer = 1 To dms.Dcount("SalesOrder", 5, 0)
                    dms.datanumeric("SalesOrder", 43, 2 + Y, 0) = 0
                Next

                For LineY As Integer = 1 To dms.Dcount("SalesOrder", 7, 0)
                    ' Each line number from field 7 marks value LineY+1 of field 14, and that
                    ' line's VAT in field 9 becomes zero.
                    dms.datanumeric("SalesOrder", 14, LineY + 1, 0) = "1"
                    dms.data("SalesOrder", 9, LineY, 0) = "0"
                Next

            Else
                'Undo what we have done
                dms.data("SalesOrder", 43, 0, 0) = ""
                'line 1 = line 0
                dms.data("SalesOrder", 14, 0, 0) = dms.data("SalesOrder", 14, 1, 0)

                'recaculate vat
                For LineY As Integer = 1 To dms.Dcount("SalesOrder", 7, 0)
                    ' Me(...) calls VatRate with the line's rate code from field 41. Example:
                    ' amount 12000 and rate 2000 give 12000/100*2000/10000 = 24.
                    dms.datamr2("SalesOrder", 9, LineY, 0) =
                        (((dms.datanumeric("SalesOrder", 8, LineY, 0) / 100) * Me(dms.data("SalesOrder", 41,
                                                                                    LineY, 0))) / 10000)
                Next
            End If
        Catch ex As Exception

            WriteDiagnostics("frmVatFree_btnOk_Click - Error: " & ex.Message, Nothing)

        End Try

        ' Close runs even after a logged exception.
        Me.Close()

    End Sub

    ReadOnly Property VehicleRecord As DynamicArray
        Get
            Return dms.record("Vehicle")
        End Get
    End Property

    ReadOnly Property SalesOrderRecord As DynamicArray
        Get
            Return dms.record("SalesOrder")
        End Get
    End Property

    Friend Default ReadOnly Property VatRate([Rate] As String) As Decimal
        Get
            ' This checks the vehicle's field 32, not the order's field 123.
            If dms.data("Vehicle", 32, 1, 0) = "1" Or dms.data("Vehicle", 32, 1, 0) = "3" Then 'Vat Free or Export
                Return CDec("0.00")
            Else

                If dms.RecordExists("Vat") = False Then
                    ' The company-specific rates are tried first, then the general record if field
                    ' 1 comes back empty.
                    dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & dmsuser.CompanyNo, clsDmsData.ReadAction.Read)
                    If dms.data("Vat", 1, 0, 0) = "" Then
                        dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.Read)
                    End If
                End If

                If [Rate] = "0" Or (IsNumeric([Rate]) = False) Then

                    Return CDec("0.00")
                Else
                    Return CDec(dms.data("Vat", 2, CInt([Rate]), 0)) * 10000 'store data as a numeric, then just move decimal point to open
                End If
            End If

        End Get
    End Property

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged

    End Sub
End Class
