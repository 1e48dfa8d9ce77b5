''' <summary>
''' Lists hire loan vehicle transfers for the user's branch and runs the action each row's status
''' allows. Selecting a row reads its status from column 9 and its transfer number from column 0. It
''' then opens an edit, return or keyword-confirmation dialog, or calls a backend cancel, accept or
''' confirm program. The list is reloaded after every action. The "tmp" record is rebuilt before
''' each call. Clicking a row stores its index for the Cancel button.
''' </summary>
Public Class frmHireLoanVehicleReport

    ''' <summary>
    ''' Index of the last clicked row, read only by btnCancel_Click.
    ''' </summary>
    Private _CurrentRow As Integer
    Private Sub frmLoanVehicleReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub
    Public Sub populate()

        ' Rebuilding "tmp" clears any transfer number an earlier action left in it, so the
        ' report's only input is the branch number in field 1.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo

        ' Rows may move on reload, so the last clicked row no longer applies.
        btnCancel.Enabled = False
        DmsReport1.PopulateCallAsync("WIN.HIRE.LOAN.REPORT", dms.record("tmp"), False)

    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Dim fullstatus As String = DmsReport1.Item(RowNo, 9)
        Dim TransferNo As String = DmsReport1.Item(RowNo, 0)
        ' "None" and any unlisted status fall through without doing anything.
        Select Case fullstatus
            Case "None"
            Case "Edit"
                Dim frm As New frmHireLoanVehicle(TransferNo)
                frm.ShowDialog()
                ' The list reloads whatever the dialog's result, so any saved change shows.
                populate()
            Case "Cancel"
                If clsDmsData.DmsMsgbox("Cancel Transfer?", MsgBoxStyle.YesNo, "Transfer") = MsgBoxResult.Yes Then
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = TransferNo
                    dms.CallProg("WIN.HIRE.LOAN.CANCEL", dms.record("tmp"))
                    populate()
                End If
            Case "Accept"
                Dim fr As New frmHireConfirmWithKeyword("Accept Vehicle into Fleet", 2)
                If fr.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = TransferNo
                    dms.CallProg("WIN.HIRE.LOAN.ACCEPT", dms.record("tmp"))
                    populate()
                End If
            Case "Confirm"
                Dim fr1 As New frmHireConfirmWithKeyword("Confirm Hire", 1)
                If fr1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = TransferNo
                    dms.CallProg("WIN.HIRE.LOAN.CONFIRM", dms.record("tmp"))
                    populate()
                End If
            Case "Return"
                Dim frr As New frmHireLoanReturn(TransferNo)
                frr.ShowDialog()
                populate()
            Case Else

        End Select
    End Sub
    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        Dim fullstatus As String = DmsReport1.Item(rowno, 9)
        _CurrentRow = rowno
        ' Only "Confirm" or "Booked" rows can be cancelled from the button, so clicking an "Edit"
        ' row disables it.
        If fullstatus = "Confirm" Or fullstatus = "Booked" Then
            btnCancel.Enabled = True

        Else
            btnCancel.Enabled = False
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This is valid only because populate disables the button on every reload, so _CurrentRow
        ' always comes from a click on the current list.
        Dim TransferNo As String = DmsReport1.Item(_CurrentRow, 0)
        If clsDmsData.DmsMsgbox("Cancel Transfer?", MsgBoxStyle.YesNo, "Transfer") = MsgBoxResult.Yes Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = TransferNo
            dms.CallProg("WIN.HIRE.LOAN.CANCEL", dms.record("tmp"))
            populate()
        End If
    End Sub
End Class
