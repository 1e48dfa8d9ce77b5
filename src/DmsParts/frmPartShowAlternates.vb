' Shows a report of alternates for a part and lets the user pick one. The constructor stores the
' part number and branch in a temporary record, and the Load handler passes that record to a
' server call that fills the report. Selecting a row hands back that row's part number through
' PartNo and closes the form with an OK result.
Option Explicit On
Imports TalvoTia

Public Class frmPartShowAlternates
Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal PartNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The record must exist before the assignments below and before Load sends it to the
        ' server call; field 1 holds the part number and field 2 the branch.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = PartNo
        dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmPartShowAlternates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            rptAlternates.PopulateCallAsync("WIN.PART.ALTERNATES", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPartShowAlternates_frmPartShowAlternates_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Cancel lets the caller tell a plain close apart from a row selection, which sets OK.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartShowAlternates_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Dim _PartNo As String
    ''' <summary>
    ''' Holds nothing until a row is selected, so a caller should read it only after an OK result.
    ''' </summary>
    ReadOnly Property PartNo() As String
        Get
            Return _PartNo
        End Get
    End Property

    Private Sub rptAlternates_RowSelected(ByVal RowNo As Integer) Handles rptAlternates.RowSelected
        Try
            ' The value comes from the selected row's PartNo column.
            _PartNo = rptAlternates(RowNo, "PartNo")
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartShowAlternates_rptAlternates_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
