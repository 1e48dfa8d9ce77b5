' Shows the outstanding orders held in a parts record in a three-column table and returns the
' order reference and customer of the row the user picks. The constructor stores the supplied
' record under the name "PartsDetails", and the load handler, populateTable and both row handlers
' all read it from there. Fields 68, 69 and 70 hold order ref, quantity outstanding and customer,
' with one value per table row. A row click only records the choice, while a row selection records
' it and closes. DisplayRequired is set in the constructor, so a caller can read it before showing
' the form.
Imports PrideRel
Imports DorleVo

Public Class frmGoodsInCheckOrder
    Private _OrderNo As String

    Dim _DisplayRequired As Boolean = False
    Sub New(ByVal PartsDetails As DynamicArray, ByVal OrderNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("PartsDetails")
        dms.record("PartsDetails") = PartsDetails
        _OrderNo = OrderNo
        ' DisplayRequired becomes True only when field 68 at position 0,0 is non-empty; an empty
        ' value leaves it False.
        If Not dms.data("PartsDetails", 68, 0, 0) = "" Then
            _DisplayRequired = True
        End If
    End Sub
    Private Sub frmGoodsInCheckOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            populateTable()
        Catch ex As Exception
            WriteDiagnostics("frmGoodsInCheckOrder_frmGoodsInCheckOrder_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub populateTable()

        Dim intLoop As Integer

        Try
            With tblOrder
                .ClearTable()
                .Cols = 3

                .ColHeaderDesc(1) = "Order Ref"
                .ColWidth(1) = 100

                .ColHeaderDesc(2) = "Qty Outstanding"
                .ColWidth(2) = 100

                .ColHeaderDesc(3) = "Customer"
                .ColWidth(3) = 100

                ' The row count comes from field 68 alone, and fields 69 and 70 are read at the
                ' same position, so table row N maps to value N of each field, which the row
                ' handlers rely on when reading back by RowNo. An empty field 68 adds no rows.
                For intLoop = 1 To dms.Dcount("PartsDetails", 68, 0)
                    .AddRow(New String() {dms.data("PartsDetails", 68, intLoop, 0), dms.data("PartsDetails", 69, intLoop, 0), dms.data("PartsDetails", 70, intLoop, 0)}, False, False)
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("frmGoodsInCheckOrder_populateTable - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Closing here leaves OrderRef and CustomerRef at whatever the last row click set, or
            ' Nothing if no row was clicked.
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmGoodsInCheckOrder_btnOk_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private _SelectedOrderRef As String
    Private _CustomerRef As String


    Public ReadOnly Property OrderRef() As String
        Get
            Return _SelectedOrderRef
        End Get
    End Property

    Public ReadOnly Property CustomerRef() As String
        Get
            Return _CustomerRef
        End Get
    End Property

    Private Sub tblOrder_RowClick(ByVal RowNo As Integer) Handles tblOrder.RowClick
        Try
            _SelectedOrderRef = dms.data("PartsDetails", 68, RowNo, 0)
            _CustomerRef = dms.data("PartsDetails", 70, RowNo, 0)
        Catch ex As Exception
            WriteDiagnostics("frmGoodsInCheckOrder_tblOrder_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblOrder_RowSelected(ByVal RowNo As Integer) Handles tblOrder.RowSelected
        Try
            ' The same reads as in RowClick are made before Close, so the chosen values are
            ' already stored when the form ends.
            _SelectedOrderRef = dms.data("PartsDetails", 68, RowNo, 0)
            _CustomerRef = dms.data("PartsDetails", 70, RowNo, 0)
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmGoodsInCheckOrder_tblOrder_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property DisplayRequired() As Boolean
        Get
            Return _DisplayRequired
        End Get
    End Property

End Class
