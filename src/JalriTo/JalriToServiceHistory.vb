''' <summary>
''' Lists a customer's service history for one registration, reloading when either value is set, on
''' load, or on request. Selecting a row opens its column 8 in a browser when that column is filled,
''' and otherwise fetches the invoice keyed by column 0.
''' </summary>
Public Class JalriToServiceHistory : Inherits DorleVo.DmsReport
    Private _customerId As String = ""
    Public Property CustomerId() As String
        Get
            Return _customerId
        End Get
        Set(ByVal value As String)
            _customerId = value

            ' Each setter reloads at once, so setting CustomerId while RegNo is still empty clears
            ' the report until RegNo is set.
            Populate()
        End Set
    End Property

    Private _regNo As String = ""
    Public Property RegNo() As String
        Get
            Return _regNo
        End Get
        Set(ByVal value As String)
            _regNo = value

            Populate()
        End Set
    End Property

    Public Sub RePopulateServiceHistory()
        Populate()
    End Sub

    Private Sub DmsServiceHistory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub

    Private Sub DmsServiceHistory_RowSelected(ByVal RowNo As Integer) Handles Me.RowSelected
        If Item(RowNo, 8) <> "" Then
            DmsDataControl.DisplayWebBrowser(Item(RowNo, 8))
        Else
            Dim ds As New DmsObjects.User(False)
            Dim f As New DmsObjects.Functions
            f.GetDocument("INVOICE", Item(RowNo, 0), True, CStr(ds.BranchNo))
        End If
    End Sub

    Private Async Sub Populate()
        ' Without a customer id or data control the current rows are left as they are.
        If _customerId = String.Empty Or IsNothing(DmsDataControl) Then Exit Sub

        If _regNo = String.Empty Then
            ClearReport()
        Else
            ' Fields 1 and 2 of the temporary record carry the customer id and registration to the
            ' server call.
            DmsDataControl.CreateRecordOnly("tmpServHist")
            DmsDataControl.Data("tmpServHist", 1) = _customerId
            DmsDataControl.Data("tmpServHist", 2) = _regNo
            Await PopulateCallAsync("WIN.GET.SERVICE.HISTORY", DmsDataControl.Record("tmpServHist"))
        End If
    End Sub
End Class
