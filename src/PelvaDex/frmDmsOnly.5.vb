' Runs the setup form's load, save and lookup handlers, which share named records in the dms
' object. The load handler creates or reads the parameter records, such as VehicleMonitoring,
' vrm2, force24Settings and motorviseSettings, and the later handlers read and write them, so the
' form must load first. It enables or disables tabs by staff number and licence. It re-targets
' bound text boxes by setting their Amc or Vmc, then calls RefreshControls so the controls show
' the new positions. Force24 and Motorvise settings are saved only after their validators pass.
Imports System.Threading.Tasks
Imports System.Web
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia
Imports DmsManufacturerInterfaces
Imports Extensions.Http
Imports Plugins.Master.Motorvise
Imports Plugins.Master.Motorvise.Models
Imports Plugins.Master.Motorvise.Services

Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Checks Force24 attributes 1 to 4 in order and stops at the first empty one, so the user sees
    ''' one message at a time. The save button writes only when this returns True.
    ''' </summary>
    Private Function Force24SettingsValid() As Boolean
        If dms.data("force24Settings", 1, 0, 0).IsNullOrEmpty Then
            XtraMessageBox.Show("Enpoint url cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("force24Settings", 2, 0, 0).IsNullOrEmpty Then
            XtraMessageBox.Show("Dealer id cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("force24Settings", 3, 0, 0).IsNullOrEmpty Then
            XtraMessageBox.Show("Dealer secret cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("force24Settings", 4, 0, 0).IsNullOrEmpty Then
            XtraMessageBox.Show("Authentication url cannot be empty!", "Hey!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes and confirms only when MotorviseSettingsValid returns True. Otherwise nothing is
    ''' saved and the validator's own messages are what the user sees.
    ''' </summary>
    Private Sub BtnSaveMotorviseSettings_Click(sender As Object, e As EventArgs) Handles BtnSaveMotorviseSettings.Click
        If MotorviseSettingsValid() Then
            WriteMotorviseSettings()
            XtraMessageBox.Show("Motorvise settings saved!", "Yeeaaaah!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub BtnSaveForce24Settings_Click(sender As Object, e As EventArgs) Handles BtnSaveForce24Settings.Click
        If Force24SettingsValid() Then
            WriteForce24Settings()
            XtraMessageBox.Show("Force24 settings saved!", "Yeeaaaah!", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' The watch-list call runs only when the monitoring checkbox is ticked and the user answers
    ''' Yes. The form closes in every case.
    ''' </summary>
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        If ChkMonitorSolution.Checked = True Then
            'add to monitoring solution
            If DorleVo.clsDmsData.DmsMsgbox("Do you want to add vehicle to a watch list?", MsgBoxStyle.YesNo, "Add vehicle") = MsgBoxResult.Yes Then

                ' Builds a fresh request record with mode "1" and VehicleMonitoring attribute 3.
                ' btnHowManyRec sends mode "0" and attribute 2 instead. The call is asynchronous,
                ' so closing the form does not wait for its result.
                dms.CreateRecordOnly("NumOfVeh")
                dms.data("NumOfVeh", 1, 0, 0) = "1"
                dms.data("NumOfVeh", 2, 0, 0) = dms.data("VehicleMonitoring", 3, 0, 0)
                dms.CallProgAsync("VEHICLE.MONITORING.SOLUTION", dms.record("NumOfVeh"))
                ' Stores the server name in attribute 4, value 1, before VehicleMonitoring is
                ' written back.
                dms.data("VehicleMonitoring", 4, 1, 0) = dms.ServerName
                dms.WriteRecord("VehicleMonitoring")

            End If
        End If

        Me.Close()
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Looks up the selected key among the values of attribute 31. The text box is then pointed at
    ''' the value with the same position in attribute 32, or one past the end when the key is
    ''' missing. For example, with 3 values in attribute 32 and a new key, Vmc becomes 4, so typing
    ''' appends.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Dim count As String = dms.data("force24Settings", 32, 0, 0)
        Dim loc As Integer = dms.locate("force24Settings", DmsLookup2.SelectedText.ToString, 31)
        If loc = 0 Then
            DmsTextBox20.Vmc = dms.Dcount("force24Settings", 32) + 1
        Else
            DmsTextBox20.Vmc = loc
        End If
        dms.refreshcontrols()

    End Sub

    ''' <summary>
    ''' Keeps attributes 31 (keys) and 32 (values) parallel. Clearing the text of an existing key
    ''' deletes both entries at that position, and Vmc moves back to the append position. Settings
    ''' are written after every edit, whichever branch ran.
    ''' </summary>
    Private Sub DmsTextBox20_DmsUpdated() Handles DmsTextBox20.DmsUpdated

        Dim loc As Integer = dms.locate("force24Settings", DmsLookup2.SelectedText.ToString, 31)
        If loc <> 0 And DmsTextBox20.Text = "" Then
            dms.Delete("force24Settings", 31, loc)
            dms.Delete("force24Settings", 32, loc)
            DmsTextBox20.Vmc = dms.Dcount("force24Settings", 32) + 1
        End If


        If loc = 0 And DmsTextBox20.Text <> "" Then

            ' Appends the new key at the count of 31 plus 1. It lines up with the value only while
            ' 31 and 32 hold the same number of values, because the lookup handler set Vmc from
            ' the count of 32.
            dms.data("force24Settings", 31, dms.Dcount("force24Settings", 31) + 1, 0) = DmsLookup2.SelectedText.ToString
        End If

        WriteForce24Settings()
        dms.refreshcontrols()

    End Sub

    ''' <summary>
    ''' Runs the monitoring program synchronously. Its reply replaces the NumOfVeh record, so the
    ''' refreshed controls show the returned figures.
    ''' </summary>
    Private Sub btnHowManyRec_Click(sender As Object, e As EventArgs) Handles btnHowManyRec.Click
        dms.CreateRecordOnly("NumOfVeh")
        dms.data("NumOfVeh", 1, 0, 0) = "0"
        dms.data("NumOfVeh", 2, 0, 0) = dms.data("VehicleMonitoring", 2, 0, 0)
        dms.record("NumOfVeh") = dms.CallProg("VEHICLE.MONITORING.SOLUTION", dms.record("NumOfVeh"))
        dms.RefreshControls()
    End Sub

    Private Sub DmsCheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox10.CheckedChanged

    End Sub

    Private Sub Tabpages1_Click(sender As Object, e As EventArgs) Handles Tabpages1.Click

    End Sub

    ''' <summary>
    ''' Any exception inside the Try is logged and skips the remaining Try steps, including the
    ''' licence-gated reads. The API record after the Try is still built.
    ''' </summary>
    Private Async Sub frmGeneralSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            HtmlEditor.BtnInsertYouTubeVideo.Visible = False
            HtmlEditor.BtnNew.Visible = False
            HtmlEditor.BtnOpen.Visible = False
            HtmlEditor.BtnSave.Visible = False
            HtmlEditor.BtnBodyStyle.Visible = False

            RefreshReprot()
            'access parameters
            dms.CreateRecord("VehicleMonitoring", "PARAMETERS", "VEHICLE.MONITORING.SETTINGS")
            'populate html editor
            dms.CreateRecord("htmlEmail", "DMS.TEXT", "WELCOME.EMAIL")
            HtmlEditor.Content.SetDocumentHtml(dms.data("htmlEmail", 1, 0, 0))

            dms.CreateRecord("hpisetup", "PARAMETERS", "HPI.SETUP")
            ' The HPI checkbox is shown, and NEW.HPI read, only when attribute 1 or 2 of HPI.SETUP
            ' is set. _newHpi follows the same test.
            If dms.data("hpisetup", 1, 0, 0) = "" And dms.data("hpisetup", 2, 0, 0) = "" Then
                chkNewHpi.Visible = False
                _newHpi = False
            Else
                dms.CreateRecord("newhpi", "PARAMETERS", "NEW.HPI")
                chkNewHpi.Checked = dms.data("newhpi", 1, 0, 0) = "1"
                chkNewHpi.Visible = True
                _newHpi = True
            End If
            dms.CreateRecord("Exp", "PARAMETERS", "GDPR.SETTINGS", 3)

            dms.CreateRecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS")
            dms.CreateRecord("SolvaTix", "PARAMETERS", "EXPERIAN.CDC")
            dms.CreateRecord("CyroniaWriteOff", "PARAMETERS", "CYRONIA.WRITE.OFF")
            dms.CreateRecord("Licences", "PARAMETERS", "LICENCED.PRODUCTS")
            dms.CreateRecord("MobileValidation", "PARAMETERS", "MOBILE.VALIDATE.LICENCE")

            dms.CreateRecord("dmparams", "PARAMETERS", "DOCMAIL.PARAMS")

            dms.CreateRecord("Microsoft", "PARAMETERS", "MICROSOFT.AUTHENTICATION")
            dms.CreateRecordOnly("MobileLicence")


            TabPage6.PageVisible = False


            ' Sets MobileLicence to "1" when "MobileValidation" appears in the licensed products
            ' record, otherwise "0".
            If dms.Locate("Licences", "MobileValidation") <> 0 Then
                dms.data("MobileLicence", 1, 0, 0) = CType(1, String)
            Else
                dms.data("MobileLicence", 1, 0, 0) = CType(0, String)
            End If

            ' An empty validation value defaults to 250.
            If dms.data("MobileValidation", 1, 0, 0) = "" Then
                dms.data("MobileValidation", 1, 0, 0) = CType(250, String)
            End If

            SetupDocmail()


            dms.CreateRecordOnly("SolvaTixOn")

            ' Only staff number "1" can change the SolvaTix settings and use tabs 3 and 4.
            If dmsUser.StaffNo = "1" Then
                chkSolvaTixOn.Enabled = True
                txtSolvaTixUser.Enabled = True
                TabPage3.Enabled = True
                TabPage4.Enabled = True

            Else
                chkSolvaTixOn.Enabled = False
                txtSolvaTixUser.Enabled = False
                TabPage3.Enabled = False
                TabPage4.Enabled = False
            End If

            Panel1.BackColor = Color.White
            Panel2.BackColor = Color.DarkBlue
            pnlUsageTitle.BackColor = Color.DarkBlue
            pnlUsageDets.BackColor = Color.White
            pnlUsage.BackColor = Color.White

            ttHelp.SetToolTip(chkEtgSpec, "This service will incur a cost if the default National Code systemis not set to Euro Tax Glass!")


            dms.CreateRecordOnly("vrm2")
            dms.CreateRecordOnly("vrm2Pars")

            dms.data("vrm2Pars", 1, 0, 0) = "GET"
            ' The GET call fills vrm2. Attribute 1 holds the VRM2 flag, 3 the valuation system,
            ' and 4 and 5 the checkbox flags read below.
            dms.record("vrm2") = dms.CallProg("WIN.VRM2.PARAMS", dms.record("vrm2Pars"))
            chkVrm2.Checked = dms.data("vrm2", 1, 0, 0) = "1"

            ' Chooses which attributes the max-call and value-limit boxes bind to. CAP uses 7 and
            ' 9 with index 0, GLASS uses 6 and 8 with index 1, and any other value, empty
            ' included, uses 30 and 31 with index 0. RefreshControls must follow so the boxes show
            ' the new attributes.
            If dms.data("vrm2", 3, 0, 0) = "CAP" Then

                dmsTxtMaxCall.Amc = 7
                dmsTxtValLimit.Amc = 9
                dmsCboDefaultNatCodeSystem.SelectedIndex = 0

            ElseIf dms.data("vrm2", 3, 0, 0) = "GLASS" Then

                dmsTxtMaxCall.Amc = 6
                dmsTxtValLimit.Amc = 8
                dmsCboDefaultNatCodeSystem.SelectedIndex = 1

            Else
                dmsCboDefaultNatCodeSystem.SelectedIndex = 0
                dmsTxtMaxCall.Amc = 30
                dmsTxtValLimit.Amc = 31

            End If

            dms.RefreshControls()

            chkVal.Checked = dms.data("vrm2", 4, 0, 0) = "1"
            chkEtgSpec.Checked = dms.data("vrm2", 5, 0, 0) = "1"

            SetCounters()

            ' Without the licence the tab is disabled and motorviseSettings is never read, so its
            ' handlers assume the licence.
            If dms.hasLicence("MOTORVISE") Then
                SetMotorviseGenerateAccountButton()
                SetMotorviseTextBoxAmc()
                Await ReadMotorviseSettings()
            Else
                TpMotorviseSettings.Enabled = False
            End If

            If dms.hasLicence("FORCE24") Then
                Await ReadForce24Settings()
            Else
                TbpForce24.Enabled = False
            End If
        Catch ex As Exception
            ' Errors are only written to diagnostics. The user gets no message and the form stays
            ' open.
            WriteDiagnostics($"frmDmsOnly_frmGeneralSetup_Load - Error: {ex.Message}")
        End Try

        dms.CreateRecordOnly("TMP")
        dms.CreateRecordOnly("API")

        dms.record("TMP").StringVal = Extensions.[Global].Settings.SystemParameters


        dms.record("TMP").StringVal.Split(AM)

        ' Locate returns the position of each key name in attribute 1. The value at the same
        ' position in attribute 2 is copied, and a missing key gives an empty string. For example,
        ' if "UserId" is the 3rd value of attribute 1, API attribute 2 gets value 3 of TMP
        ' attribute 2.
        Dim postcodeApiPos As Integer = dms.Locate("TMP", "SimplyPostcodeAPI", 1)
        Dim userIdPos As Integer = dms.Locate("TMP", "UserId", 1)
        Dim countryCodePos As Integer = dms.Locate("TMP", "CountryCode", 1)

        dms.data("API", 1, 0, 0) = If(postcodeApiPos = 0, "", dms.data("TMP", 2, postcodeApiPos, 0))
        dms.data("API", 2, 0, 0) = If(userIdPos = 0, "", dms.data("TMP", 2, userIdPos, 0))
        dms.data("API", 3, 0, 0) = If(countryCodePos = 0, "", dms.data("TMP", 2, countryCodePos, 0))

    End Sub

    ''' <summary>
    ''' Awaits the read so the calls after it in the load handler see the settings.
    ''' </summary>
    Private Async Function ReadMotorviseSettings() As Task
        Await dms.ReadRecordAsync("motorviseSettings", "PARAMETERS", "MOTORVISE.API.SETTINGS")
    End Function

#Region "Force24 settings"

    ''' <summary>
    ''' Reads the settings before the report is populated from an empty force24Tmp record. The
    ''' lookup handlers then index into force24Settings.
    ''' </summary>
    Private Async Function ReadForce24Settings() As Task
        Await dms.ReadRecordAsync("force24Settings", "PARAMETERS", "FORCE24.SETUP")
        dms.CreateRecordOnly("force24Tmp")
        Await DmsReport2.PopulateCallAsync("WIN.POPULATE.FORCE24.PARAM", dms.record("force24Tmp"))
    End Function

#End Region

#Region "Motorvise account generation"

    ''' <summary>
    ''' Uses the user's branch number as the attribute index, so each branch keeps its own settings
    ''' in one attribute. Values 2, 3, 4 and 6 supply the request fields. Failures are shown to the
    ''' user rather than thrown, so the returned Task never faults.
    ''' </summary>
    Private Async Function GenerateMotorviseAccount() As Task
        Dim motorviseService As MotorviseService = InitializeMotorvise()
        Try
            Dim request As New CreateAccountRequest With {
                .FunctionName = "createAccount",
                .Parameters = New CreateAccountParameters With {
                    .DealerName = dms.data("motorviseSettings", TalvoTia.frmDmsBase.dmsUser.BranchNo, 2, 0),
                    .DealerPassword = dms.data("motorviseSettings", TalvoTia.frmDmsBase.dmsUser.BranchNo, 3, 0),
                    .DealerEmail = dms.data("motorviseSettings", TalvoTia.frmDmsBase.dmsUser.BranchNo, 4, 0),
                    .ActivationKey = dms.data("motorviseSettings", TalvoTia.frmDmsBase.dmsUser.BranchNo, 6, 0)
                    }
            }
            Dim generateResult = Await motorviseService.GenerateAccountAsync(request)
            ' Only HTTP 200 marks value 7 as "1" and saves it. SetMotorviseGenerateAccountButton
            ' is then called again so the button reflects the saved flag.
            If generateResult.Status = HttpStatusCode.OK Then
                dms.data("motorviseSettings", TalvoTia.frmDmsBase.dmsUser.BranchNo, 7, 0) = "1"
                WriteMotorviseSettings()
                XtraMessageBox.Show($"Motorvise account successfully created!", "Yeeaaaah!", MessageBoxButtons.OK)
                SetMotorviseGenerateAccountButton()
            Else
                XtraMessageBox.Show($"Got some problem creating an account on Motorvise.{vbNewLine}Details: {generateResult.Result}.", "Ooops!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"frmDmsOnly_GenerateMotorviseAccount - Error: {ex.Message}")
            XtraMessageBox.Show($"Got some problem creating an account on Motorvise.{vbNewLine}Details: {ex.Message}.", "Ooops!", MessageBoxButtons.OK)
        End Try


    End Function

#End Region

End Class
