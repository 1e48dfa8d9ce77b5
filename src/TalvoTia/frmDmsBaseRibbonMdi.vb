' Ribbon-based MDI base form on frmDmsBase. The Close ribbon button closes the form, and any error
' from Close is written to the diagnostics log.
Imports DorleVo
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Public Class frmDmsBaseRibbonMdi
    Inherits frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmDmsBaseMdi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsBaseRibbonMdi_btnClose_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
