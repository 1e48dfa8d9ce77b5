' Builds a "Loan" record on the form's dms store, either with new defaults or loaded by agreement
' number through WIN.HIRE.LOAN.GET. Both asset pickers send the chosen asset number through the
' shared "tmp" record to WIN.ASSETS.GET, which fills "Vehicle". Confirm checks the loan fields,
' stamps the staff number and submits through WIN.HIRE.LOAN.CREATE.
Imports DorleVo

Public Class frmHireLoanVehicle
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Loan")
        ' Defaults for a new loan: the user's branch, the current date and time, and field 4 set
        ' one day after field 2.
        dms.data("Loan", 1, 0, 0) = dmsuser.BranchNo
        dms.data("Loan", 2, 0, 0) = clsDmsData.Date
        dms.data("Loan", 3, 0, 0) = clsDmsData.Time
        dms.data("Loan", 4, 0, 0) = clsDmsData.Date + 1
        dms.data("Loan", 5, 0, 0) = clsDmsData.Time
    End Sub

    Public Sub New(ByVal AgreementNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Loan")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = AgreementNo
        ' The whole "Loan" record is replaced by the lookup result, so RefreshControls is needed
        ' to show the loaded values.
        dms.record("Loan") = dms.CallProg("WIN.HIRE.LOAN.GET", dms.record("tmp"))
        dms.RefreshControls()
    End Sub

    Private Sub frmHireLoanVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' The search is limited by field 10 and by the date range in fields 2 and 4.
        Dim form As New frmAssetSearch(dms.data("Loan", 10, 0, 0), dms.data("Loan", 2, 0, 0), dms.data("Loan", 4, 0, 0))
        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dms.data("Loan", 6, 0, 0) = form.AssetNo
            dms.CreateRecordOnly("Vehicle")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Loan", 6, 0, 0)
            dms.record("Vehicle") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))
        End If
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        ' Either an asset (field 6) or field 10 must be filled, and field 7 must always be set.
        If (dms.data("Loan", 6, 0, 0) = "" And dms.data("Loan", 10, 0, 0) = "") Or dms.data("Loan", 7, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Must select a vehicle/group and a branch!", MsgBoxStyle.Exclamation, "Transfer Vehicle")
            Exit Sub
        Else
            ' Field 7 is refused when it equals the user's own branch.
            If dms.data("Loan", 7, 0, 0) = dmsuser.BranchNo Then clsDmsData.DmsMsgbox("Must select a different branch to transfer to!", MsgBoxStyle.Exclamation, "Transfer Vehicle") : Exit Sub
        End If

        dms.data("Loan", 8, 0, 0) = dmsuser.StaffNo
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.HIRE.LOAN.CREATE", dms.record("Loan"))
        ' A result field 1 of "0" shows field 2 as the error and leaves the form open for another
        ' try.
        If dms.data("Result", 1, 0, 0) = "0" Then clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Loan Vehicle") : Exit Sub
        Me.Close()
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        ' This search passes an empty first argument and adds field 3 of the current "Vehicle"
        ' record.
        Dim form As New frmAssetSearch("", dms.data("Loan", 2, 0, 0), dms.data("Loan", 4, 0, 0), dms.data("Vehicle", 3, 0, 0))
        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dms.data("Loan", 6, 0, 0) = form.AssetNo
            dms.CreateRecordOnly("Vehicle")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Loan", 6, 0, 0)
            dms.record("Vehicle") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))
        End If
    End Sub
End Class
