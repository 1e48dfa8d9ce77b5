' Fills a report grid asynchronously when the form loads and lets the user pick one row. Picking a
' row stores that row's first column in MargeId and closes the form. Closing through btnRemove
' leaves MargeId unset.
Imports DorleVo

Public Class frmMergeCampaign
    Private _MargeId As String

    Private Sub frmMergeCampaign_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Builds a temporary "tmp" record whose single field is "1" and passes it as the
            ' argument record for the list call.
            Dms.CreateRecordOnly("tmp")
            Dms.Data("tmp", 1, 0, 0) = "1"
            DmsReport1.PopulateCallAsync("WIN.MAILSHOT.LISTS", Dms.Record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Me.Close()
    End Sub

    Private Sub DmsReport1_RowSelected(rowNo As Integer) Handles DmsReport1.RowSelected2
        ' Column 0 of the chosen row becomes the value the caller reads back after the form
        ' closes.
        MargeId = DmsReport1(rowNo, 0)
        Me.Close()
    End Sub

    Public Property MargeId As String
        Get
            Return _MargeId
        End Get
        Set(value As String)
            _MargeId = value
        End Set
    End Property
End Class
