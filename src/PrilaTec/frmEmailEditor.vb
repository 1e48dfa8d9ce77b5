''' <summary>
''' Loads or creates an email template record keyed by branch number and email id, fills any blank
''' header fields with defaults, and loads its HTML body into the editor. The constructor opens the
''' "Email" record that the close handler later writes back, so the record must be opened before any
''' save.
''' </summary>
Public Class frmEmailEditor
    Private _EmailId As String
    Sub New(EmailId)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _EmailId = EmailId
        ' For branch 3 and id "WELCOME" the key is "WORKS.3.WELCOME".
        dms.createrecord("Email", "EMAIL.TEMPLATES", "WORKS." & dmsuser.BranchNo & "." & EmailId)
        ' Only empty fields get defaults, so values already stored are kept.
        If dms.data("Email", 1, 1) = "" Then
            dms.set_data("Email", 1, 1, , EmailId)
        End If
        If dms.data("Email", 3, 1) = "" Then
            dms.set_data("Email", 3, 1, , "1")
        End If
        If dms.data("Email", 3, 2) = "" Then
            dms.set_dataDate("Email", 3, 2, , Now.ToShortDateString)
        End If
        If dms.data("Email", 3, 3) = "" Then
            dms.set_data("Email", 3, 3, , "1")
        End If
        If dms.data("Email", 3, 4) = "" Then
            dms.set_dataDate("Email", 3, 4, , Now.ToShortDateString)
        End If

        DmsHTMLEmail1.DmsRecordName = "WORKS.EMAIL.FIELDS"
        DmsHTMLEmail1.ShowFields = True
        DmsHTMLEmail1.HTMBody = dms.data("Email", 7)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The edited body goes back into field 7, where it was loaded from, before the record is
        ' written.
        dms.set_data("Email", 7, , , DmsHTMLEmail1.HTMBody)
        dms.WriteRecord("Email")
        Me.Close()
    End Sub

    Private Sub frmEmailEditor_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
