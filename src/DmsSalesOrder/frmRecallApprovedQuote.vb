' A choice dialog for a recalled approved quote. Each button handler sets one private flag and
' then closes the form, and the caller reads the matching read-only property afterwards to learn
' which action was picked. On load, privilege checks on dmsuser decide which action buttons are
' enabled. If the form closes any other way, every flag stays False.
Imports TalvoTia.Common_Lib.Common_Lib

Public Class frmRecallApprovedQuote
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' These flags start False and are written only by their own button handlers, so at most the
    ''' clicked button's flag is True when the form closes.
    ''' </summary>
    Private _Reprint As Boolean
    Private _Duplicate As Boolean
    Private _RaiseOrder As Boolean
    Private _ViewOnly As Boolean
    Private _cancel As Boolean
    Private _ProfitReport As Boolean
    Private _OnScreenPresentation As Boolean
    Private _Invoice As Boolean
    Private _Deliver As Boolean

    Private Sub btnReprint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReprint.ItemClick
        ' The flag is set before Close, so the value is already in place when the caller regains
        ' control.
        _Reprint = True
        Me.Close()
    End Sub

    Private Sub btnRaiseOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRaiseOrder.ItemClick
        _RaiseOrder = True
        Me.Close()
    End Sub

    Private Sub btnDuplicate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDuplicate.ItemClick
        _Duplicate = True
        Me.Close()
    End Sub

    Private Sub btnCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        ' This only records the choice, like the other buttons; the caller decides what cancelling
        ' means.
        _cancel = True
        Me.Close()
    End Sub

    Public ReadOnly Property Reprint() As Boolean
        Get
            Return _Reprint
        End Get
    End Property
    Public ReadOnly Property Duplicate() As Boolean
        Get
            Return _Duplicate
        End Get
    End Property
    Public ReadOnly Property RaiseOrder() As Boolean
        Get
            Return _RaiseOrder
        End Get
    End Property

    Public ReadOnly Property ViewOnly() As Boolean
        Get
            Return _ViewOnly
        End Get
    End Property


    Public ReadOnly Property Invoice() As Boolean
        Get
            Return _Invoice
        End Get
    End Property

    Public ReadOnly Property Deliver() As Boolean
        Get
            Return _Deliver
        End Get
    End Property

    Public ReadOnly Property cancel() As Boolean
        Get
            Return _cancel
        End Get
    End Property

    ''' <summary>
    ''' This is declared without an As clause, so it returns the Boolean boxed as Object, and
    ''' callers rely on late-bound conversion to test it.
    ''' </summary>
    Public ReadOnly Property OnScreenPresentation()
        Get
            Return _OnScreenPresentation
        End Get
    End Property

    ''' <summary>
    ''' Like OnScreenPresentation, this property has no declared type and returns Object.
    ''' </summary>
    Public ReadOnly Property ProfitReport()
        Get
            Return _ProfitReport
        End Get
    End Property

    Private Sub btnViewOnly_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewOnly.ItemClick

        _ViewOnly = True
        Me.Close()

    End Sub

    Private Sub frmRecallApprovedQuote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any privilege call throws, the error is logged and the form still opens; buttons not
        ' yet reached keep their designer Enabled state.
        Try
            ' A user without this privilege can still reprint, view, cancel or use the other
            ' actions, but cannot raise an order or duplicate the quote.
            If dmsuser.HasPrivilege("1250") = False Then
                ' view only privilege 

                btnRaiseOrder.Enabled = False
                btnDuplicate.Enabled = False
            End If

            ' Either privilege is enough for the profit report, and Or evaluates both calls even
            ' when the first is True.
            btnProfitReport.Enabled = dmsuser.HasPrivilege("1573") Or dmsuser.HasPrivilege("1570")
            btnInvoice.Enabled = dmsuser.HasPrivilege("1571")
            btnDeliver.Enabled = dmsuser.HasPrivilege("1572")
        Catch ex As Exception
            Me.WriteDiagnostics("frmRecallApprovedQuote_frmRecallApprovedQuote_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnOnScreenPresentation_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOnScreenPresentation.ItemClick
        ' An exception raised while closing is logged rather than passed on, and by then the flag
        ' is already True.
        Try
            _OnScreenPresentation = True
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRecallApprovedQuote_btnOnScreenPresentation_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoice.ItemClick
        Try
            _Invoice = True
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRecallApprovedQuote_btnInvoice_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnDeliver_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeliver.ItemClick
        Try
            _Deliver = True
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRecallApprovedQuote_btnDeliver_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnProfitReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProfitReport.ItemClick
        Try
            _ProfitReport = True
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmRecallApprovedQuote_btnProfitReport_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

End Class
