' User control that fetches the Experian check for its registration and writes it to a temp file.
' It shows that file in either a PDF viewer or a web browser control. Painting calls Display
' unforced, so it runs once; a successful HPI check calls it forced to reload. Print uses
' whichever viewer is visible.
Imports DorleVo
Imports Navigator.Core.Common.Helpers

Partial Public Class frmDisplayProvenance
    Inherits System.Windows.Forms.UserControl
    Private dms As New clsDmsData
    Private _RegNo As String

    Public Sub New(RegNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _RegNo = RegNo

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub WriteDiagnostics(ByVal Msg As String)
    End Sub

    Private Sub frmDisplayProvenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Set before fetching, so a failed fetch is not retried on later paints; only a forced call
    ''' runs again.
    ''' </summary>
    Private isDisplayed As Boolean = False
    Public Sub Display(Force As Boolean)
        Try
            If (isDisplayed And Not Force) Then
                Exit Sub
            End If
            isDisplayed = True

            If _RegNo <> "" Then
                dms.CreateRecordOnly("Experian")
                dms.CreateRecordOnly("Reg")
                dms.set_data("Reg", 1, 0, 0, _RegNo)
                dms.set_record("Experian", dms.CallProg("WIN.EXPERIAN.RETRIEVE.CHECK", dms.get_record("Reg")))
                Dim fileExt = "htm"
                ' The extension is the first three characters of field 2 when set, so "pdfdata"
                ' gives "pdf"; otherwise it is htm.
                If dms.get_data("Experian", 2, 0, 0) <> "" Then
                    fileExt = dms.get_data("Experian", 2, 0, 0).Substring(0, 3)
                End If
                Dim filePath As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"experian_{_RegNo}.{fileExt}")
                If dms.get_data("Experian", 1, 0, 0) = "1" Then
                    Try
                        ' The old file is deleted first. If decoding or writing then fails, the
                        ' inner Catch passes the error on to the outer Catch and no navigation
                        ' takes place.
                        If System.IO.File.Exists(filePath) Then System.IO.File.Delete(filePath)
                        Dim Content As String = dms.get_data("Experian", 3, 0, 0)
                        ' Content starting with "<" or with "b64" is written as text; anything
                        ' else is decoded from Base64 and written as raw bytes.
                        If dms.get_data("Experian", 3, 0, 0).IndexOf("b64") <> 0 AndAlso dms.get_data("Experian", 3, 0, 0).Substring(0, 1) <> "<" Then
                            Dim MyBytes() As Byte = Convert.FromBase64String(Content)
                            System.IO.File.WriteAllBytes(filePath, MyBytes)
                        Else 'HTML
                            Dim fWrite As System.IO.StreamWriter
                            fWrite = System.IO.File.CreateText(filePath)
                            fWrite.Write(Content)
                            fWrite.Close()
                        End If
                    Catch
                        Throw
                    End Try
                    ' The path becomes a forward-slash URL for the browser: "C:\\Temp\x.htm"
                    ' becomes "C:\Temp\x.htm", then "C:/Temp/x.htm". PDF paths are turned back to
                    ' backslashes for the viewer.
                    Dim URL As String = filePath
                    URL = URL.Replace("\\", "\")
                    URL = URL.Replace("\", "/")
                    ' ToUpper makes the match case-insensitive. Exactly one viewer is left
                    ' visible, which btnPrint_Click relies on.
                    If fileExt.ToUpper = "PDF" Then
                        URL = URL.Replace("/", "\")
                        AxWebBrowser2.Visible = False
                        PdfViewer1.LoadDocument(URL)
                        PdfViewer1.Visible = True
                    Else
                        PdfViewer1.Visible = False
                        AxWebBrowser2.Visible = True
                        AxWebBrowser2.Navigate(URL)
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmDisplayProvenance.Display - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Try
            Dim hpiCheck As Hpi = New Hpi
            ' Display is forced only when HpiCheck returns True, replacing any document already
            ' shown.
            If hpiCheck.HpiCheck(_RegNo, "", "0") Then
                Display(True)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmDisplayProvenance.btnCheck_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub iBrowser_Enter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Paint fires repeatedly; after the first run the unforced call returns at once.
    ''' </summary>
    Private Sub frmDisplayProvenance_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Try
            Display(False)
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmDisplayProvenance.frmDisplayProvenance_Paint - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            If PdfViewer1.Visible Then PdfViewer1.Print() Else AxWebBrowser2.Print()
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmDisplayProvenance.btnPrint_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
