''' <summary>
''' Form that lists stored email templates of the type held in EmailType, lets the user pick one,
''' and edits, creates or flags templates through the shared dms record store. A row click keeps the
''' template's id and name, and selecting that row loads its record into the HTML editor. Save puts
''' the editor body into field 7 and writes either the loaded record or a copy under a new number,
''' then reloads the list.
''' </summary>
Public Class EmailList
    Property EmailType
    Property EmailId
    Property EmailName
    ''' <summary>
    ''' Set only by New and cleared on selecting a row; Save uses it to choose between writing in
    ''' place and writing under a new "SALES." id.
    ''' </summary>
    Private Property ItsANew As Boolean = False

    Private Sub EmailList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadList()
        DmsHTMLEmail.DmsRecordName = "SALES.EMAIL.FIELDS"
    End Sub

    Private Sub BtnUse_Click(sender As Object, e As EventArgs) Handles BtnUse.Click
        Me.Close()
    End Sub

    Private Sub EmailListReport_RowClicked(rowno As Integer) Handles EmailListReport.RowClicked
        EmailId = EmailListReport.Item(rowno, 0)
        EmailName = (EmailListReport.Item(rowno, 1))
    End Sub

    Private Sub EmailListReport_RowSelected2(rowNo As Integer) Handles EmailListReport.RowSelected2
        If EmailId <> "" Then
            VisibleContorl(True)
            Me.ItsANew = False
            dms.createrecord("Email", "EMAIL.TEMPLATES", EmailId, clsDmsData.ReadAction.ReadRecord)
            Dim lsBody As String = ""
            ' The body may span fields 7 onward; "ý" characters are stripped from each piece
            ' before the pieces are joined.
            For count As Integer = 7 To dms.Dcount("Email")
                Dim asString As String = dms.data("Email", count).Replace("ý", "")
                lsBody &= asString
            Next
            DmsHTMLEmail.HTMBody = lsBody
        End If
    End Sub
    ''' <summary>
    ''' Toggles between edit mode (editor, Save, Cancel) and list mode (New, Delete, Use); each call
    ''' shows one group and hides the other.
    ''' </summary>
    Private Sub VisibleContorl(stat As Boolean)
        Me.DmsHTMLEmail.Visible = stat
        BtnSave.Visible = stat
        BtnCancel.Visible = stat
        btnNew.Visible = Not stat
        BtnDelete.Visible = Not stat
        BtnUse.Visible = Not stat
        Me.TextPanel.Visible = stat
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        VisibleContorl(False)
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        If dms.data("Email", 1) = "" Then
            clsDmsData.DmsMsgbox("Please enter a name for this template.", MsgBoxStyle.Exclamation, "Template")
            Exit Sub
        End If
        ' Fields after 7 are emptied so a body that once spanned several fields is now held whole
        ' in field 7.
        For count As Integer = 8 To dms.Dcount("Email")
            dms.data("Email", count) = ""
        Next
        dms.data("Email", 7) = Me.DmsHTMLEmail.HTMBody
        If Me.ItsANew Then
            EmailId = "SALES." & dms.GetNextNumber("EMAIL.TEMPLATES")
            dms.createrecord("EmailTmp", "EMAIL.TEMPLATES", EmailId, clsDmsData.ReadAction.ReadRecord)
            ' Copies the edited contents into the record opened under the new id, so the write
            ' goes to that id.
            dms.record("EmailTmp") = dms.record("Email")
            dms.writerecord("EmailTmp")
        Else
            dms.writerecord("Email")
        End If
        VisibleContorl(False)
        LoadList()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        If Me.EmailId <> "" Then
            dms.createrecord("Delete", "EMAIL.TEMPLATES", EmailId, clsDmsData.ReadAction.ReadRecord)
            ' Marks the template by setting sub-value 2 of field 1 to "1" rather than removing the
            ' record.
            dms.data("Delete", 1, 2) = "1"
            dms.writerecord("Delete")
            dms.CreateRecordOnly("tmpRecord")
            dms.data("tmpRecord", 1) = "0"
            LoadList()
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        VisibleContorl(True)
        dms.CreateRecordOnly("Email")
        Me.DmsHTMLEmail.HTMBody = ""
        Me.ItsANew = True
    End Sub

    ''' <summary>
    ''' Async Sub, so callers carry on without waiting and the report fills in when the call
    ''' completes.
    ''' </summary>
    Private Async Sub LoadList()
        dms.CreateRecordOnly("tmpRecord")
        dms.data("tmpRecord", 1) = Me.EmailType

        Await EmailListReport.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.record("tmpRecord"))

    End Sub
End Class
