' Lets the user pick a sales executive. On load, the current user's staff number is sent in a
' "Data" record to the WIN.SALES.CHOOSE.GROUP report. Selecting a row stores that row's first
' column as StaffNo and closes the form with OK.
Imports DorleVo
Imports TalvoTia

Public Class frmChooseSalesExec
    Inherits TalvoTia.frmDmsBase

    Private _StaffNo As String

    Private Sub frmChooseSalesExec_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0, 0) = dmsuser.StaffNo
        DmsReport1.PopulateCallAsync("WIN.SALES.CHOOSE.GROUP", dms.record("Data"), False)
    End Sub


    ''' <summary>
    ''' Only row selection sets this, so it stays Nothing unless the dialog returned OK.
    ''' </summary>
    Public Property StaffNo As String
        Get
            Return _StaffNo
        End Get
        Private Set(ByVal value As String)
            _StaffNo = value
        End Set
    End Property

    Private Sub DmsReport1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsReport1.Load

    End Sub

    Private Sub DmsReport1_RowSelected2(ByVal rowNo As Integer) Handles DmsReport1.RowSelected2
        StaffNo = DmsReport1(rowNo, 0)
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
