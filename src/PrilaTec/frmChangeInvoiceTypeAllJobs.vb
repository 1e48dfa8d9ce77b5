Imports DorleVo
Public Class frmChangeInvoiceTypeAllJobs
    Implements IDmsControl

    Dim JobCard As String = "Jobcard"
    Private WithEvents _dms As clsDmsData
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return (_dms)
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, so the form keeps its previous data object and backup.
            If Not IsNothing(value) Then
                _dms = value
                ' The backup is taken here, when the data object is attached, so both Cancel and
                ' the combo handler's Catch can return the card to its state before the form made
                ' any change.
                _dms.CreateRecordOnly("JobCardBak")
                _dms.record("JobCardBak") = _dms.record(JobCard)
            End If
        End Set
    End Property

    Private Sub frmChangeInvoiceTypeAllJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub BtnConfirm_Click(sender As Object, e As EventArgs) Handles BtnConfirm.Click
        For it As Integer = 1 To dms.Dcount(Me.JobCard, 5)
            If (dms.data("Jobcard", 7, it) = "O") And (dms.Dcount("JobCard", 101, 1) > 1) Then
                Continue For
            End If
            If dms.data("Jobcard", 7, it) = "O" Then
                dms.data("JobCard", 104, it) = dms.data("JobCard", 104, 1)
                dms.data("JobCard", 103, it) = dms.data("JobCard", 103, 1)
                dms.data("JobCard", 105, it) = dms.data("JobCard", 105, 1)
            Else
                dms.data("JobCard", 101, it) = dms.data("JobCard", 101, 1)
                dms.data("JobCard", 102, it) = dms.data("JobCard", 102, 1)
                dms.data("JobCard", 106, it) = dms.data("JobCard", 106, 1)
            End If
        Next
        ' The edited record is left in place when the form closes; nothing is restored on this
        ' path.
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' This discards every change made while the form was open, including earlier combo
        ' selections, not just the last one.
        dms.record(JobCard) = dms.record("JobCardBak")
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' On any exception the card is put back to the backup taken in the DmsDataControl
        ' setter and the error is shown to the user.
        Try
            ' The index is fixed at 1, so each choice edits only the first line. BtnConfirm is
            ' what carries the result to the other lines.
            Dim i As Integer = 1
            If dms.data(JobCard, 7, i) = "O" Then
                ' The zero-based index is shifted by one and matched against string case labels
                ' through VB conversion. For example, SelectedIndex 1 becomes 2 and selects the
                ' warranty branch.
                Select Case ComboBox1.SelectedIndex + 1
                    Case "1"
                        dms.data(JobCard, 103, i) = ""
                        dms.data(JobCard, 104, i) = "1"
                    Case "2"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        ' The warranty routine returns a whole replacement record for line i,
                        ' which overwrites the current one.
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        ' If the warranty routine has already set the first subvalue of field 104
                        ' to "14" or "15", that code is kept and the branch's own code is not
                        ' written.
                        If dms.data(JobCard, 104, i, 1) = "14" Then Exit Sub
                        If dms.data(JobCard, 104, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 104, i) = "2"
                    Case "14"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        If dms.data(JobCard, 104, i, 1) = "14" Then Exit Sub
                        If dms.data(JobCard, 104, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 104, i) = "14"
                    Case "15"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        If dms.data(JobCard, 104, i, 1) = "14" Then Exit Sub
                        If dms.data(JobCard, 104, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 104, i) = "15"
                    Case "3"
                        ' The internal account is stored only when the dialog returns OK. Type "3"
                        ' is still set even if the user cancels.
                        Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)
                        If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                            dms.data(JobCard, 103, i) = cas.AccountNumber
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        Else
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        End If
                        dms.data(JobCard, 104, i) = "3"
                    Case "6"
                        ' Field 99 value 3 holds the vehicle's lease account. When it is empty,
                        ' the user may choose one. That choice also updates the vehicle fields
                        ' 99/3 and 99/4 as well as the line's account.
                        If dms.data(JobCard, 99, 3) = "" Then
                            If clsDmsData.DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                                Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    dms.data(JobCard, 99, 3) = cas.AccountNumber
                                    dms.data(JobCard, 99, 4) = 1
                                    dms.data(JobCard, 103, i) = cas.AccountNumber
                                End If
                                Try : cas.Dispose() : cas = Nothing : Catch : End Try
                            End If
                        Else
                            dms.data(JobCard, 103, i) = dms.data(JobCard, 99, 3)
                        End If
                        ' Type "6" is written even when the user declines or cancels, in which
                        ' case the line has no lease account.
                        dms.data(JobCard, 104, i) = "6"
                    Case "5"
                        ' The insurance dialog opens only while field 175 is empty. On OK it
                        ' returns a modified copy of the whole job card.
                        If dms.data("JobCard", 175) = "" Then
                            Dim cas As New frmCostInsurance(dms.record(JobCard))
                            If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                                dms.record(JobCard) = cas.Jobcard
                            End If
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        End If
                        dms.data(JobCard, 104, i) = "5"
                    Case "4"
                        ' This is only a warning. Type "4" is still applied when field 35 is not
                        ' "1".
                        If dms.data(JobCard, 35) <> "1" Then clsDmsData.DmsMsgbox("Not Sales Department Vehicle!", vbExclamation, "Sales Department Costing")
                        dms.data(JobCard, 104, i) = "4"
                    Case "7"
                        ' The record is replaced with the dialog's JobCard whatever the dialog
                        ' result is. No type code is written in this branch.
                        Using frm As New frmCostCombination(dms.record(JobCard), i)
                            frm.ShowDialog()
                            dms.record(JobCard) = frm.JobCard
                        End Using
                    Case "8"
                        ' Unlike the "14" and "15" cases, these write straight into the first
                        ' subvalue and never call the warranty routine.
                        dms.data(JobCard, 104, i, 1) = "14"
                    Case "9"
                        dms.data(JobCard, 104, i, 1) = "15"
                    Case "10"
                        ' Code "8" is set before the dialog opens, so it stays even if no
                        ' sales-ledger account is chosen.
                        dms.data(JobCard, 104, i, 1) = "8"
                        Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SalesLedger)
                        If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                            dms.data(JobCard, 103, i, 1) = cas.AccountNumber
                        End If
                        ' Unlike the other branches, a failure while disposing here is not
                        ' swallowed and goes to the outer Catch, which restores the backup.
                        cas.Dispose() : cas = Nothing
                End Select
            Else
                ' This branch mirrors the "O" branch above, but uses fields 101 and 102 instead of
                ' 103 and 104.
                Select Case ComboBox1.SelectedIndex + 1
                    Case "1"
                        dms.data(JobCard, 102, i) = ""
                        dms.data(JobCard, 101, i) = "1"
                    Case "2"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        ' As in the "O" branch, a "14" or "15" already set by the warranty routine
                        ' wins over the code chosen in the combo.
                        If dms.data("JobCard", 101, i, 1) = "14" Then Exit Sub
                        If dms.data("JobCard", 101, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 101, i) = "2"
                    Case "14"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        If dms.data("JobCard", 101, i, 1) = "14" Then Exit Sub
                        If dms.data("JobCard", 101, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 101, i) = "14"
                    Case "15"
                        Dim cde As New DmsManufacturerInterfaces.Interfaces
                        dms.record(JobCard) = cde.ServiceWarrantyCostJobLine(dms.record(JobCard), i, 1)
                        If dms.data("JobCard", 101, i, 1) = "14" Then Exit Sub
                        If dms.data("JobCard", 101, i, 1) = "15" Then Exit Sub
                        dms.data(JobCard, 101, i) = "15"
                    Case "3"
                        Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)
                        If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                            dms.data(JobCard, 102, i) = cas.AccountNumber
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        Else
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        End If
                        ' Type "3" is written whether or not an internal account was picked.
                        dms.data(JobCard, 101, i) = "3"
                    Case "6"
                        If dms.data(JobCard, 99, 3) = "" Then
                            If clsDmsData.DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                                Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    dms.data(JobCard, 99, 3) = cas.AccountNumber
                                    dms.data(JobCard, 99, 4) = 1
                                    dms.data(JobCard, 102, i) = cas.AccountNumber
                                End If
                                Try : cas.Dispose() : cas = Nothing : Catch : End Try
                            End If
                        Else
                            dms.data(JobCard, 102, i) = dms.data(JobCard, 99, 3)
                        End If
                        ' As above, type "6" is set even if no lease account was chosen.
                        dms.data(JobCard, 101, i) = "6"
                    Case "5"
                        If dms.data("JobCard", 175) = "" Then
                            Dim cas As New frmCostInsurance(dms.record(JobCard))
                            If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                                dms.record(JobCard) = cas.Jobcard
                            End If
                            Try : cas.Dispose() : cas = Nothing : Catch : End Try
                        End If
                        dms.data(JobCard, 101, i) = "5"
                    Case "4"
                        If dms.data(JobCard, 35) <> "1" Then clsDmsData.DmsMsgbox("Not Sales Department Vehicle!", vbExclamation, "Sales Department Costing")
                        dms.data(JobCard, 101, i) = "4"
                    Case "7"
                        ' The returned JobCard replaces the record whatever the dialog result, and
                        ' no field 101 code is set here.
                        Using frm As New frmCostCombination(dms.record(JobCard), i)
                            frm.ShowDialog()
                            dms.record(JobCard) = frm.JobCard
                        End Using
                    Case "8"
                        dms.data("JobCard", 101, i, 1) = "14"
                    Case "9"
                        dms.data("JobCard", 101, i, 1) = "15"
                    Case "10"
                        ' Code "8" is written before the sales-ledger dialog, so cancelling leaves
                        ' the type set without an account.
                        dms.data("JobCard", 101, i, 1) = "8"
                        Dim cas As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SalesLedger)
                        If cas.ShowDialog = Windows.Forms.DialogResult.OK Then
                            dms.data("JobCard", 102, i, 1) = cas.AccountNumber
                        End If
                        cas.Dispose() : cas = Nothing
                End Select
            End If
        Catch ex As Exception
            ' Restoring the backup also undoes any earlier successful selections made in this
            ' form, not only the failed one.
            dms.record(JobCard) = dms.record("JobCardBak")
            clsDmsData.DmsMsgbox(ex.Message, vbExclamation, "Invoice Type")
        End Try
    End Sub

End Class
