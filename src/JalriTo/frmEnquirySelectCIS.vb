''' <summary>
''' Dialog that lists saved CIS entries for one enquiry and lets the user choose one, create new, or
''' cancel. Choosing a row stores the first column in cisNO and closes with OK. Create also closes
''' with OK but leaves cisNO unset, so the caller tells the two apart by whether cisNO has a value.
''' </summary>
Public Class frmEnquirySelectCIS
#Region " Windows Form Designer generated code "

    Public Sub New(ByVal enqNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Call LoadSavedCISs(enqNo)
    End Sub

#End Region
    Private _cisNO As String
    Public Property cisNO() As String
        Get
            Return _cisNO
        End Get
        Set(ByVal Value As String)
            _cisNO = Value
        End Set
    End Property

    Private Sub rptSelectCIS_RowSelected(ByVal rowNo As Integer) Handles rptSelectCIS.RowSelected
        cisNO = Me.rptSelectCIS(rowNo, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Async Sub LoadSavedCISs(ByVal enqNo)
        dms.CreateRecordOnly("lsCIS")
        ' The enquiry number goes in field (1,0,0) of the lsCIS record, which is passed with the
        ' call name to fill the grid.
        dms.data("lsCIS", 1, 0, 0) = CStr(enqNo)
        Await rptSelectCIS.PopulateCallAsync("WIN.ENQUIRY.LOAD.SAVED.CIS", dms.record("lsCIS"), False)
    End Sub

End Class
