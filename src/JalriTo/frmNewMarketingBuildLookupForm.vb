''' <summary>
''' Collects input into a scratch DMS record named "tmp" and hands itself to a listener when Add is
''' clicked. Load creates the record, and Item then reads line LineNo of it, so reads belong after
''' the form has loaded, such as inside an Add handler. LookupFileName and LookupItemName pass
''' straight through to the DmsLookup1 control, and Label_1 passes through to Label1's text.
''' </summary>
Public Class frmNewMarketingBuildLookupForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal form As frmNewMarketingBuildLookupForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' A failure here is only logged, so the form still opens even if the record was not
            ' created.
            dms.CreateRecordOnly("tmp")

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingBuildLookupForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        RaiseEvent Add(Me)

    End Sub

    Public Property Label_1() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal Value As String)
            Label1.Text = Value
        End Set
    End Property

    Default Public ReadOnly Property Item(ByVal LineNo As Integer) As String
        Get
            Return dms.data("tmp", LineNo, 0, 0)
        End Get
    End Property

    Public Property LookupFileName() As String
        Get
            Return DmsLookup1.LookupFileName
        End Get
        Set(ByVal Value As String)
            DmsLookup1.LookupFileName = Value
        End Set
    End Property

    Public Property LookupItemName() As String
        Get
            Return DmsLookup1.LookupItemName
        End Get
        Set(ByVal Value As String)
            DmsLookup1.LookupItemName = Value
        End Set
    End Property

End Class
