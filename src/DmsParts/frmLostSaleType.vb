Public Class frmLostSaleType
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim _PartNo As String
    Dim qty As String
    ''' <summary>
    ''' The quantity arrives as text and is sent on as is, without parsing.
    ''' </summary>
    Public Sub New(partNo As String, v As String)

        ' This call is required by the designer.
        InitializeComponent()
        _PartNo = partNo
        qty = v
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Confirm has DialogResult OK, so the dialog closes as soon as this handler returns.
    ''' </summary>
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        dms.CreateRecordOnly("lostRequest")
        dms.CreateRecordOnly("lostResponse")
        dms.data("lostRequest", 1) = _PartNo
        dms.data("lostRequest", 2) = qty
        dms.data("lostRequest", 3) = DmsLookup1.SelectedItem
        dms.data("lostRequest", 4) = dmsuser.BranchNo
        dms.record("lostResponse") = dms.CallProg("WIN.PARTS.LOST.SALE.RECORD", dms.record("lostRequest"))

    End Sub
End Class
