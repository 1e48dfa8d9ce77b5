''' <summary>
''' Shows the orders for one part number, which are loaded when the form opens.
''' </summary>
Public Class frmPartsViewOrders
    Private _PartNo As String

    Public Sub New(ByVal PartNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _PartNo = PartNo
    End Sub

    Private Sub frmPartsViewOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "View Orders for " & _PartNo
            ' The tmp record carries the request arguments: field 1 holds the part number given to
            ' the constructor, and field 2 holds the current user's branch.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _PartNo
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            ' The list is filled by an asynchronous call, so its rows may arrive after Load has
            ' returned.
            Me.DmsReport1.PopulateCallAsync("WIN.PARTS.LIST.ORDERS", dms.record("tmp"), False)
        Catch ex As System.Exception
            WriteDiagnostics("frmPartsViewOrders_frmPartsViewOrders_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

    End Sub
End Class
