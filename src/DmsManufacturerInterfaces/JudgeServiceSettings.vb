' Lets the user edit judge service settings and a list of email addresses to forward to. Settings
' are fetched from a backend program into the "judge" record, bound to the form's controls, and
' sent back whole on save. Fields 10 and 11 of "judge" hold parallel email and name lists. The
' "tmp" record buffers the email and name being edited: selecting a grid row fills it, and Add
' validates it and merges it into the lists.
Imports DevExpress.XtraEditors
Imports PrideRel

Public Class JudgeServiceSettings
    ''' <summary>
    ''' Zero-based grid row from the last click; the delete adds one because list positions in
    ''' fields 10 and 11 start at 1.
    ''' </summary>
    Private _selectedEmailIndex As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The "judge" record must exist before LoadSettings sends it to the backend or any
        ' set_data writes to it.
        dms.CreateRecordOnly("judge")

    End Sub

    Private Sub SaveSettings()
        ' Combo indexes start at 0 but stored codes start at 1, so index 0 is saved as 1;
        ' LoadSettings subtracts one back.
        dms.set_data("judge", 1, 0, 0, cbType.SelectedIndex + 1)
        dms.set_data("judge", 2, 0, 0, cbFrequency.SelectedIndex + 1)
        ' The radio index is stored unshifted, unlike the combo values above.
        dms.set_data("judge", 4, 2, 0, rdgSelection.SelectedIndex)

        ' The whole record is sent, including the email lists and field 21, before the form
        ' closes.
        dms.CallProg("WIN.JUDGE.SERVICE.SETTINGS.SET", dms.record("judge"))

        Me.Close()
    End Sub

    Private Sub PopulateForwardEmailReport()
        Dim ds As DataSet = New DataSet
        ds = New DataSet
        Dim dt As DataTable = ds.Tables.Add("EmailsToForward")
        Dim dtCols As DataColumnCollection = dt.Columns
        dtCols.Add("Email", GetType(String))
        dtCols.Add("Name", GetType(String))
        dt.BeginLoadData()

        ' Each email at position i pairs with the name at the same position in field 11, so both
        ' lists must stay aligned; three emails give grid rows from positions 1 to 3.
        Dim nRecordCount As Integer = dms.Dcount("judge", 10, 0)
        For i As Integer = 1 To nRecordCount
            Dim row As DataRow = dt.NewRow()
            row("Email") = dms.data("judge", 10, i, 0)
            row("Name") = dms.data("judge", 11, i, 0)
            dt.Rows.Add(row)
        Next

        dt.AcceptChanges()
        dt.EndLoadData()

        With RptEmailToForward
            .DataSource = ds.Tables("EmailsToForward").DefaultView
            .DataMember = "EmailsToForward"
        End With

        RptEmailToForward.AutoWidthColumn()
    End Sub

    Private Sub AddEmailToForwardList(email As String, name As String)
        ' A locate result of 0 means the email is new, so it is appended: with two stored emails
        ' it goes to position 3. A known email keeps its slot and only its name is replaced.
        Dim emailIndex As Integer = dms.locate("judge", email, 10, 0)

        If emailIndex = 0 Then
            emailIndex = dms.Dcount("judge", 10, 0) + 1
        End If

        dms.set_data("judge", 10, emailIndex, 0, email)
        dms.set_data("judge", 11, emailIndex, 0, name)
    End Sub

    Private Sub DeleteEmailFromForwardList()
        ' The same position is removed from both lists to keep them aligned, and the edit buffer
        ' is cleared.
        dms.Delete("judge", 10, _selectedEmailIndex + 1, 0)
        dms.Delete("judge", 11, _selectedEmailIndex + 1, 0)
        dms.set_data("tmp", 1, 0, 0, String.Empty)
        dms.set_data("tmp", 2, 0, 0, String.Empty)
    End Sub

    Private Sub BtnSaveClose_Click(sender As Object, e As EventArgs) Handles btnSaveClose.Click
        SaveSettings()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        If AreForwardReportInfoFilled() Then
            AddEmailToForwardList(dms.data("tmp", 1, 0, 0), dms.data("tmp", 2, 0, 0))
            PopulateForwardEmailReport()
            dms.set_data("tmp", 1, 0, 0, String.Empty)
            dms.set_data("tmp", 2, 0, 0, String.Empty)
            ' The grid was rebuilt, so the stored row index may no longer match a selected row.
            BtnDeleteEmail.Enabled = False
        End If
    End Sub

    Private Function AreForwardReportInfoFilled() As Boolean
        ' The email is checked first, so only one message shows when both fields are empty.
        If dms.data("tmp", 1, 0, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("Email field can't be empty!", "Hold on!", MessageBoxButtons.OK)
            Return False
        ElseIf dms.data("tmp", 2, 0, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("Name field can't be empty!", "Hold on!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

    Private Sub BtnDeleteEmail_Click(sender As Object, e As EventArgs) Handles BtnDeleteEmail.Click
        DeleteEmailFromForwardList()
        PopulateForwardEmailReport()
        BtnDeleteEmail.Enabled = False
    End Sub

    Private Sub RptEmailToForward_RowClicked(rowno As Integer) Handles RptEmailToForward.RowClicked
        If rowno >= 0 Then
            _selectedEmailIndex = rowno
            BtnDeleteEmail.Enabled = True
        End If
    End Sub

    Private Sub RptEmailToForward_RowSelected(rowNo As Integer) Handles RptEmailToForward.RowSelected
        If rowNo >= 0 Then
            ' Columns 0 and 1 are Email and Name, in the order PopulateForwardEmailReport adds
            ' them.
            dms.set_data("tmp", 1, 0, 0, RptEmailToForward.item_value(rowNo, 0))
            dms.set_data("tmp", 2, 0, 0, RptEmailToForward.item_value(rowNo, 1))
        End If
    End Sub

    Private Sub setting21_CheckedChanged(sender As Object, e As EventArgs) Handles setting21.CheckedChanged
        If setting21.Checked Then
            dms.set_data("judge", 21, 0, 0, "1")
        Else
            ' Stored as the text "1" or "0"; LoadSettings checks only for "1".
            dms.set_data("judge", 21, 0, 0, "0")
        End If
    End Sub

    Private Async Function LoadSettings() As Task
        ' The backend result replaces the whole record, including any lists already present.
        dms.record("judge") = Await dms.CallProgAsync("WIN.JUDGE.SERVICE.SETTINGS.GET", dms.record("judge"))

        If dms.data("judge", 1, 0, 0) <> "" Then
            ' A stored "3" selects combo index 2; an empty field leaves the combo unchanged.
            cbType.SelectedIndex = dms.data("judge", 1, 0, 0) - 1
        End If
        If dms.data("judge", 2, 0, 0) <> "" Then
            cbFrequency.SelectedIndex = dms.data("judge", 2, 0, 0) - 1
        End If

        If dms.data("judge", 21, 0, 0) = "1" Then
            setting21.Checked = True
        End If

        rdgSelection.SelectedIndex = dms.datanumeric("judge", 4, 2, 0)

        PopulateForwardEmailReport()
    End Function

    Private Async Sub JudgeServiceSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await LoadSettings()
    End Sub
End Class
