' Till reconciliation screen for the user's branch. Load builds a "Report" record with today's
' date and the branch number, and every grid refresh sends that record to WIN.HIRE.TILL.REC.
' Running the report enables Close unless the first cell starts with "#", and selecting an open
' row opens its update dialog. Closing takes two confirmations, adds the staff number to the
' record, calls WIN.HIRE.TILL.CLOSE and refreshes.
Imports DorleVo

Public Class frmHireTillRec
    Private Sub frmHireTillRec_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DmsReport.Width = Me.Width - 50
        DmsReport.Height = Me.Height - DmsReport.Top - 75

        'Report
        dms.CreateRecordOnly("Report")
        ' Field 1 is the date and field 2 the branch; this record must exist before Populate sends
        ' it.
        dms.data("Report", 1) = clsDmsData.Date
        dms.data("Report", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo

    End Sub
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
    Private Async Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Await Populate()

        'Enable close button
        btnClose.Enabled = True

        Try

            'Disable if policy/invoices closed already 
            If DmsReport(0, 0).StartsWith("#") Then
                btnClose.Enabled = False
            End If

        Catch

        End Try


    End Sub
    Private Function Populate() As Task
        Return DmsReport.PopulateCallAsync("WIN.HIRE.TILL.REC", dms.record("Report"), False)
    End Function
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected

        If DmsReport(RowNo, 0).StartsWith("#") Then
            clsDmsData.DmsMsgbox("Till is now closed!", MsgBoxStyle.Exclamation, "Till Reconciliation")
            Exit Sub
        End If

        ' The row's first cell is passed to the update dialog, and the grid is refreshed once the
        ' dialog closes.
        Dim Form As New frmHireTillUpdate(DmsReport(RowNo, 0))
        Form.ShowDialog()

        Populate()

    End Sub
    ''' <summary>
    ''' An edit leaves Close off until the report is run again, which turns it back on.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        'Disable until reapoulated
        btnClose.Enabled = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        'Ensure close cannot be accidental
        If clsDmsData.DmsMsgbox("Close Till for Day (no further updates allowed)", MsgBoxStyle.YesNo, "Till Reconciliation") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' This prompt is inverted: Yes aborts and No goes on to close the till.
        If clsDmsData.DmsMsgbox("This is irreversible, Abort closing the till?", MsgBoxStyle.YesNo, "Till Reconciliation") = MsgBoxResult.Yes Then
            Exit Sub
        End If

        'Report
        dms.CreateRecordOnly("Report")
        dms.data("Report", 1) = clsDmsData.Date
        dms.data("Report", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("Report", 3) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.CallProg("WIN.HIRE.TILL.CLOSE", dms.record("Report"))

        btnClose.Enabled = False
        Populate()

    End Sub
End Class
