' Edits one link entry inside the caller's DynamicArray, held here as record "Tmpdata". In field
' 4, subvalues 1 to 4 hold the URL, the two texts and the checkbox, and field 5 holds the sales
' group code. The constructor picks the value position: the next free one for a new link, or the
' matching one for an existing link. It then points the controls at that position. Load fills the
' group picker and label, and the buttons set CloseF, link and linkText, which the caller reads
' together with Data after the form closes.
Imports DorleVo.clsDmsData

Public Class frmCreateLink
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' An empty link on entry means a new entry is being created; both fields are updated on a
    ''' successful save.
    ''' </summary>
    Public link As String
    Public linkText As String
    ''' <summary>
    ''' Set to "C" after a validated save and "D" after delete; it stays empty if the form is closed
    ''' any other way.
    ''' </summary>
    Public CloseF As String
    ''' <summary>
    ''' Value position of the edited entry; for a new link it holds the current count, and the entry
    ''' itself uses norec + 1.
    ''' </summary>
    Private norec As Integer = 0

    Public Sub New(ByVal _link As String, ByVal _linktext As String, ByVal _Dms As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CloseF = ""
        link = _link
        linkText = _linktext
        ' In SMS mode the link text box and its label are hidden.
        If linkText = "SMS" Then
            DMSTextBox.Visible = False
            Label5.Visible = False
        End If
        dms.CreateRecordOnly("Tmpdata")
        dms.record("Tmpdata") = _Dms
        If link = "" Then
            URLinsert.Visible = True

            ' Example: with 3 existing links norec is 3, so every control writes to value 4 and
            ' appends a new entry.
            norec = dms.Dcount("Tmpdata", 4, 0)
            DmsURL.Vmc = norec + 1
            DmsURL.Svmc = 1
            DmsTextBox1.Vmc = norec + 1
            DmsTextBox1.Svmc = 2
            DmsTextBox2.Vmc = norec + 1
            DmsTextBox2.Svmc = 3
            DmsCheckBox1.Vmc = norec + 1
            DmsCheckBox1.Svmc = 4
        Else
            Dim dcount As Integer = dms.Dcount("Tmpdata", 4, 0)
            ' The last value whose subvalue 1 equals link wins; if none matches, norec stays 0.
            For x As Integer = 1 To dcount
                If dms.data("Tmpdata", 4, x, 1) = link Then norec = x
            Next
            URLinsert.Visible = True
            DMSTextBox.Text = linkText
            DmsURL.Vmc = norec
            DmsURL.Svmc = 1
            DmsURL.Text = link
            DmsTextBox1.Vmc = norec
            DmsTextBox1.Svmc = 2
            DmsTextBox2.Vmc = norec
            DmsTextBox2.Svmc = 3
            DmsCheckBox1.Vmc = norec
            DmsCheckBox1.Svmc = 4
            DmsURL.Refresh()
            DmsTextBox1.Refresh()
            DmsTextBox2.Refresh()

        End If


    End Sub
    Public ReadOnly Property Data() As PrideRel.DynamicArray
        Get
            Return dms.record("Tmpdata")
        End Get

    End Property

    Private Sub frmCreateLink_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DMSTextBox.Text = linkText
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = 0
        rptGroups.PopulateCallAsync("WIN.SALES.CHOOSE.GROUP", dms.record("tmp"), False)
        dms.createrecord("SalesManList", "PARAMETERS", "STAFF.TEAMS", ReadAction.Read)
        ' Looks up this entry's group code in column 1 of SalesManList; a result of 0 means not
        ' found, so the label is cleared.
        Dim rec As Integer = dms.locate("SalesManList", dms.data("Tmpdata", 5, If(link = "", norec + 1, norec), 1), 1, 0)
        If rec = 0 Then
            SalesGr.Text = ""
        Else
            SalesGr.Text = dms.data("SalesManList", 2, rec, 0)
        End If


    End Sub
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        If DMSTextBox.Text = "" Or DmsURL.Text = "" Then
            DmsMsgbox("Please enter Text and URL", MsgBoxStyle.Exclamation, "Add Link")
            Exit Sub
        End If
        If DmsURL.Text(0) = "w" Or DmsURL.Text(0) = "W" Then
            DmsURL.Text = "http://" + DmsURL.Text + "/"
        End If
        If DmsTextBox2.Text = "" Then
            DmsMsgbox("Please enter Text in 'Message for Sales Task'", MsgBoxStyle.Exclamation, "Add Link")
            Exit Sub
        End If
        If DmsTextBox1.Text = "" Then
            DmsMsgbox("Please enter Text in 'Follow Ups per Day per Staff Member'", MsgBoxStyle.Exclamation, "Add Link")
            Exit Sub
        End If
        CloseF = "C"
        linkText = DMSTextBox.Text
        link = DmsURL.Text
        Me.Close()

    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click

        Try
            ' Any failure to open the URL is reported instead of thrown.
            Process.Start(DmsURL.Text)
        Catch ex As Exception
            DmsMsgbox("Wrong URL Link", MsgBoxStyle.Exclamation, "Add Link")

        End Try

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        CloseF = "D"
        ' In SMS mode fields 5 and 4 are cleared whole; otherwise only the matched entry is
        ' cleared, and nothing for a new or unmatched link.
        If linkText = "SMS" Then
            dms.data("Tmpdata", 5, 0, 0) = ""
            DmsCheckBox1.enabled = False
            dms.data("Tmpdata", 4, 0, 0) = ""


        ElseIf link <> "" AndAlso norec > 0 Then
            dms.data("Tmpdata", 5, norec, 0) = ""
            DmsCheckBox1.enabled = False
            dms.data("Tmpdata", 4, norec, 0) = ""


        End If
        Me.Close()
    End Sub

    Private Sub rptGroups_RowSelected(ByVal RowNo As Integer) Handles rptGroups.RowSelected
        ' Column 0 of the focused row is stored as this entry's group code, and column 2 is shown
        ' in the label.
        dms.data("Tmpdata", 5, If(link = "", norec + 1, norec), 1) = rptGroups(rptGroups.GridView1.FocusedRowHandle, 0)
        SalesGr.Text = rptGroups(rptGroups.GridView1.FocusedRowHandle, 2)
        rptGroups.Visible = False

    End Sub

    Private Sub Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change.Click
        rptGroups.Visible = True

    End Sub

    Private Sub salesname_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles salesname.DoubleClick
        Dim selectedName As String
        selectedName = salesname.SelectedItem
        ' Deletes value SelectedIndex + 1 of field 5, so the list order must match the value
        ' order.
        dms.Delete("Tmpdata", 5, salesname.SelectedIndex + 1, 0)
        salesname.Items.Remove(selectedName)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

    End Sub
End Class
