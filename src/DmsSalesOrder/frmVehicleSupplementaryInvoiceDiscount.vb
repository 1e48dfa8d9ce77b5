' A modal dialog that edits one discount line, held as a single "DiscountRecord" with description,
' net sale price, VAT, a VAT rate and a gross total. The constructor seeds the record from
' strings, and the two update handlers recompute the dependent amounts so that net plus VAT equals
' the gross total. OK and Delete close the dialog with OK or Cancel, and the caller then reads
' SalePrice and Vat.
Imports DorleVo.DmsNavigatorException
Public Class frmVehicleSupplementaryInvoiceDiscount
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal Description As String, ByVal SalePrice As String, ByVal Vat As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.


        dms.CreateRecordOnly("DiscountRecord")
        dms.data("DiscountRecord", 1, 0, 0) = Description
        dms.datamr2("DiscountRecord", 2, 0, 0) = SalePrice
        dms.datamr2("DiscountRecord", 3, 0, 0) = Vat
        ' Field 4 is VAT divided by sale price, e.g. "20" and "100" give "0.2"; CDbl throws on
        ' non-numeric input.
        dms.datamr2("DiscountRecord", 4, 0, 0) = CStr(CDbl(Vat) / CDbl(SalePrice))
        ' Field 5 is the gross total, e.g. 100 + 20 = 120.
        dms.datanumeric("DiscountRecord", 5, 0, 0) = dms.datanumeric("DiscountRecord", 2, 0, 0) + dms.datanumeric("DiscountRecord", 3, 0, 0)


    End Sub

    Private Sub frmVehicleSupplementaryInvoiceDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoiceDiscount_btnOk_Click" & " - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Delete reports Cancel, so the caller can tell it apart from OK.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#Region "Properties"

    ''' <summary>
    ''' Read after the dialog closes, so the value reflects any recalculation.
    ''' </summary>
    Public ReadOnly Property SalePrice() As String
        Get
            Return dms.datamr2("DiscountRecord", 2, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Vat() As String
        Get
            Return dms.datamr2("DiscountRecord", 3, 0, 0)
        End Get
    End Property

#End Region

#Region "Control Event Code"

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try

            ' Forward calculation: VAT = net × rate / 100, rounded by CLng; e.g. net 1000 at rate
            ' 20 gives 200, then a total of 1200.
            dms.datanumeric("DiscountRecord", 3, 0, 0) = CLng(dms.datanumeric("DiscountRecord", 2, 0, 0) * dms.datanumeric("DiscountRecord", 4, 0, 0) / 100)
            dms.datanumeric("DiscountRecord", 5, 0, 0) = dms.datanumeric("DiscountRecord", 2, 0, 0) + dms.datanumeric("DiscountRecord", 3, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoiceDiscount_DmsTextBox2_DmsUpdated" & " - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        Try
            ' Reverse calculation from the gross total: VAT = total × rate / (rate + 100); e.g.
            ' 1200 × 20 / 120 = 200, leaving a net of 1000.
            dms.datanumeric("DiscountRecord", 3, 0, 0) = CLng((dms.datanumeric("DiscountRecord", 5, 0, 0) * dms.datanumeric("DiscountRecord", 4, 0, 0)) / (dms.datanumeric("DiscountRecord", 4, 0, 0) + 100))
            dms.datanumeric("DiscountRecord", 2, 0, 0) = dms.datanumeric("DiscountRecord", 5, 0, 0) - dms.datanumeric("DiscountRecord", 3, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("frmVehicleSupplementaryInvoiceDiscount_DmsTextBox4_DmsUpdated" & " - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

End Class
