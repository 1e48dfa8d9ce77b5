' Edits the HTML email template kept in the "html" record named "IMPLEMENTATION_" plus the given
' id: the constructor loads its body into the editor, and closing writes it back.
Imports DevExpress.XtraEditors

Public Class frmImplementationLibraryEditEmail
    Inherits TalvoTia.frmDmsBase

    Private _id As String

    Public Sub New(ByVal id As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _id = id
        ' Each id maps to its own template record under EMAIL.TEMPLATES.
        dms.createrecord("html", "EMAIL.TEMPLATES", "IMPLEMENTATION_" & _id, DorleVo.clsDmsData.ReadAction.Create)
        DmsHTMLEmail1.HTMBody = dms.get_data("html", 1, 0, 0)
    End Sub

    Private Sub save()

        Me.Hide()
        ' The editor's current body replaces the stored value before the record is written.
        dms.set_data("html", 1, 0, 0, DmsHTMLEmail1.HTMBody)
        dms.WriteRecord("html")
    End Sub

    Private Sub DmsLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsLabel1.Click

    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        save()
        Me.Close()
    End Sub

    Public ReadOnly Property html() As String
        Get
            Return DmsHTMLEmail1.HTMBody
        End Get
    End Property
End Class
