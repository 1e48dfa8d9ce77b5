' Lets a user close a vehicle deal for one stock number. The constructor sends the "Data"
' parameters (stock number, close date, staff number, branch) to the test program and keeps its
' reply in "Record", which later handlers read. Load uses that reply to hide the branch input,
' lock the date, show notes, embed a sales analysis in the profit tab, and close the form when
' errors are reported. The close button checks the date and branch in "Data" before passing it to
' the closing program. Other buttons open cost and summary analysis forms for the same stock
' number.
Imports DorleVo
Imports TalvoTia
Friend Class frmCloseDeal
    Inherits TalvoTia.frmDmsBase

#Region "Variables"
    Dim _busy As Boolean = False
    Private _StockNo As String = ""
    ''' <summary>
    ''' True when field 7 of the check reply is empty; Load then clears the branch parameter and
    ''' hides the branch inputs.
    ''' </summary>
    Dim _sameBranch
#End Region

    Public Sub New(ByVal StockNo As String)

        'This call is needed by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Data", "PARAMETERS", "JUNK")
        dms.createrecord("Record", "PARAMETERS", "JUNK")
        dms.set_data("Data", 1, , , StockNo)
        dms.set_data("Data", 3, , , dmsuser.StaffNo)
        ' The check program receives the whole Data record, and its reply replaces Record; later
        ' handlers read fields 1 to 7 of it.
        dms.set_record("Record", dms.callprog("WIN.VEHICLES.TEST.CLOSE.DEAL", dms.record("Data")))
        If dms.data("Record", 7) = "" Then
            _sameBranch = True
        Else
            _sameBranch = False
        End If
        ' Data field 4 starts as the branch from Record field 7, and field 2 as the proposed close
        ' date from Record field 4; btnClose_Click validates both before submitting.
        dms.set_data("Data", 4, , , dms.data("Record", 7))  ' default
        dms.set_data("Data", 2, , , dms.data("Record", 4))
        _StockNo = StockNo
    End Sub

    Private Sub frmCloseDeal_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub frmCloseDeal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If _sameBranch Then
                ' Clearing the default branch means btnClose_Click skips the cross-branch prompt.
                dms.set_data("Data", 4, , , "")
                lblAccBranch.Visible = False
                txtBranchNo.Visible = False
            End If

            Me.pnlProbsInner.BackColor = Color.White
            Me.pnlProbsOuter.BackColor = Color.DarkBlue

            Dim frm As New VehicleSalesAnalysis
            frm.StockNo = dms.data("Data", 1)
            frm.MakeContained(Me.tabProfit)

            frm.Show()

            TabControl1.SelectedTabPage = TabClose
            ' A non-empty Record field 6 is the keyword btnOverrideDate_Click checks, so the date
            ' stays locked until that keyword is entered.
            If dms.data("Record", 6) <> "" Then
                txtDate.Enabled = False
                btnOverrideDate.Visible = True
            Else
                txtDate.Enabled = True
                btnOverrideDate.Visible = False
            End If

            ' "0" in field 1 marks failed checks; field 2 holds the messages, with value marks
            ' shown as spaces.
            If dms.data("Record", 1) = "0" Then        ' errors found do not allow close
                DorleVo.clsDmsData.DmsMsgbox("Cannot Close Deal!! Errors:" & ControlChars.NewLine & dms.data("Record", 2).Replace(DorleVo.clsDmsData.VM, " "), MsgBoxStyle.Exclamation, "Close Deal")
                Me.Close()
            End If

            If dms.data("Record", 3) <> "" Then
                ' Each Chr(253) separator in field 3 becomes a line break.
                TextBox1.Text = dms.data("Record", 3).Replace(Chr(253), ControlChars.NewLine)
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmCloseDeal.Load() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmCloseDeal.btnCancel_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Date Validation
            If dms.datanumeric("Data", 2) < dms.datanumeric("Record", 5) Then
                DorleVo.clsDmsData.DmsMsgbox("Error: Earliest Close date is " & dms.dataDate("Record", 5), MsgBoxStyle.Exclamation, "Invalid Close Date")
                Exit Sub
            End If
            If dms.datanumeric("Data", 2) > DorleVo.clsDmsData.Date() Then
                DorleVo.clsDmsData.DmsMsgbox("Error: Date cannot be in the future!", MsgBoxStyle.Exclamation, "Invalid Date")
                Exit Sub
            End If

            ' Confirmation is asked only when the branch differs from the user's own branch;
            ' answering No aborts.
            If dms.data("Data", 4) <> "" Then
                If (dms.data("Data", 4) <> dmsuser.BranchNo) Then
                    If DorleVo.clsDmsData.DmsMsgbox("The profit for this deal will be assign to branch " & dms.data("Data", 4) & "." & vbCrLf & "Continue?", MsgBoxStyle.YesNo, "Cross Branch Close") = MsgBoxResult.No Then Exit Sub
                End If
            End If
            ' A second value in field 4 means more than one branch was entered.
            If dms.data("Data", 4, 2) <> "" Then
                DorleVo.clsDmsData.DmsMsgbox("Only one branch can be selected to close the deal in!", MsgBoxStyle.Exclamation, "Only one branch allowed!")
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            ' In the reply, field 1 equal to "1" means closed, otherwise field 2 carries the
            ' reason; either way the form closes after the message.
            dms.createrecord("temp", "PARAMETERS", "JUNK")
            dms.set_record("temp", dms.callprog("WIN.VEHICLES.CLOSE.DEAL", dms.record("Data")))
            If dms.data("temp", 1) <> "1" Then ' Deal not closed
                Me.Show()
                DorleVo.clsDmsData.DmsMsgbox("Error: Deal not closed - " & dms.data("temp", 2))
            Else
                DorleVo.clsDmsData.DmsMsgbox("Deal Closed Ok", MsgBoxStyle.Information, "Deal Closed")
            End If
            Me.Cursor = Cursors.Default
            Me.Close()
            Exit Sub

        Catch ex As Exception
            ' Resets the cursor, because an exception skips the normal reset above.
            Me.Cursor = Cursors.Default
            WriteDiagnostics("QualaVel.frmCloseDeal.btnClose_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOverrideDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverrideDate.Click
        Try
            ' The typed keyword must equal Record field 6 exactly; a match unlocks the date and
            ' hides the button, anything else changes nothing.
            If dms.data("Record", 6) = dms.InputBox("Keyword", "Keyword to Allow Change of Close Date", True) Then
                Me.txtDate.Enabled = True
                btnOverrideDate.Visible = False
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmCloseDeal.btnOverrideDate_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtBranchNo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBranchNo.Load

    End Sub

    Private Sub btnCostAnalysis_Click(sender As Object, e As EventArgs) Handles btnCostAnalysis.Click
        Try
            ' Using disposes the modal form once it closes.
            Using frm As New frmCostsAnalysis(_StockNo)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmCloseDeal.btnCostAnalysis_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewSummary_Click(sender As Object, e As EventArgs) Handles btnViewSummary.Click
        Try
            ' The summary form is modeless and not disposed here, so it stays open independently
            ' of this form.
            Dim frm As New frmSummaryAnalysis(_StockNo)
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("frmCloseDeal_btnViewSummary_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
