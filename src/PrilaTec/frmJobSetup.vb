' Edits one job record, held in the shared dms store under the name "Job" and read at load by the
' code passed to the constructor. Load fills the colour list from the KnownColor names, tints the
' preview box from field 11, lists the job's times, and stores the position of field 13 within the
' VHC templates table in field 1 of a "template" record. Change events show or hide the MOT group
' from field 4, retint the preview and write the template into field 13. Update stamps field 5
' with the page and writes the record back.
Imports System.Drawing
Imports System.Windows.Forms
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia
Imports System.ComponentModel.DataAnnotations
Public Class frmJobSetup
    ''' <summary>
    ''' Page number written into field 5 of the job when the user confirms.
    ''' </summary>
    Private ReadOnly _JobPage As Integer
    Private ReadOnly _JobCode As String
    Public Sub New(ByVal JobPage As Integer, ByVal JobCode As String)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _JobCode = JobCode
        _JobPage = JobPage
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frmJobSetup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Must run first, because every later read of "Job" depends on this record being
            ' loaded.
            dms.createrecord("Job", "JOB.TEXT", _JobCode, clsDmsData.ReadAction.Read)
            PopulateColours()
            ' An empty colour field leaves the preview box at its default colour.
            If dms.get_data("Job", 11, 0, 0) <> "" Then
                txtColor.BackColor = Color.FromName(dms.get_data("Job", 11, 0, 0))
            End If
            PopulateJobTimes()
            dms.CreateRecordOnly("template")
            dms.createrecord("VhcTemplates", "PROFILE.TABLES", "VHC.TEMPLATES", clsDmsData.ReadAction.Read)
            ' The result of locate is stored as text, so the template record holds where the job's
            ' template code sits in the table.
            dms.set_data("template", 1, 0, 0, CStr(dms.locate("VhcTemplates", dms.get_data("Job", 13, 0, 0), 1, 0)))
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_frmJobSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpdate.Click
        Try
            ' Field 5 is set only here, so the page is saved only when the user confirms.
            dms.set_data("Job", 5, 0, 0, CStr(_JobPage))
            dms.WriteRecord("Job")
            ' If the write throws, the catch skips this line, so the form stays open.
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateJobTimes()
        Try
            dms.CreateRecordOnly("tmp")
            ' The job code goes into field 1 of a scratch record, which is passed as the call's
            ' argument.
            dms.set_data("tmp", 1, 0, 0, _JobCode)
            rptJobTimes.PopulateCallAsync("WIN.WORKS.JOB.TIMES", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_PopulateJobTimes - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptJobTimes_RowSelected(ByVal RowNo As Integer) Handles rptJobTimes.RowSelected
        Try
            ' Column 0 of the chosen row identifies the time entry opened for editing.
            Dim maintenance_form As New frmJobTimes(_JobCode, rptJobTimes.Item(RowNo, 0))
            maintenance_form.ShowDialog()
            ' A failure to dispose is ignored, so the list still refreshes.
            Try
                maintenance_form.Dispose()
                maintenance_form = Nothing
            Catch
            End Try
            PopulateJobTimes()

        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_rptJobTimes_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddTime_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddTime.Click
        Try
            Dim maintenance_form As New frmJobTimes(_JobCode)
            maintenance_form.ShowDialog()
            maintenance_form.Dispose()
            PopulateJobTimes()

        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_btnAddTime_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' The MOT group is shown only when field 4 is exactly "2".
            If dms.get_data("Job", 4, 0, 0) = "2" Then
                grpMot.Visible = True
            Else
                grpMot.Visible = False

            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnChangeColour_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ColorDialog1.AnyColor = False
            ColorDialog1.SolidColorOnly = True
            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                ' The colour is saved as its KnownColor name, the same form that Color.FromName
                ' reads back elsewhere.
                dms.set_data("Job", 11, 0, 0, ColorDialog1.Color.ToKnownColor.ToString)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_btnChangeColour_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateColours()
        Dim colorArray() As String
        Try
            ' The same names serve as both the shown text and the stored value, so field 11 holds
            ' a name that Color.FromName accepts.
            colorArray = [Enum].GetNames(GetType(KnownColor))
            txtColorList.Description = colorArray
            txtColorList.Value = colorArray
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_PopulateColours - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtColorList_DmsChanged() Handles txtColorList.DmsChanged
        Try
            txtColor.BackColor = Color.FromName(dms.get_data("Job", 11, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmJobSetup.vb_txtColorList_DmsChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnClearTemplate_Click(sender As Object, e As EventArgs) Handles btnClearTemplate.Click
        dms.set_data("Job", 13, 0, 0, "")
        ' The dropdown is cleared as well, so its display matches the empty field.
        ddlVhcTemplate.ClearSelectedItem()
    End Sub

    Private Sub ddlVhcTemplate_DmsChanged() Handles ddlVhcTemplate.DmsChanged
        ' Field 13 holds the selected text, which Load later looks up in the templates table.
        dms.set_data("Job", 13, 0, 0, ddlVhcTemplate.SelectedText)
    End Sub
End Class
