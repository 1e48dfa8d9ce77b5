''' <summary>
''' Lets the given user pick one branch from a list and exposes the chosen branch and company
''' numbers to the caller. On load, the user's staff number is placed in a temporary record, and
''' DmsReport2 is filled asynchronously by a server call that uses that record. Clicking a row
''' stores its values and enables the select button. Selecting a row stores them and sets the dialog
''' result to OK at once. Callers read BranchNo and CompanyNo once the dialog returns OK.
''' </summary>
Public Class frmSelectBranch
    Inherits DorleVo.frmDmsBase
    Dim dms As New DorleVo.clsDmsData
    Dim dmsuser As User
#Region " Windows Form Designer generated code "

    Public Sub New(ByVal User As DmsObjects.User)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dmsuser = User
    End Sub


#End Region
    Private _Branch As String
    Private _Company As String
    Private Sub frmSelectBranch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.DmsReport2.DmsDataControl = dms
            dms.CreateRecordOnly("tmp")
            ' The staff number goes into field 1 of the "tmp" record, which is the only parameter
            ' passed to the branch query.
            dms.data("tmp", 1, 0, 0) = dmsuser.StaffNo
            Me.DmsReport2.PopulateCallAsync("WIN.STAFF.SELECT.BRANCH", dms.record("tmp"), False)
        Catch ex As Exception
            LogError("frmSelectBranch_frmSelectBranch_Load - Error: " & ex.Message)
        End Try
        MyBase.BringToFront()
    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport2.RowSelected
        Try
            ' Column 0 holds the branch and column 2 the company. If the row lacks column 2,
            ' _Branch is already overwritten before the error is logged.
            _Branch = Me.DmsReport2.DataSource.Table.Rows(RowNo)(0)
            _Company = Me.DmsReport2.DataSource.Table.Rows(RowNo)(2)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK


        Catch ex As Exception
            LogError("frmSelectBranch_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property BranchNo() As String
        Get
            Return _Branch

        End Get
    End Property
    Public ReadOnly Property CompanyNo() As String
        Get
            Return _Company

        End Get
    End Property

    Private Sub DmsReport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsReport1.Click

    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport2.RowClicked
        Try
            _Branch = Me.DmsReport2.DataSource.Table.Rows(rowno)(0)
            _Company = Me.DmsReport2.DataSource.Table.Rows(rowno)(2)
            ' The button starts out disabled until a clicked row has stored a branch.
            Me.btnSelect.Enabled = True

        Catch ex As Exception
            LogError("frmSelectBranch_DmsReport1_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' In VB, Nothing compares equal to "", so the dialog stays open until a branch has
            ' been stored.
            If _Branch <> "" Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            LogError("frmSelectBranch_btnOk_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
