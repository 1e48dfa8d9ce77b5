' Builds a tmp record holding the customer id and reads the customer record with it, then fills
' the actions and activity lists from tmp. Each add button or row pick opens an activity or action
' dialog modally, then refills both lists; saving sends the customer record back and closes the
' form.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DorleVo.DmsReport
Imports DorleVo
Imports DmsOrderDetails

Public Class frmDmsProjectManagement

    'CLASS VARIABLES
    Private _CustomerId As String


    'NEW - OLD - CLOSE -
    Public Sub New(ByVal CustomerId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _CustomerId = CustomerId
        ' The tmp record is kept after construction because Populate passes it again as the list
        ' query key.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = _CustomerId
        dms.CreateRecordOnly("Customer")
        dms.Record("Customer") = dms.CallProg("WIN.DMS.CUSTOMER.READ", dms.Record("tmp"))

    End Sub
    Private Sub frmDmsProjectManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Populate()
    End Sub
    Private Sub Populate()
        rptActions.PopulateCallAsync("WIN.DMS.PROJECTS.ACTIONS.LIST", dms.Record("tmp"), False)
        rptActivity.PopulateCallAsync("WIN.DMS.PROJECTS.ACTIVITY.LIST", dms.Record("tmp"), False)
    End Sub

    Private Sub DmsSave_Click(sender As Object, e As EventArgs) Handles DmsSave.Click
        dms.CallProg("WIN.DMS.PROJECTS.SAVE", dms.Record("Customer"))
        Me.Close()
    End Sub
    Private Sub btnCreateActivity_Click(sender As Object, e As EventArgs) Handles btnCreateActivity.Click
        Dim frmNew As New frmDmsProjectActivity(_CustomerId)
        frmNew.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so the lists refresh only after its changes
        ' are made.
        Populate()
    End Sub

    Private Sub btnCreateAction_Click(sender As Object, e As EventArgs) Handles btnCreateAction.Click
        Dim frmNew As New frmDmsProjectAction(_CustomerId)
        frmNew.ShowDialog()
        Populate()
    End Sub

    Private Sub rptActivity_RowSelected(ByVal RowNo As Integer) Handles rptActivity.RowSelected
        ' The row index is zero-based, so row 0 is sent as "1"; columns 1 and 2 of that row go
        ' along too.
        Dim frmNew As New frmDmsProjectActivity(_CustomerId, CStr(RowNo + 1), rptActivity.Item(RowNo, 1), rptActivity.Item(RowNo, 2))
        frmNew.ShowDialog()
        Populate()
    End Sub

    Private Sub rptActions_RowClicked(ByVal rowno As Integer) Handles rptActions.RowClicked
        Dim frmNew As New frmDmsProjectAction(_CustomerId, CStr(rowno + 1))
        frmNew.ShowDialog()
        Populate()
    End Sub
End Class
