' Form for an email identified by a name, given to the constructor or set through EmailName. When
' loaded with an empty name, it prompts for a title, closes if none is entered, and otherwise
' appends ".eml" and creates a "Mail" record.
Imports DorleVo.DmsTextBox
Imports PrideRel

Public Class frmEditEmail
    Dim MailMan As New EmailManager
    Dim Email As New DmsEmail
    Dim _EmailName As String

    Public Sub New(ByVal EmailName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Kept so Load can tell whether to prompt.
        _EmailName = EmailName

    End Sub

    Private Sub frmEditEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If _EmailName = "" Then
                'ask for name
                _EmailName = dms.InputBox("Name", "Email Title", "")
                ' Entering "Invoice" gives "Invoice.eml".
                If _EmailName = "" Then Me.Close() : Exit Sub Else _EmailName &= ".eml"
                Email = New DmsEmail
                dms.CreateRecordOnly("Mail")

            End If
        Catch ex As Exception
            ' Errors are logged, not rethrown, so the form stays open.
            LogError("frmEditEmail_frmEditEmail_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Public Property EmailName As String
        Get
            Return _EmailName
        End Get
        Set(value As String)
            _EmailName = value
        End Set
    End Property
End Class
