' Holds the closing, button and selection handlers of a settings form that stores its values in
' named records on the shared dms object. On close, edited controls are copied back into those
' records (HTML email, template extensions, licences, vehicle lookup options) and written out, and
' some are handed to back-end programs through CallProg. The extension table is filled by
' SetupDocmail from a value-mark separated list and joined back into the same form on close. The
' sub-company grid reuses one "sign" record whose first value is an action code and whose value
' 2,1 holds the selected row's key, shared between row selection and the add and delete buttons.
' The Motorvise helpers read one row of "motorviseSettings" per branch, using dmsuser.BranchNo as
' the value position.
Imports TalvoTia
Imports DevExpress.XtraScheduler
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports System.Security.Policy
Imports WinFormHtmlEditor.HtmlEditorControl
Imports Navigator.Packages.Authentication.Jwt.Models
Imports Navigator.Packages.Authentication.Jwt
Imports Plugins.Master.Motorvise.Services
Imports DorleVo
Imports EvlaTo

Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

#Region "Private Properties"
    ''' <summary>
    ''' Declared WithEvents so dmail_Process_Error receives the Process_Error event; it only holds
    ''' an instance while the test button handler runs.
    ''' </summary>
    Private WithEvents dmail As Mailing

    ''' <summary>
    ''' After closing - finished with frmGeneraSetup
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmDmsOnly_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Carriage returns and line feeds are stripped from the editor HTML before it is
            ' stored, so the record value holds the document on a single line.
            dms.Data("htmlEmail") = HtmlEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
            dms.WriteRecord("htmlEmail")
            dms.WriteRecord("Exp")
            ' The current "API" record is passed to the postcode back-end program as the form
            ' closes.
            dms.CallProg("WIN.SIMPLYPOSTCODE.SET", dms.Record("API"))

            ' The newhpi flag is only written when _newHpi is set; otherwise the stored record is
            ' left untouched.
            If _newHpi = True Then
                If chkNewHpi.Checked Then
                    dms.Data("newhpi") = "1"
                Else
                    dms.Data("newhpi") = "0"
                End If
                dms.WriteRecord("newhpi")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_frmGeneralSetup_Closing - Error: " & ex.Message)
        End Try
    End Sub
#End Region


#Region "Subs"
    ''' <summary>
    ''' Populate report with number of signable documnets
    ''' </summary>
    Private Sub RefreshReprot()
        ' Starts a new "sign" record whose value 1,1 is "L", the action code sent when only a
        ' listing is needed.
        dms.CreateRecordOnly("sign")
        dms.Data("sign", 1, 1) = "L"
        ' The grid fills asynchronously, so code after this call cannot rely on the rows already
        ' being loaded.
        SignableSubC.PopulateCallAsync("SIGNABLE.SUBCOMPANY", dms.Record("sign"))
    End Sub
    ''' <summary>
    ''' Copies vrm2 fields 10 to 25 into the counter labels; any exception, such as a non-numeric
    ''' value reaching FormatNumber, is logged and the remaining labels keep their old text.
    ''' </summary>
    Private Sub SetCounters()
        Try
            lblEtgCount.Text = dms.Data("vrm2", 10)
            lblCapCount.Text = dms.Data("vrm2", 11)
            lblPrevEtgCount.Text = dms.Data("vrm2", 12)
            lblPrevCapCount.Text = dms.Data("vrm2", 13)
            lblEtgValCount.Text = dms.Data("vrm2", 14)
            lblCapValCount.Text = dms.Data("vrm2", 15)
            lblPrevEtgValCount.Text = dms.Data("vrm2", 16)
            lblPrevCapValCount.Text = dms.Data("vrm2", 17)
            ' Averages are shown with two decimals, so a stored 3.456 shows as 3.46.
            lblEtgAve.Text = FormatNumber(dms.Data("vrm2", 18), 2)
            lblCapAve.Text = FormatNumber(dms.Data("vrm2", 19), 2)
            lblEtgValAve.Text = FormatNumber(dms.Data("vrm2", 20), 2)
            lblCapValAve.Text = FormatNumber(dms.Data("vrm2", 21), 2)
            lblTotEtg.Text = dms.Data("vrm2", 22)
            lblTotCap.Text = dms.Data("vrm2", 23)
            lblTotEtgVal.Text = dms.Data("vrm2", 24)
            lblTotCapVal.Text = dms.Data("vrm2", 25)
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_SetCounters - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Setup Form code"

    ''' <summary>
    ''' After closing - finished with frmGeneraSetup
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmGeneralSetup_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The form is hidden first, so it disappears from view while the record writes below are
        ' still running.
        Me.Hide()
        Try
            dms.WriteRecord("Keywords")
            dms.WriteRecord("SolvaTix")
            dms.WriteRecord("CyroniaWriteOff")
            dms.WriteRecord("Microsoft")

            ' Rebuilds the template-type text from the extension table, putting clsDmsData.VM
            ' between rows, so rows DOC and PDF become DOC, a value mark, then PDF. This is the
            ' reverse of the split in SetupDocmail.
            dmsTxtTemplateTypes.Text = ""
            For C = 1 To dmsTblExtensions.RowCount
                If dmsTxtTemplateTypes.Text.Length > 0 Then
                    dmsTxtTemplateTypes.Text += clsDmsData.VM
                End If
                dmsTxtTemplateTypes.Text += dmsTblExtensions.Data(C, 1)
            Next

            dms.WriteRecord("dmparams")
            'Write licence table
            If dms.Data("MobileLicence") = "1" Then
                If dms.Locate("Licences", "MobileValidation") = 0 Then
                    dms.Data("Licences", dms.Dcount("Licences") + 1) = "MobileValidation"
                End If
            Else
                ' The loop runs backwards so that deleting a value does not shift the positions
                ' still to be checked; every matching entry is removed, not just the first.
                For C = dms.Dcount("Licences") To 1 Step -1
                    If dms.Data("Licences", C) = "MobileValidation" Then
                        dms.Delete("Licences", C)
                    End If
                Next
            End If
            dms.WriteRecord("Licences")
            dms.WriteRecord("MobileValidation")
            ' The vrm2 parameters are only rebuilt when that record already exists; the finished
            ' record is sent to WIN.VRM2.PARAMS and the reply is kept as "vrm2Pars".
            If dms.RecordExists("vrm2") Then
                ' Fields 6 to 9 are read before any writes so their earlier values survive field 6
                ' being overwritten; they are then placed in fields 7 to 10.
                Dim Val1 As String = dms.Data("vrm2", 6)
                Dim Val2 As String = dms.Data("vrm2", 7)
                Dim Val3 As String = dms.Data("vrm2", 8)
                Dim Val4 As String = dms.Data("vrm2", 9)
                dms.Data("vrm2", 1) = "SET"
                dms.Data("vrm2", 2) = IIf(chkVrm2.Checked, "1", "0")
                dms.Data("vrm2", 4) = IIf(dmsCboDefaultNatCodeSystem.SelectedIndex = 0, "CAP", "GLASS")
                dms.Data("vrm2", 5) = IIf(chkVal.Checked, "1", "0")
                dms.Data("vrm2", 6) = IIf(chkEtgSpec.Checked, "1", "0")
                dms.Data("vrm2", 7) = Val1
                dms.Data("vrm2", 8) = Val2
                dms.Data("vrm2", 9) = Val3
                dms.Data("vrm2", 10) = Val4
                dms.Record("vrm2Pars") = dms.CallProg("WIN.VRM2.PARAMS", dms.Record("vrm2"))
            End If


        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_frmGeneralSetup_Closing - Error: " & ex.Message)
        End Try
    End Sub

#Region "SetupDocmail"
    Private Sub SetupDocmail()
        Dim Result() As String
        Try
            ' Empty parameters get defaults: extension list "DOC" (one table row) and payment
            ' method "0".
            If dms.Data("dmparams", 6) = "" Then
                dms.Data("dmparams", 6) = "DOC"
            End If
            If dms.Data("dmparams", 8) = "" Then
                dms.Data("dmparams", 8) = "0"
            End If

            pnlDocMailTop.BackColor = Color.DarkBlue
            pnlExts.BackColor = Color.DarkBlue
            pnlInfo.BackColor = Color.White

            ' Splits the stored extension list on the value mark, one table row per item; an empty
            ' item still produces a row.
            Result = dms.Data("dmparams", 6).ToString.Split(clsDmsData.VM)
            dmsTblExtensions.ClearTable()
            dmsTblExtensions.Cols = 1
            dmsTblExtensions.ColHeaderDesc(1) = "File Ext"
            dmsTblExtensions.ColWidth(1) = 106
            For Each item As String In Result
                dmsTblExtensions.AddRow(New String() {item})
            Next

            dmsCboPaymeth.Items.Clear()
            dmsCboPaymeth.Items.Add("TopUp")
            dmsCboPaymeth.Items.Add("Invoice")
            If dms.Data("dmparams", 8) = "" Then
                dms.Data("dmparams", 8) = "0"
                dmsCboPaymeth.Text = "0"
            End If
            ' Integer.Parse throws if the payment-method text is not a whole number; the Catch
            ' below then logs it and the combo keeps its previous selection. A value of 1 selects
            ' "Invoice", any other number selects "TopUp".
            If Integer.Parse(dmsTxtPaymentMethod.Text) = 1 Then
                dmsCboPaymeth.SelectedIndex = 1
            Else
                dmsCboPaymeth.SelectedIndex = 0
            End If

        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_SetupDocmail - Error: " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub dmsBtnSaveMailaDoc_Click(sender As Object, e As EventArgs) Handles dmsBtnSaveMailaDoc.Click
        ' Closing the form runs the closing handlers above, which do the actual saving.
        Me.Close()
    End Sub

    Private Sub dmsCboPaymeth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dmsCboPaymeth.SelectedIndexChanged
        Try
            ' Stores the selected index (0 for TopUp, 1 for Invoice) as the payment method text,
            ' the same number SetupDocmail parses back.
            dmsTxtPaymentMethod.Text = dmsCboPaymeth.SelectedIndex
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmsCboPaymeth_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnDmTest_Click(sender As Object, e As EventArgs) Handles dmsBtnDmTest.Click
        ' A new Mailing is built from the typed username, password and the two email fields, so
        ' unsaved entries on screen are what gets tested.
        dmail = New Mailing(dmsTxtUsername.Text, dmsTxtPassword.Text, dmsTxtEmError.Text, dmsTxtEmSuccess.Text)

        Dim MailingOptions As New MailingOptions

        Try
            dms.PleaseWait("Contacting Navigator Mail-a-Doc service...")

            ' Test service mode is used so the settings can be checked without sending a real
            ' mailing.
            MailingOptions.ServiceMode = DocMailParameters.ServiceMode.Test

            dmail.CreateNew(MailingOptions, "Test", "Testing Settings")

            Dim dDefault = dmail.GetBalance

            ' The balance from GetBalance is shown in pounds with two decimals, so 12.5 shows as
            ' £12.50.
            clsDmsData.DmsMsgbox("Success! The account balance is £" & FormatNumber(dDefault, 2), MsgBoxStyle.Information, "Navigator Mail-a-Doc")
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmsBtnDmTest_Click - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
            dmail = Nothing
            MailingOptions = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the Mailing object during a test; its message is shown to the user as a critical
    ''' box.
    ''' </summary>
    Private Sub dmail_Process_Error(Message As String) Handles dmail.Process_Error
        Try
            clsDmsData.DmsMsgbox(Message, MsgBoxStyle.Critical, "Navigator Mail-a-Doc")
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmail_Process_Error - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnRemoveExtension_Click(sender As Object, e As EventArgs) Handles dmsBtnRemoveExtension.Click
        Dim C As Integer
        Dim Extension As String
        Try
            ' CurrentSelectedRow is offset by one to match the table's 1-based row numbers, as
            ' used by Data(C, 1).
            Extension = dmsTblExtensions.Data(dmsTblExtensions.CurrentSelectedRow + 1, 1)
            ' Every row whose text equals the selected one is removed, walking backwards so row
            ' numbers stay valid after each DeleteRow.
            For C = dmsTblExtensions.RowCount To 1 Step -1
                If Extension = dmsTblExtensions.Data(C, 1) Then
                    dmsTblExtensions.DeleteRow(C)
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmsBtnRemoveExtension_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnAddExtension_Click(sender As Object, e As EventArgs) Handles dmsBtnAddExtension.Click
        Dim C As Integer
        Dim Extension As String
        Dim Duplicate As Boolean = False
        Try
            Extension = InputBox("Please enter the file the extension", "Navigator Mail-a-Doc")
            ' A non-zero length counts as True here; an empty entry, including a cancelled
            ' InputBox, adds nothing.
            If Len(Extension) Then
                For C = 1 To dmsTblExtensions.RowCount
                    ' The duplicate check ignores case, and new entries are stored upper-case, so
                    ' "pdf" is rejected when "PDF" is already listed.
                    If Extension.ToUpper = dmsTblExtensions.Data(C, 1).ToUpper Then
                        Duplicate = True
                        Exit For
                    End If
                Next
                If Duplicate = False Then
                    dmsTblExtensions.AddRow(New String() {Extension.ToUpper})
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmsBtnAddExtension_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Changes only apply when a vrm2 record exists. Index 0 maps to CAP, 1 to GLASS and anything
    ''' else to NONE, and the two text boxes are switched to different Amc positions for each
    ''' system.
    ''' </summary>
    Private Sub dmsCboDefaultNatCodeSystem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dmsCboDefaultNatCodeSystem.SelectedIndexChanged
        Try
            If dms.RecordExists("vrm2") Then
                If dmsCboDefaultNatCodeSystem.SelectedIndex = 0 Then
                    dms.Data("vrm2", 3) = "CAP"
                    dmsTxtMaxCall.Amc = 7
                    dmsTxtValLimit.Amc = 9
                ElseIf dmsCboDefaultNatCodeSystem.SelectedIndex = 1 Then
                    dms.Data("vrm2", 3) = "GLASS"
                    dmsTxtMaxCall.Amc = 6
                    dmsTxtValLimit.Amc = 8
                Else
                    dms.Data("vrm2", 3) = "NONE"
                    dmsTxtMaxCall.Amc = 30
                    dmsTxtValLimit.Amc = 31
                End If
                ' Reloads the bound controls so the text boxes show the values at their new Amc
                ' positions.
                dms.RefreshControls()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_dmsCboDefaultNatCodeSystem_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsTxtMaxCall_DmsUpdated() Handles dmsTxtMaxCall.DmsUpdated
    End Sub

    Private Sub chkSolvaTixOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkSolvaTixOn.CheckedChanged
        Try
            ' GroupBox1 is enabled exactly while the checkbox is ticked.
            If chkSolvaTixOn.Checked Then
                GroupBox1.Enabled = True
            Else
                GroupBox1.Enabled = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_chkSolvaTixOn_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub chkVrm2_CheckedChanged(sender As Object, e As EventArgs) Handles chkVrm2.CheckedChanged
        Try
            ' All four vehicle lookup options follow the main checkbox, so they can only be edited
            ' when it is ticked.
            chkEtgSpec.Enabled = chkVrm2.Checked
            chkVal.Enabled = chkVrm2.Checked
            dmsTxtMaxCall.Enabled = chkVrm2.Checked
            dmsCboDefaultNatCodeSystem.Enabled = chkVrm2.Checked
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_chkVrm2_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnMassVrm_Click(sender As Object, e As EventArgs) Handles btnMassVrm.Click
        Try
            ' Opened modeless, so this form stays usable while the vehicles window is open.
            Dim frmox As New frmVRMVehicles
            frmox.Show()
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_btnMassVrm_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.CreateRecordOnly("Result")
            ' Sends the "Licence" record to the licence install program and shows the first value
            ' of its reply.
            dms.Record("Result") = dms.CallProg("WIN.LICENCE.INSTALL", dms.Record("Licence"))
            clsDmsData.DmsMsgbox(dms.Data("Result", 1), MsgBoxStyle.Information, "Licence Key")
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            ' Any exception from the HPI test is both logged and shown to the user.
            Dim HPI = New MinoZa.Hpi
            HPI.HpiTest()
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnly_DmsButton2_Click - Error: " & ex.Message)
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "HPI Test")
        End Try
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        ' A fresh "tmp" record with "Calc" in its first value asks the back-end program to run the
        ' calculation; the report fills asynchronously.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1) = "Calc"
        DmsReport1.PopulateCallAsync("WIN.GDPR.CALCULATE", dms.Record("tmp"))
    End Sub

    Private Sub btnMassMOT_Click(sender As Object, e As EventArgs) Handles btnMassMOT.Click
        ' Shown modally, so Dispose only runs after the user closes it.
        Dim frmX As New frmMassMot
        frmX.ShowDialog()
        frmX.Dispose()
    End Sub

    Private Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click
        CompanyName.Text = ""
        Email.Text = ""
        UserName.Text = ""
        ' Clears the entry fields and the selection flag, so the next add creates a new sub
        ' company.
        colSelect = False
    End Sub

    ''' <summary>
    ''' Remembers that a grid row was picked and stores its key column in value 2,1 of "sign", for
    ''' the edit and delete buttons to send.
    ''' </summary>
    Private Sub SignableSubC_RowSelected2(row As Integer) Handles SignableSubC.RowSelected2
        colSelect = True
        dms.Data("sign", 2, 1) = SignableSubC.Item(row, 0)
        CompanyName.Text = SignableSubC.Item(row, 1)
        Email.Text = SignableSubC.Item(row, 2)
    End Sub

    Private Sub DmsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton5.Click
        ' Both company name and email must be filled; otherwise nothing is sent.
        If CompanyName.Text = "" Or Email.Text = "" Then
            clsDmsData.DmsMsgbox("Please filll in all fields.", MsgBoxStyle.Critical, "Add sub company")
            Exit Sub
        Else
            ' Action code "E" edits the selected sub company and "C" creates a new one.
            If colSelect Then
                dms.Data("sign", 1) = "E"
            Else
                dms.Data("sign", 1) = "C"
            End If
            dms.CreateRecordOnly("respond")
            dms.Record("respond") = dms.CallProg("SIGNABLE.SUBCOMPANY", dms.Record("sign"))
            ' A first reply value of 0 means failure; the second value holds the message, and the
            ' entry fields are left as typed.
            If dms.Data("respond", 1) = 0 Then
                clsDmsData.DmsMsgbox(dms.Data("respond", 2), MsgBoxStyle.Critical, "Errror creating sub company")
                Exit Sub
            End If
        End If
        CompanyName.Text = ""
        Email.Text = ""
        UserName.Text = ""
        colSelect = False
        ' After a successful call the fields, selection flag and sign record are reset, and the
        ' grid is reloaded.
        dms.CreateRecordOnly("sign")

        RefreshReprot()
    End Sub

    Private Sub DmsButton6_Click(sender As Object, e As EventArgs) Handles DmsButton6.Click
        dms.Data("sign", 1) = "D"
        ' Delete action "D" is only sent when a row key has been stored by a grid selection.
        If dms.Data("sign", 2, 1) <> "" Then
            dms.CreateRecordOnly("respond")
            dms.Record("respond") = dms.CallProg("SIGNABLE.SUBCOMPANY", dms.Record("sign"))
            colSelect = False
            RefreshReprot()
        End If
    End Sub

    Private Sub WriteMotorviseSettings()
        dms.WriteRecord("motorviseSettings")
    End Sub

    Private Sub WriteForce24Settings()
        dms.WriteRecord("force24Settings")

        ' An empty temporary record is passed to the back-end program that fills the second
        ' report; it loads asynchronously.
        dms.CreateRecordOnly("force24Tmp")

        DmsReport2.PopulateCallAsync("WIN.POPULATE.FORCE24.PARAM", dms.Record("force24Tmp"))
    End Sub

    ''' <summary>
    ''' Builds a service from the current branch's row: values 2 to 4 form the token request, value
    ''' 1 and value 5 are passed to the constructor in that order.
    ''' </summary>
    Private Function InitializeMotorvise() As MotorviseService
        Dim tokenRepository As New QmJwtTokenRepository()
        Dim tokenRequest As New MotoriviseTokenRequest With {
            .DealerName = dms.Data("motorviseSettings", dmsuser.BranchNo, 2),
            .DealerPassword = dms.Data("motorviseSettings", dmsuser.BranchNo, 3),
            .DealerEmail = dms.Data("motorviseSettings", dmsuser.BranchNo, 4)
        }

        Return New MotorviseService(
            tokenRepository,
            dms.Data("motorviseSettings", dmsuser.BranchNo, 1),
            dms.Data("motorviseSettings", dmsuser.BranchNo, 5),
            tokenRequest)
    End Function

    Private Sub SetMotorviseGenerateAccountButton()
        ' A value of "1" in field 7 disables the account button; nothing here enables it again.
        If dms.Data("motorviseSettings", dmsuser.BranchNo, 7) = "1" Then
            BtnGenerateMotorviseAccount.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks fields 1 to 6 of the branch's row in order and reports only the first empty one,
    ''' returning False; True only when all six have a value.
    ''' </summary>
    Private Function MotorviseSettingsValid() As Boolean
        If StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 1)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Enpoint url cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        ElseIf StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 2)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Dealer name cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        ElseIf StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 3)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Dealer password cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        ElseIf StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 4)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Dealer email cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        ElseIf StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 5)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Authentication url cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        ElseIf StringExtensions.IsNullOrEmpty(dms.Data("motorviseSettings", dmsuser.BranchNo, 6)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Api key cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Points each Motorvise control at the current branch's value position, so reading and saving
    ''' use that branch's row.
    ''' </summary>
    Private Sub SetMotorviseTextBoxAmc()
        TxtMotorviseEndpointUrl.Amc = dmsuser.BranchNo
        TxtMotorviseDealerName.Amc = dmsuser.BranchNo
        TxtMotorviseDealerPassword.Amc = dmsuser.BranchNo
        TxtMotorviseDealerEmail.Amc = dmsuser.BranchNo
        TxtMotorviseAuthUrl.Amc = dmsuser.BranchNo
        TxtMotorviseApiKey.Amc = dmsuser.BranchNo
        ChkMotorviseAccountCreated.Amc = dmsuser.BranchNo
    End Sub

End Class
