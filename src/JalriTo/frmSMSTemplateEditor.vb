''' <summary>
''' Edits the stored SMS text for a chosen template at the user's branch. Loading fills the field
''' picker through a DMS call and builds the template list from three fixed names plus jobs enabled
''' for this branch. Choosing a template loads its record into "save", which OK writes back and
''' Cancel discards. Picking a field row inserts its text at the cursor, and line breaks are
''' stripped both while typing and on save.
''' </summary>
Public Class frmSMSTemplateEditor

    Private Sub frmSMSTemplateEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmpA")
        dms.set_data("tmpA", 1, 0, 0, "3")
        DmsFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.get_record("tmpA"))
        dms.createrecord("Fields", "DMS.TEXT", "MIMETO.FIELDS", DorleVo.clsDmsData.ReadAction.None)
        Dim tObj As String = "jobs"
        dms.createrecord(tObj, "PARAMETERS", "MIMETO.JOBS", DorleVo.clsDmsData.ReadAction.None)
        Dim ItemCnt As Integer = dms.Dcount(tObj, 1, 0)
        Dim Branch As Integer = dmsuser.BranchNo
        template.Items.Add("MOT")
        template.Items.Add("SERVICE")
        template.Items.Add("SERVICE/MOT")
        ' Job rows start at index 3, and column Branch+1 holds 1 when the job is enabled; for
        ' branch 3 that is column 4.
        For Index As Integer = 3 To ItemCnt
            If dms.get_data(tObj, Branch + 1, Index, 0) = 1 Then
                template.Items.Add(dms.get_data(tObj, 1, Index, 0))
            End If
        Next Index
        ' Setting the index raises SelectedIndexChanged, which loads "save"; OK depends on that
        ' record existing.
        template.SelectedIndex = 0

    End Sub

    Private Sub template_SelectedIndexChanged(sender As Object, e As EventArgs) Handles template.SelectedIndexChanged
        Dim p As String = ".SMS"
        Dim tp As String = template.Items(template.SelectedIndex)
        ' The record key combines template name and branch, e.g. "MIMETO.MOT.SMS.3" for MOT at branch
        ' 3; Save writes whichever template was loaded last.
        dms.createrecord("save", "PARAMETERS", "MIMETO." & tp & p & "." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.None)
        TbDescription.Text = dms.get_data("save", 2, 0, 0)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        dms.set_data("save", 1, 0, 0, "SMS")
        ' CR and LF are removed so the template is stored as one line.
        dms.set_data("save", 2, 0, 0, TbDescription.Text.Replace(Chr(13), "").Replace(Chr(10), ""))
        dms.WriteRecord("save")
        TbDescription.Text = dms.get_data("save", 2, 0, 0)
    End Sub

    Private Sub DmsFields_RowSelected(RowNo As Integer) Handles DmsFields.RowSelected
        Dim SelText As String = ""
        SelText = DmsFields.get_data(RowNo, 1, 1)
        Dim CursorLoc = TbDescription.SelectionStart
        TbDescription.Text = TbDescription.Text.Insert(CursorLoc, SelText)
        ' Moves the cursor past the inserted text so that further picks follow it.
        TbDescription.SelectionStart = CursorLoc + SelText.Length

    End Sub

    Private Sub TbDescription_KeyUp(sender As Object, e As KeyEventArgs) Handles TbDescription.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim CursorLoc = TbDescription.SelectionStart
            TbDescription.Text = TbDescription.Text.Replace(Chr(13), "").Replace(Chr(10), "")
            ' Enter put CR+LF before the cursor, so removing them moves it back two places: 10
            ' becomes 8.
            TbDescription.SelectionStart = CursorLoc - 2
        End If

    End Sub
End Class
