' Provides a dialog for pricing a part three ways: by discount percentage (PartDiscount field 1),
' by net price (field 2) or by the price after the field-6 percentage is added (field 3). Editing
' any one of these recalculates the other two from the PartDetail record passed to the
' constructor. The shared _NoEvents flag stops handlers from recalculating while another is
' writing. Every recalculation ends in CheckDiscount, which resets to no discount if the net price
' drops below PartDetail field 16. Callers read the outcome through SalePrice and SalePriceIncVat.
Imports DevExpress.XtraEditors
Imports DorleVo.clsDmsData


Public Class frmPartDiscount
    Inherits TalvoTia.frmDmsBase

    Dim _Epos As Boolean = False

    Public Sub New(ByVal PartDetail As PrideRel.DynamicArray, ByVal Epos As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Seeds the form's records: PartDetail holds the caller's part values, and PartDiscount
        ' starts at zero discount with the net price equal to PartDetail field 4.
        dms.CreateRecordOnly("PartDetail")
        dms.record("PartDetail") = PartDetail
        _Epos = Epos
        dms.CreateRecordOnly("PartDiscount")
        dms.data("PartDiscount", 1) = "0"
        If Epos Then
            dms.datanumeric("PartDiscount", 2) = dms.data("PartDetail", 4)
        Else
            dms.datanumeric("PartDiscount", 2) = dms.data("PartDetail", 4)
        End If
        ' Adds the field-6 percentage to the net price, e.g. net 100 with field 6 at 20 gives 100
        ' * 120 / 100 = 120.
        dms.datanumeric("PartDiscount", 3) = dms.datanumeric("PartDiscount", 2) * (100 + dms.data("PartDetail", 6)) / 100

    End Sub

    Private Sub txtDiscount_DmsUpdated() Handles txtDiscount.DmsUpdated
        CalcDiscount()
    End Sub

    ''' <summary>
    ''' Set while a handler writes fields, so any handler that checks it first exits instead of
    ''' recalculating mid-update.
    ''' </summary>
    Private _NoEvents As Boolean = False
    Private Sub CalcDiscount()
        If _NoEvents Then Exit Sub
        _NoEvents = True
        Try
            ' PartDiscount field 4 selects which PartDetail price the discount applies to. For
            ' example, base 50 with 10 gives 45, but case 5 adds instead, giving 55. If no case
            ' matches, field 2 keeps its value and only field 3 is recomputed.
            Select Case dms.datanumeric("PartDiscount", 4)
                Case "1"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 4) * (100 - dms.datanumeric("PartDiscount", 1)) / 100
                Case "2"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 12) * (100 - dms.datanumeric("PartDiscount", 1)) / 100
                Case "3"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 13) * (100 - dms.datanumeric("PartDiscount", 1)) / 100
                Case "4"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 14) * (100 - dms.datanumeric("PartDiscount", 1)) / 100
                Case "5"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 15) * (100 + dms.datanumeric("PartDiscount", 1)) / 100
                Case "6"
                    dms.datanumeric("PartDiscount", 2) = dms.datanumeric("PartDetail", 35) * (100 - dms.datanumeric("PartDiscount", 1)) / 100
            End Select
            dms.datanumeric("PartDiscount", 3) = (dms.datanumeric("PartDiscount", 2) * (100 + dms.data("PartDetail", 6)) / 100)
        Catch ex As Exception
            WriteDiagnostics("frmPartDiscount_CalcDiscount - Error: " & ex.Message)
            dms.data("PartDiscount", 2) = dms.data("PartDetail", 4)
            dms.datanumeric("PartDiscount", 3) = dms.datanumeric("PartDetail", 4) * (100 + dms.data("PartDetail", 6)) / 100
            dms.data("PartDiscount", 1) = "0"
        End Try
        ' Only CalcDiscount refreshes the bound controls after writing.
        dms.RefreshControls()
        _NoEvents = False
        ' Runs after the guard is cleared; CheckDiscount sets its own guard around its reset.
        CheckDiscount()
    End Sub

    Private Sub txtSalePrice_DmsUpdated() Handles txtSalePrice.DmsUpdated
        If _NoEvents Then Exit Sub
        _NoEvents = True
        Try
            ' Derives the discount from the entered net price, e.g. field 4 at 80 and net 60 gives
            ' (80 - 60) / 80 * 100 = 25.
            dms.datanumeric("PartDiscount", 1) = (((dms.datanumeric("PartDetail", 4) - dms.datanumeric("PartDiscount", 2)) / dms.datanumeric("PartDetail", 4)) * 100)
            dms.datanumeric("PartDiscount", 3) = (dms.datanumeric("PartDiscount", 2) * (100 + dms.data("PartDetail", 6)) / 100)
        Catch ex As Exception
            WriteDiagnostics("frmPartDiscount_txtSalePrice_DmsUpdated - Error: " & ex.Message)
            dms.data("PartDiscount", 2) = dms.data("PartDetail", 4)
            dms.datanumeric("PartDiscount", 3) = dms.datanumeric("PartDetail", 4) * (100 + dms.data("PartDetail", 6)) / 100
            dms.data("PartDiscount", 1) = "0"
        End Try
        _NoEvents = False
        CheckDiscount()
    End Sub

    Private Sub txtVatIncSalePrice_DmsUpdated() Handles txtVatIncSalePrice.DmsUpdated
        If _NoEvents Then Exit Sub
        _NoEvents = True
        Try
            ' Reverses the percentage markup, e.g. 120 * 100 / (100 + 20) = 100, then derives the
            ' discount from that net price.
            dms.datanumeric("PartDiscount", 2) = (dms.datanumeric("PartDiscount", 3) * 100) / (100 + dms.data("PartDetail", 6))
            dms.datanumeric("PartDiscount", 1) = (((dms.datanumeric("PartDetail", 4) - dms.datanumeric("PartDiscount", 2)) / dms.datanumeric("PartDetail", 4)) * 100)
        Catch ex As Exception
            WriteDiagnostics("frmPartDiscount_txtVatIncSalePrice_DmsUpdated - Error: " & ex.Message)
            dms.data("PartDiscount", 2) = dms.data("PartDetail", 4)
            dms.datanumeric("PartDiscount", 3) = dms.datanumeric("PartDetail", 4) * (100 + dms.data("PartDetail", 6)) / 100
            dms.data("PartDiscount", 1) = "0"
        End Try
        _NoEvents = False
        CheckDiscount()
    End Sub

    ''' <summary>
    ''' Reads the net price through datamr2; it is meaningful after the dialog has closed.
    ''' </summary>
    Public ReadOnly Property SalePrice() As String
        Get
            Return dms.datamr2("PartDiscount", 2)
        End Get
    End Property

    Public ReadOnly Property SalePriceIncVat() As String
        Get
            Return dms.datamr2("PartDiscount", 3)
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub CheckDiscount()
        Try
            ' Any net price under PartDetail field 16 is rejected with a message, and the form
            ' falls back to the field-4 price with zero discount.
            If dms.datanumeric("PartDiscount", 2) < dms.datanumeric("PartDetail", 16) Then
                DmsMsgbox("Maximum Discount Exceeded!", MsgBoxStyle.Exclamation, "Price Entry")
                _NoEvents = True
                dms.data("PartDiscount", 2) = dms.data("PartDetail", 4)
                dms.datanumeric("PartDiscount", 3) = dms.datanumeric("PartDetail", 4) * (100 + dms.data("PartDetail", 6)) / 100
                dms.data("PartDiscount", 1) = "0"
                _NoEvents = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartDiscount_CheckDiscount - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Changing the lookup selection re-runs the discount against the newly chosen base price.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        CalcDiscount()
    End Sub

    Private Sub frmPartDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The cost label is only set when PartDetail field 42 is non-empty; otherwise it keeps
            ' its designer text.
            If dms.data("PartDetail", 42) <> "" Then
                lblLastCost.Text = "Actual Cost : " & dms.datamr2("PartDetail", 42)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartDiscount_frmPartDiscount_Load - Error: " & ex.Message)
        End Try
    End Sub
End Class
