Public Class frmNewMarketingBuildMakeCodeForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal frm As frmNewMarketingBuildMakeCodeForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            dms.CreateRecordOnly("tmp")

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingBuildMakeCodeForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        RaiseEvent Add(Me)

    End Sub

    Public ReadOnly Property ModelCode() As String
        Get
            Try
                Return dms.data("tmp", 1, 0, 0) & ".99.99.99.99.99.99.99"
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildMakeCodeForm.ModelCode - Error: " & ex.Message, Nothing)
                ' Callers get Nothing rather than an exception when the record cannot be read.
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property SelectionType() As String
        Get
            Return dms.data("tmp", 2, 0, 0)
        End Get
    End Property

End Class
