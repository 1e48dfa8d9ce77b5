''' <summary>
''' Lets the user pick a salesman from a report of staff managed by the given sales manager in the
''' user's branch. The constructor preselects the current salesman, and on load a scratch record
''' carrying manager and branch feeds the report call. A single click only stores the row's value
''' and enables OK, OK commits it, selecting a row commits at once, and Cancel empties the result;
''' callers read Salesman after the form closes.
''' </summary>
Public Class frmChooseSalesman

    Private _Salesman As String
    ''' <summary>
    ''' Holds the last clicked row's value until OK copies it into _Salesman.
    ''' </summary>
    Private _ClickedSalesman As String

    Public Sub New(ByVal SalesManager As String, ByVal CurrentSalesMan As String)
        InitializeComponent()

        _SalesManager = SalesManager

        ' Closing without a choice therefore returns the current salesman unchanged.
        Me.Salesman = CurrentSalesMan
    End Sub

#Region "Class Properties"

    Public Property Salesman() As String
        Get
            Return _Salesman
        End Get
        Set(ByVal Value As String)
            _Salesman = Value
        End Set
    End Property

#End Region

    Private _SalesManager As String
    Private Async Sub frmChooseSalesman_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Field 1 of the tmp record is the manager and field 2 the user's branch; get_record
            ' passes it as the report's parameters.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _SalesManager)
            dms.set_data("tmp", 2, 0, 0, dmsuser.BranchNo)

            Await DmsReport1.PopulateCallAsync("WIN.STAFF.MANAGED.STAFF", dms.get_record("tmp"), False)

        Catch ex As Exception
            ' Errors are only logged, so the form still opens.
            WriteDiagnostics("JalriTo.frmChooseSalesman.frmChooseSalesman_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked

        Try
            ' Column 0 of the row holds the value handed back as Salesman.
            _ClickedSalesman = DmsReport1.get_Item(rowno, 0)
            btnOk.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmChooseSalesman.DmsReport1_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

        Try
            ' Selecting a row commits immediately, without needing OK.
            _Salesman = DmsReport1.get_Item(RowNo, 0)

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmChooseSalesman.DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Try
            _Salesman = _ClickedSalesman
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmChooseSalesman.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancelled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelled.Click

        Try
            ' An empty string tells the caller no salesman was chosen.
            _Salesman = ""
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmChooseSalesman.btnCancelled_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
