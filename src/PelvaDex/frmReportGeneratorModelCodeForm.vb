''' <summary>
''' Creates a "tmp" dms record on load and exposes its field 1 as ModelCode and its field 2 as
''' SelectionType. Clicking the button raises Add with the form itself, so the subscriber reads
''' those values. Both handlers catch exceptions and report them through WriteDiagnostics.
''' </summary>
Public Class frmReportGeneratorModelCodeForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal frm As frmReportGeneratorModelCodeForm)

    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")

        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorBuildModelCodeForm_frmMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' An exception thrown by an Add subscriber is caught below and logged, so it does not
            ' escape the click handler.
            RaiseEvent Add(Me)

        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorBuildModelCodeForm_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property ModelCode() As String
        Get
            Return dms.get_data("tmp", 1)
        End Get
    End Property

    Public ReadOnly Property SelectionType() As String
        Get
            Return dms.get_data("tmp", 2)
        End Get
    End Property
End Class
