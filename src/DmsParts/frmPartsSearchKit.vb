''' <summary>
''' Kit search window: the search button fills the rptKits grid asynchronously from the
''' "WIN.PARTS.KIT.SEARCH" call using the form's "Search" record, and picking a row raises
''' KitSelected with that row's first column. The host reacts through events, CreateNew from the new
''' button and Closed from the close button. CloseOnSelect decides whether the form closes itself
''' after a selection or close click.
''' </summary>
Public Class frmPartsSearchKit
    Inherits TalvoTia.frmDmsBase

    Public Event Closed()
    Public Event CreateNew()
    Public Event KitSelected(ByVal KitNo As String)

    Private _CloseOnSelect As Boolean = False
    Public Property CloseOnSelect() As Boolean
        Get
            Return _CloseOnSelect
        End Get
        Set(ByVal value As Boolean)
            _CloseOnSelect = value
        End Set
    End Property

    Private _AllowNew As Boolean = True
    Public Property AllowNew() As Boolean
        Get
            Return _AllowNew
        End Get
        Set(ByVal value As Boolean)
            _AllowNew = value
            ' Button visibility changes only when this property is set; the field's default of
            ' True does not touch the button itself.
            If _AllowNew Then
                btnNew.Visible = True
            Else
                btnNew.Visible = False
            End If
        End Set
    End Property

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        RaiseEvent CreateNew()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            rptKits.PopulateCallAsync("WIN.PARTS.KIT.SEARCH", dms.Record("Search"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPartsSearchKit_btnSearch_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptKits_RowSelected(ByVal RowNo As Integer) Handles rptKits.RowSelected
        Try
            ' The event fires before any close, so handlers run while the form is open.
            RaiseEvent KitSelected(rptKits.Item(RowNo, 0))
            If _CloseOnSelect Then
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsSearchKit_rptKits_RowSelected - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            RaiseEvent Closed()
            ' When CloseOnSelect is false the form stays open, leaving closing to the Closed
            ' handler.
            If _CloseOnSelect Then
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsSearchKit_btnClose_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
