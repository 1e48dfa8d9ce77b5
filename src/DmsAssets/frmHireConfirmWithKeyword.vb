' Confirms an action, asking for an authority code only when the branch's authority-number
' parameters hold an entry for the given keyword number. With no entry, the constructor asks a
' yes/no question at once and keeps the answer in _Close. With an entry, it shows the code prompt
' instead.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase

Public Class frmHireConfirmWithKeyword
    Private _KeywordNo As Integer
    ''' <summary>
    ''' Stays None unless the constructor already got an answer; Load then returns that answer and
    ''' closes the form.
    ''' </summary>
    Private _Close As DialogResult = DialogResult.None

    Public Sub New(ByVal Question As String, ByVal KeywordNo As Integer)
        MyBase.new()
        Me.InitializeComponent()
        _KeywordNo = KeywordNo
        ' The parameter key includes the user's branch number, so authority codes are read per
        ' branch.
        dms.createrecord("Keyword", "PARAMETERS", "AUTHORITY.NUMBERS." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)
        If dms.data("Keyword", KeywordNo, 0, 0) = "" Then
            lblMessage.Text = Question
            lblAuth.Visible = False
            txtAuth.Vmc = 0
            If clsDmsData.DmsMsgbox(Question, MsgBoxStyle.YesNo, "continue with ...") = MsgBoxResult.Yes Then
                Me.DialogResult = DialogResult.OK
                _Close = DialogResult.OK
                Me.Close()
            Else
                Me.DialogResult = DialogResult.Cancel
                _Close = DialogResult.Cancel
                Me.Close()
            End If
        Else
            lblMessage.Text = "Enter Authority code to " & Question
            lblAuth.Visible = True
            txtAuth.Vmc = -1
        End If
    End Sub

    Private Sub frmHireConfirmWithKeyword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not _Close = DialogResult.None Then
            Me.DialogResult = _Close
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        ' The entered code must equal the keyword entry exactly; on a mismatch a warning is shown
        ' and the dialog stays open for another try.
        If dms.data("Keyword", _KeywordNo, 0, 0) = dms.data("Auth", 1, 0, 0) Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Exit Sub
        End If
        clsDmsData.DmsMsgbox("Invalid Authorisation code!", MsgBoxStyle.Exclamation, "Invalid Authorisation")
    End Sub

End Class
