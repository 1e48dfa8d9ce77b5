' Loads and saves the settings shown on a setup form. On load it reads parameter records into
' named dms records, fills the follow-up and group grids through server calls, shows a portal
' image from the server forms folder and prepares the email editor. Saving writes the edited
' follow-up row back and refreshes the follow-up list. Before each list call, the "tmp" record is
' recreated and used as the call's argument record.
Imports TalvoTia
Imports DorleVo
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports WinFormHtmlEditor
Imports System.IO

Partial Public Class frmSetup
    Inherits TalvoTia.frmDmsBase

#Region "Form Load G/L Options"
    Private Async Sub FrmSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            dms.createrecord("followup", "PARAMETERS", "FOLLOWUP.MESSAGE." & dmsuser.BranchNo, clsDmsData.ReadAction.Insert)
            dms.createrecord("followupType", "PARAMETERS", "TYPE.OF.FOLLOWUP", clsDmsData.ReadAction.Insert)
            dms.createrecord("GDPR", "PARAMETERS", "GDPR.SETTINGS", clsDmsData.ReadAction.Insert)
            ' Data cleansing is enabled only when field 1 of the GDPR record is exactly "1";
            ' fields 8 and 9 then set the two include checkboxes.
            If dms.data("GDPR") <> "1" Then
                'GDPR
                gdprSettingsP.Enabled = False
                gdprSettingsP.Text = "Data cleansing is disabled"
            Else
                If dms.data("GDPR", 8) = "1" Then
                    iNclCus.Checked = True
                Else
                    iNclCus.Checked = False
                End If
                If dms.data("GDPR", 9) = "1" Then
                    InclVe.Checked = True
                Else
                    InclVe.Checked = False
                End If

                dms.record("GDPR2") = dms.CallProg("WIN.GDPR.CALCULATE", dms.record("tmp"))
            End If

            dms.createrecord("UserDefined", "PARAMETERS", "CUSTOMER.USER.DEFINED.FIELDS", clsDmsData.ReadAction.Insert)
            dms.createrecord("VehicleUserDefined", "PARAMETERS", "WIN.VEHICLE.ID.NUMBERS", clsDmsData.ReadAction.Extract)
            dms.createrecord("Mandatory", "PARAMETERS", "CUSTOMER.MANDATORY.FIELDS", clsDmsData.ReadAction.Extract)
            dms.createrecord("Portal", "PARAMETERS", "PORTAL.TEXT", clsDmsData.ReadAction.Extract)

            PopulateTables()

            PopulateLetter()

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dmsuser.BranchNo

            ' Field 1 of the argument record carries the branch number, matching the
            ' branch-specific follow-up record read above.
            Await ListFollowups.PopulateCallAsync("WIN.FOLLOWUP.LIST", dms.record("tmp"), False)


            'GROUPS for mail marketing
            dms.CreateRecordOnly("tmp")
            ' The group list call is passed 0 in field 1 instead of a branch number.
            dms.data("tmp", 1) = 0

            Await rptGroups.PopulateCallAsync("WIN.SALES.CHOOSE.GROUP", dms.record("tmp"), False)


            PopulateDocMail()

            ' The DocMail tab is shown only for users holding that licence.
            tabDocMail.Visible = dmsuser.HasLicence("DocMail")
            Dim memoryStream As New System.IO.MemoryStream()
            Dim fileContent As Byte() = Nothing
            Try
                ' A failed read is ignored here, so fileContent can remain Nothing and the next
                ' block's handler logs the outcome.
                fileContent = dms.ReadFile(IO.Path.Combine(FolderHelper.ServerFormsDirectory, "portalimage.jpg"))
            Catch
            End Try

            Try
                If fileContent.Length = 0 Then
                Else
                    If fileContent.Length <> 0 Then
                        memoryStream.Write(fileContent, 0, fileContent.GetLongLength(0))
                        memoryStream.Position = 0
                        ' The bitmap is copied so the form's image does not depend on the stream
                        ' being open; the stream is disposed right after.
                        Using loaded As New Bitmap(memoryStream)
                            PortalIMG.BackgroundImage = New Bitmap(loaded)
                        End Using
                    End If
                    memoryStream.Dispose()
                End If

            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmSetup_Load. - Error: " & ex.Message)
            End Try

            dms.createrecord("DefEmail", "PARAMETERS", "DEFAULT.EMAIL." & dmsuser.BranchNo, clsDmsData.ReadAction.Extract)
            ' The stored email text has "ý" where the HTML has "&", so it is swapped back before
            ' loading into the editor.
            Dim LetText As String = dms.data("DefEmail").Replace("ý", "&")
            EmailEditor.Content.SetDocumentHtml(LetText)
            EmailEditor.BtnImage.Visible = False
            EmailEditor.BtnInsertYouTubeVideo.Visible = False
            EmailEditor.BtnNew.Visible = False
            EmailEditor.BtnOpen.Visible = False
            EmailEditor.BtnSave.Visible = False

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.frmSetup_Load - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Form save control"
    Private Async Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        ' _selrow is a zero-based grid row, while record values start at 1; for example, grid row
        ' 0 writes value 1. Field 1 takes the type text and field 5 takes column 0 of the focused
        ' group row.
        dms.data("followup", _selrow + 1, 1) = TypeFU.Text
        dms.data("followup", _selrow + 1, 5) = rptGroups.Item(rptGroups.GridView1.FocusedRowHandle, 0)

        dms.WriteRecord("followup")

        dms.CreateRecordOnly("tmp")
        add_New.Enabled = True
        dms.data("tmp", 1) = dmsuser.BranchNo

        ' The list is reloaded so it shows the row just written. The steps after it end add mode
        ' by hiding the toolbar and clearing _addNewItem.
        Await ListFollowups.PopulateCallAsync("WIN.FOLLOWUP.LIST", dms.record("tmp"), False)
        FOLLOWUPtoolbar.Visible = False


        _addNewItem = False

    End Sub
#End Region

End Class
