' Lists outstanding parts quotes for the user's branch and lets the user either open a quote
' document or pick a quote to return. Load builds a temporary record holding the branch number and
' passes it to a server call that fills the report. Clicking a row remembers it and enables View,
' which opens that row's quotation document while the form stays open. Selecting a row instead
' returns the quote number from column 0 through QuoteNo with an OK result.
Option Explicit On
Imports TalvoTia

Public Class frmPartsQuotesOutstanding
Inherits TalvoTia.frmDmsBase


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmPartsQuotesOutstanding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The record is built on Load rather than in the constructor; its field 1, the branch
            ' number, is the only argument the call receives.
            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.PARTS.LIST.QUOTES", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPartsQuotesOutstanding_frmPartsQuotesOutstanding_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartsQuotesOutstanding_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' Column 0 of the selected row is taken as the quote number.
            _QuoteNo = DmsReport1(RowNo, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartsQuotesOutstanding_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Dim _QuoteNo As String
    ReadOnly Property QuoteNo() As String
        Get
            Return _QuoteNo
        End Get
    End Property

    ''' <summary>
    ''' The row last clicked; View reads its quote number from this row.
    ''' </summary>
    Dim _CurrentRow As Integer
    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        Try
            _CurrentRow = rowno
            ' View is enabled here, so a row has always been recorded by the time View uses it.
            btnView.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmPartsQuotesOutstanding_DmsReport1_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            ' This also overwrites _QuoteNo, so QuoteNo holds the last viewed quote even if the
            ' form later closes with Cancel.
            _QuoteNo = DmsReport1(_CurrentRow, 0)
            Dim fnc As New DmsObjects.Functions
            ' Opens the quotation document for this quote number under the user's branch.
            fnc.GetDocument("PARTSQUOTATION", _QuoteNo, True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmPartsQuotesOutstanding_btnView_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
