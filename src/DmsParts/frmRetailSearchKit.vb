''' <summary>
''' Lets the user search parts kits and hands the chosen kit number to the hosting code through
''' events instead of returning a value. The Search button fills the rptKits grid asynchronously
''' from the "WIN.PARTS.KIT.SEARCH" call, using the current "Search" record value. Picking a row
''' raises KitSelected with that row's first column. CloseOnSelect decides whether the form closes
''' itself after a selection or after the Close button. Every handler logs exceptions to diagnostics
''' and does not rethrow them, including exceptions thrown by subscribers' handlers, since
''' RaiseEvent runs them synchronously.
''' </summary>
Public Class frmRetailSearchKit
    Inherits TalvoTia.frmDmsBase
    Public Event Closed()
    Public Event CreateNew()
    Public Event KitSelected(ByVal KitNo As String)
    ''' <summary>
    ''' Defaults to False, so by default selecting a row or pressing Close only raises events and
    ''' leaves the form open.
    ''' </summary>
    Private _CloseOnSelect As Boolean = False
    Public Property CloseOnSelect() As Boolean
        Get
            Return Me._CloseOnSelect
        End Get
        Set(ByVal Value As Boolean)
            Me._CloseOnSelect = Value
        End Set
    End Property
    Private _AllowNew As Boolean = True
    Public Property AllowNew() As Boolean
        Get
            Return Me._AllowNew
        End Get
        Set(ByVal Value As Boolean)
            Me._AllowNew = Value
            If Me._AllowNew Then
                Me.btnNew.Visible = True
            Else
                Me.btnNew.Visible = False
            End If
        End Set
    End Property
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            RaiseEvent CreateNew()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailSearchKit_btnNew_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Me.rptKits.PopulateCallAsync("WIN.PARTS.KIT.SEARCH", Me.dms.record("Search"), False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailSearchKit_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub rptKits_RowSelected(ByVal RowNo As Integer) Handles rptKits.RowSelected
        Try
            RaiseEvent KitSelected(Me.rptKits(RowNo, 0))
            If Me._CloseOnSelect Then Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailSearchKit_rptKits_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            RaiseEvent Closed()
            ' The Close button closes the form only when CloseOnSelect is set, so otherwise a
            ' Closed handler must close it.
            If Me._CloseOnSelect Then Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailSearchKit_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
