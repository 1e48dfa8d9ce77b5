' Shows a stock grid alongside a report of the rows the user has highlighted, and can send those
' rows' first-column values to a backend price update. Each highlight rebuilds the "NewPrices"
' record, which both the report and the update button read. The constructor must create the "send"
' and "NewPrices" records before any event handler runs.
Imports DorleVo
Imports Navigator.Core.Common

Public Class frmAutoTraderStockList
    ''' <summary>
    ''' Stops RowHighlighted from re-entering while the record is being rebuilt and the report
    ''' refreshed.
    ''' </summary>
    Private isPopulating = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("send")
        dms.data("send", 1, 0, 0) = dmsuser.BranchNo
        dms.CreateRecordOnly("NewPrices")
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub DmsReact1_RowSelected(sender As Object, e As JsonEventArgs) Handles DmsReact1.RowSelected
        Dim Stockno As String = DirectCast(e.Json("data")("col1"), String)
        Dim frm = New QualaVel.FrmViewVehicleStatus(Stockno)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' Does nothing until at least one row has been highlighted.
        If dms.Dcount("NewPrices", 0, 0) > 0 Then
            dms.CreateRecordOnly("response")
            dms.CallProgAsync("WIN.AUTOTRADER.UPDATE.PRICES", dms.record("NewPrices"))
            clsDmsData.DmsMsgbox("New Prices Are Being Updated...", MsgBoxStyle.OkOnly, Nothing)
        End If
    End Sub

    Private Sub DmsReact1_RowHighlighted(sender As Object, e As JsonEventArgs) Handles DmsReact1.RowHighlighted
        If isPopulating Then Exit Sub
        isPopulating = True
        Dim rows = CType(e.Json("data"), List(Of Object))
        Dim rCount = rows.Count
        dms.record("NewPrices").Clear()
        ' Record fields start at 1 while the row list starts at 0, so field 3 takes rows(2).
        For rowN = 1 To rCount
            Try
                dms.data("NewPrices", rowN, 0, 0) = rows(rowN - 1)("col1")
            Catch ex As Exception

            End Try

        Next
        populateReport()
        isPopulating = False
    End Sub
    Private Sub populateReport()
        Try
            dms.CreateRecordOnly("rep")
            ' The report is fed through "rep", which takes the current contents of "NewPrices".
            dms.record("rep") = dms.record("NewPrices")
            DmsReport1.PopulateCallAsync("WIN.AUTOTRADER.CHOSENVEHICLES", dms.record("rep"), False)
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub


    Private Sub frmAutoTraderStockList_Load(sender As Object, e As EventArgs) Handles Me.Load
        populateReport()
    End Sub
End Class
