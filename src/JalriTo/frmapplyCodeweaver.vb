Imports System.IO

''' <summary>
''' Applies for the enquiry's Codeweavers finance: shows the application page that
''' WIN.FINACE.PREPOPULATEPROPOSAL prepared from the stored enquiry (field 2 of its reply). An
''' address is opened as it is; a page sent as HTML is written to a file first and opened from
''' there, as frmCodeweaver does with its quote page.
''' </summary>
Public Class frmapplyCodeweaver
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly DmsWebBrowser1 As New DorleVo.DmsWebBrowser With {.Dock = DockStyle.Fill}

    Public Sub New(proposalPage As String)
        Text = "Apply for Finance"
        ClientSize = New Size(1000, 700)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(DmsWebBrowser1)
        If Uri.IsWellFormedUriString(proposalPage, UriKind.Absolute) Then
            DmsWebBrowser1.Url = proposalPage
        Else
            Dim pageFile As String = Path.Combine(Path.GetTempPath(), "CodeweaversApplication.html")
            File.WriteAllText(pageFile, proposalPage)
            DmsWebBrowser1.Url = pageFile
        End If
    End Sub
End Class
