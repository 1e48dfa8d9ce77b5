''' <summary>
''' Shows the parts on one goods-in record so a user can accept lines for a purchase invoice, and
''' returns the results through read-only properties. On load, the goods-in number goes into a "tmp"
''' record that two server programs use: one fills the "Header" record and the other fills the
''' product grid. Selecting a row or pressing select-all copies the outstanding quantity and price
''' into the invoiced columns and marks the line accepted, unless the form is view-only. The list
''' properties build strings with one SVM-separated value per grid row in the same order, so the
''' values at the same position describe the same line. A row click stores the clicked row for the
''' line-note button.
''' </summary>
Public Class frmPurchaseLedgerCyroniaAllocateParts
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Goods-in key used by the header and detail loads, the goods-in document lookup and each
    ''' line-note save.
    ''' </summary>
    Private _GoodsInNo As String


    Public Sub New(GoodsInNo As String, ViewOnly As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _GoodsInNo = GoodsInNo
        ' Goes through the property rather than the field so the button visibility is applied at
        ' once; this works only because InitializeComponent has already created the buttons.
        Me.ViewOnly = ViewOnly
    End Sub

    Private Sub frmPurchaseLedgerCyroniaAllocateParts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' Field 1 of "tmp" carries the goods-in number, and both the header call and the
            ' detail call read it.
            dms.CreateRecordOnly("Header")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _GoodsInNo
            dms.record("Header") = dms.CallProg("WIN.PL.INV.CYRONIA.HEADER", dms.record("tmp"))
            rptProductList.PopulateCallAsync("WIN.PL.INV.CYRONIA.DETAIL", dms.record("tmp"), False)
        Catch ex As System.Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts_Load() - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' Defaults to False, so the select-all and cancel buttons stay visible unless the constructor
    ''' is passed True.
    ''' </summary>
    Dim _ViewOnly As Boolean = False

    Public Property ViewOnly() As Boolean
        Get
            Return _ViewOnly
        End Get
        Set(value As Boolean)
            _ViewOnly = value

            Try
                If value = True Then
                    Me.btnSelectAll.Visible = False
                    Me.btnCancel.Visible = False
                Else
                    Me.btnSelectAll.Visible = True
                    Me.btnCancel.Visible = True
                End If
            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.ViewOnly() - Error: " & ex.Message, Nothing)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Accepted rows add outstanding price times quantity outstanding, and other rows add their
    ''' Line Inv Total. For example, an accepted row at 2.50 × 4 plus an unaccepted row with a total
    ''' of 7.25 gives 17.25. The Decimal is turned into a String on return, and a row whose values
    ''' fail to convert adds nothing.
    ''' </summary>
    Public ReadOnly Property CyroniaValue As String
        Get
            Dim CyroniaTotal As Decimal = 0
            Try
                For i As Integer = 0 To rptProductList.Splits(0).Rows.Count - 1
                    If rptProductList(i, "Accept Line?").ToString = "True" Then
                        Try
                            ' CInt rounds a fractional quantity before it is multiplied.
                            CyroniaTotal += CDec(rptProductList(i, "Outstanding Price").ToString) * CInt(rptProductList(i, "Qty Outstanding").ToString)
                        Catch
                        End Try

                    Else
                        Try
                            CyroniaTotal += CDec(rptProductList(i, "Line Inv Total").ToString)
                        Catch
                        End Try
                    End If

                Next
            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.CyroniaValue() - Error: " & ex.Message, Nothing)
            End Try
            Return CyroniaTotal
        End Get
    End Property
    ''' <summary>
    ''' Joins Qty Invoiced for every row with SVM separators and adds none after the last row. A row
    ''' that fails to read still leaves an empty slot, so later rows keep their positions.
    ''' </summary>
    Public ReadOnly Property InvQtyList As String
        Get
            Dim ReturnValue As String = String.Empty
            Try
                Dim LastRow As Integer = rptProductList.Splits(0).Rows.Count - 1
                For i As Integer = 0 To LastRow
                    Try
                        ReturnValue &= rptProductList(i, "Qty Invoiced").ToString
                    Catch
                    End Try

                    If i <> LastRow Then ReturnValue &= DorleVo.clsDmsData.SVM
                Next
            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.InvQtyList() - Error: " & ex.Message, Nothing)
            End Try
            Return ReturnValue
        End Get
    End Property
    ''' <summary>
    ''' Each invoiced price is multiplied by 100 before it is joined. A price that is empty or not
    ''' numeric fails CDec and leaves an empty slot in its place.
    ''' </summary>
    Public ReadOnly Property InvPriceList As String
        Get
            Dim ReturnValue As String = String.Empty
            Try
                Dim LastRow As Integer = rptProductList.Splits(0).Rows.Count - 1
                For i As Integer = 0 To LastRow
                    Try
                        ReturnValue &= CDec(rptProductList(i, "Price Invoiced").ToString) * 100
                    Catch
                    End Try

                    If i <> LastRow Then ReturnValue &= DorleVo.clsDmsData.SVM
                Next
            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.InvPriceList() - Error: " & ex.Message, Nothing)
            End Try
            Return ReturnValue
        End Get
    End Property
    ''' <summary>
    ''' Gives "1" or "0" for each row, lined up with InvQtyList and InvPriceList.
    ''' </summary>
    Public ReadOnly Property LineAcceptedList As String
        Get
            Dim ReturnValue As String = String.Empty
            Try
                Dim LastRow As Integer = rptProductList.Splits(0).Rows.Count - 1
                For i As Integer = 0 To LastRow
                    If rptProductList(i, "Accept Line?").ToString = "True" Then
                        ReturnValue &= "1"
                    Else
                        ReturnValue &= "0"
                    End If
                    If i <> LastRow Then ReturnValue &= DorleVo.clsDmsData.SVM
                Next
            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.LineAcceoptedList() - Error: " & ex.Message, Nothing)
            End Try
            Return ReturnValue
        End Get
    End Property
    ''' <summary>
    ''' Set by RowClicked and read by btnAddLineNote_Click to find the grid row and its bookmark.
    ''' </summary>
    Private _CurrentRow As Integer
    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub rptProductList_RowSelected(RowNo As Integer) Handles rptProductList.RowSelected
        If Not ViewOnly Then


            Try

                ' Auto-fills a line only when no invoiced quantity has been entered and Accepted
                ' is "0", so a line the user has already edited is left alone. For example, 3
                ' outstanding at 4.20 gives a Line Inv Total of 12.60.
                If rptProductList(RowNo, "Qty Invoiced").ToString = "" And rptProductList(RowNo, "Accepted").ToString = "0" Then
                    rptProductList(RowNo, "Qty Invoiced") = rptProductList(RowNo, "Qty Outstanding")
                    rptProductList(RowNo, "Price Invoiced") = rptProductList(RowNo, "Outstanding Price")
                    rptProductList(RowNo, "Line Inv Total") = CInt(rptProductList(RowNo, "Qty Outstanding").ToString) * CDec(rptProductList(RowNo, "Outstanding Price").ToString)
                    rptProductList(RowNo, "Accept Line?") = "True"
                    ' Recalculates the grid totals after one line has changed.
                    rptProductList.CalcTots()
                End If

            Catch ex As System.Exception
                WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.rptProductList_RowSelected() - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
    Private Sub rptProductList_RowClicked(rowno As Integer) Handles rptProductList.RowClicked

        Try
            _CurrentRow = rowno
            btnAddLineNote.Enabled = True
        Catch ex As System.Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.rtpProductList_RowClicked() - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' Accept and Cancel both just close the form, and the caller then reads the result properties.
    ''' </summary>
    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click, btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike a single row selection, this overwrites every row whatever its existing values or
    ''' Accepted flag. If any row fails to convert, the loop stops and CalcTots is skipped.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click

        Try


            For i As Integer = 0 To rptProductList.Splits(0).Rows.Count - 1
                rptProductList(i, "Qty Invoiced") = rptProductList(i, "Qty Outstanding")
                rptProductList(i, "Price Invoiced") = rptProductList(i, "Outstanding Price")
                ' Uses Price Invoiced, which was copied from Outstanding Price just above, so the
                ' result matches the single-row case.
                rptProductList(i, "Line Inv Total") = CInt(rptProductList(i, "Qty Outstanding").ToString) * CDec(rptProductList(i, "Price Invoiced").ToString)
                rptProductList(i, "Accept Line?") = "True"
            Next
            rptProductList.CalcTots()

        Catch ex As System.Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.btnSelectAll_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnCopyGiNote_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyGiNote.Click

        Try

            Dim DeliveryNote As New DmsObjects.Functions
            ' Opens the goods-in document for this record under the current user's branch number.
            DeliveryNote.GetDocument("GOODSIN", _GoodsInNo, True, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo), False, 5, 1, True)

        Catch ex As System.Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.btnCopyGiNote_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnAddLineNote_Click(sender As System.Object, e As System.EventArgs) Handles btnAddLineNote.Click

        Try
            ' The line's current note is offered as the default text.
            Dim Note As String = dms.InputBox("Note", "Line Note", rptProductList.Item(_CurrentRow, "Notes"))

            ' Recreates "tmp", so the values used during load are replaced by the three note
            ' fields.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _GoodsInNo
            ' The row bookmark tells the note program which goods-in line the note belongs to.
            dms.data("tmp", 2, 0, 0) = CStr(rptProductList.RowBookmark(_CurrentRow))
            dms.data("tmp", 3, 0, 0) = Note
            ' The grid cell is updated before the note program is called.
            rptProductList.Item(_CurrentRow, "Notes") = Note
            dms.CallProg("WIN.PL.GOODS.IN.NOTE", dms.record("tmp"))
        Catch ex As System.Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaAllocateParts.btnAddLineNote_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
