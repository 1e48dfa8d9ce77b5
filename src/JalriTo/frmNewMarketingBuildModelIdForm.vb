' Collects input in a temporary dms record named tmp, which is created on load. Clicking add
' raises Add with the form itself, so subscribers read txt and SelectionType from that record.
Imports System.Console
Imports DorleVo
Public Class frmNewMarketingBuildModelIdForm
    Inherits TalvoTia.frmDmsBase

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildModelIdForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Event Add(ByVal form As frmNewMarketingBuildModelIdForm)

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        RaiseEvent Add(Me)
    End Sub

    Public Property Amc() As Integer

    Public ReadOnly Property txt() As String
        Get
            ' Every asterisk in the stored value comes back as a caret, so A*B reads as A^B.
            Return dms.data("tmp", 1, 0, 0).Replace("*", "^")
        End Get
    End Property


    Public ReadOnly Property SelectionType() As String
        Get
            Return dms.data("tmp", 2, 0, 0)
        End Get
    End Property

End Class
