''' <summary>
''' Lets the user pick a salesman from the staff managed by the given sales manager. On load, the
''' manager goes into field 1 of a new dms "tmp" record, which is passed to the
''' WIN.STAFF.MANAGED.STAFF report call to fill the grid. Selecting a row stores that row's column 0
''' in Salesman and closes the form.
''' </summary>
Public Class frmChooseSalesman

#Region " Constructor "

    Public Sub New(ByVal SalesManager As String, ByVal CurrentSalesMan As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _SalesManager = SalesManager
        ' Presetting means closing with OK, without selecting a row, returns the current salesman
        ' unchanged.
        Me.Salesman = CurrentSalesMan

    End Sub

#End Region

#Region " Class Variables "

    Private _SalesManager As String
    Private _Salesman As String

#End Region


    Public Property Salesman() As String
        Get
            Return _Salesman
        End Get
        Set(ByVal Value As String)
            _Salesman = Value
        End Set
    End Property

    Private Async Sub frmChooseSalesman_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, Me._SalesManager)

            Await Me.DmsReport1.PopulateCallAsync("WIN.STAFF.MANAGED.STAFF", dms.record("tmp"), False)
        Catch ex As Exception
            ' Errors are only logged, so the form stays open with an empty or partial list.
            Me.WriteDiagnostics("frmChooseSalesman_frmChooseSalesman_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Me.Salesman = Me.DmsReport1.Item(RowNo, 0)
            Me.Close()

        Catch ex As Exception
            Me.WriteDiagnostics("frmChooseSalesman_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()

    End Sub
End Class
