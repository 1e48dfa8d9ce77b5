''' <summary>
''' Dialog that holds a list number given at construction. OK writes that number into field 1 of the
''' dms "Data" record, passes the record to the WIN.MAILSHOT.FILTER program, stores what it returns
''' as the "Result" record, then closes. Qty reads or writes field 2 of "Result", which OK fills,
''' while Cancel closes without calling the program.
''' </summary>
Public Class frmNewMarketingFilterMailshot
    Inherits TalvoTia.frmDmsBase

    Dim _listno As String

    Public Sub New(ByVal ListNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _listno = ListNo
    End Sub

    Private Sub frmNewMarketingFilterMailshot_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try


            dms.data("Data", 1) = _listno
            ' "Result" is created here so the next line has a record to receive the program's
            ' returned record.
            dms.CreateRecordOnly("Result")

            dms.record("Result") = dms.CallProg("WIN.MAILSHOT.FILTER", dms.record("Data"))
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingFilterMailshot.btnOk_Click - Error: " + ex.Message)
        End Try
    End Sub

    Public Property Qty() As Integer
        Get
            Try
                Qty = dms.datanumeric("Result", 2)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmMarketingFilterMailshot.Qty - Error: " + ex.Message)
                ' Any failure reading the field gives 0, so callers get a count rather than an
                ' exception.
                Qty = 0
            End Try
        End Get
        Set(ByVal Value As Integer)
            Try
                dms.datanumeric("Result", 2) = Value
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmMarketingFilterMailshot.Qty - Error: " + ex.Message)
            End Try
        End Set
    End Property

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingFilterMailshot.btnCancel_Click - Error: " + ex.Message)
        End Try
    End Sub
End Class
