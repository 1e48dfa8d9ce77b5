Public Class frmTillReconciliation
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("TillRec")
        ' Value 2 feeds the date box. Values 3 and 4 are not shown on screen but travel with the
        ' record to the report.
        dms.set_data("TillRec", 1, 2, 0, DorleVo.clsDmsData.Date)
        dms.set_data("TillRec", 1, 3, 0, dmsuser.BranchNo)
        dms.set_data("TillRec", 1, 4, 0, dmsuser.StaffNo)

    End Sub

    Public Sub New(ByVal Dept As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("TillRec")
        dms.set_data("TillRec", 1, 1, 0, Dept)
        dms.set_data("TillRec", 1, 2, 0, DorleVo.clsDmsData.Date)
        dms.set_data("TillRec", 1, 3, 0, dmsuser.BranchNo)
        dms.set_data("TillRec", 1, 4, 0, dmsuser.StaffNo)

        ' Keeps the department passed to the constructor from being changed.
        DmsLookup1.Enabled = False
    End Sub

    Private Sub frmTillReconciliation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If dmsuser.HasPrivilege("290") = False Then
            DorleVo.clsDmsData.DmsMsgbox("You do not have the privilege for this report!", MsgBoxStyle.Exclamation, "Till Reconciliation")
            Me.Close()
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim objFunc As New DmsObjects.Functions
        ' The whole TillRec record, including branch and staff, is sent as the report's
        ' parameters.
        objFunc.GetDocument("TILLREC", dms.get_record("TillRec").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)
        Me.Close()
    End Sub

End Class
