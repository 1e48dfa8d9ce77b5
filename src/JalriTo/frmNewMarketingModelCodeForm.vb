' Collects a model code and selection type in a temporary dms record named tmp, which is created
' on load. Clicking add raises Add with the form itself, so subscribers read ModelCode and
' SelectionType from that record.
Imports System.Console
Imports DorleVo
Public Class frmNewMarketingModelCodeForm
    Inherits TalvoTia.frmDmsBase

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            ' A failure to create the record is only logged, so the form still finishes loading.
            WriteDiagnostics("JalriTo.frmNewMarketingBuildModelCodeForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Event Add(ByVal frm As frmNewMarketingModelCodeForm)

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        RaiseEvent Add(Me)
    End Sub

    Public ReadOnly Property ModelCode() As String
        Get
            Return dms.data("tmp", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property SelectionType() As String
        Get
            Return dms.data("tmp", 2, 0, 0)
        End Get
    End Property

End Class
