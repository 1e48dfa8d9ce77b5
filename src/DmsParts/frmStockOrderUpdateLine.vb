''' <summary>
''' Holds one stock order line's part number, quantity and note in the "Update" record, and fetches
''' the part's detail into "PartDetail" by calling WIN.PARTS.GET.DETAIL when the form is built. The
''' Qty and Note properties read back from that record, so callers can use them after the form
''' closes.
''' </summary>
Public Class frmStockOrderUpdateLine

    Public Sub New(ByVal PartNo As String, ByVal Qty As String, ByVal Note As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Update")
        dms.Data("Update", 1) = PartNo
        dms.DataNumeric("Update", 2) = Qty
        dms.Data("Update", 3) = Note

        'get the deatil of the part..
        dms.CreateRecordOnly("PartDetail")
        dms.CreateRecordOnly("tmp")

        dms.Data("tmp", 1) = PartNo
        dms.Data("tmp", 2) = dmsuser.BranchNo
        dms.Data("tmp", 3) = "1"
        ' The "tmp" record supplies the part number and the user's branch as the call's arguments.
        dms.Record("PartDetail") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.Record("tmp"))

    End Sub

    Private Sub frmStockOrderUpdateLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' The update button only closes the form; it does not change the "Update" record.
        Me.Close()

    End Sub

    ReadOnly Property Qty() As String
        Get
            Return dms.Data("Update", 2)
        End Get
    End Property

    ReadOnly Property Note() As String
        Get
            Return dms.Data("Update", 3)
        End Get
    End Property
End Class
