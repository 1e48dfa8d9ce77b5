' Fills report templates (.mrt) with named field values and turns them into Stimulsoft reports
' that are printed, shown in a viewer, exported as bytes or emailed as PDF. DownLoadForm first
' caches each template in the temp forms folder, trying the server forms directory and then the
' startup "forms" folder. Input arrives as a DynamicArray (form name in attribute 1, field names
' in 2, values in 3) or as plain text; ConvertToFields makes parallel arrays, and
' CreateStimulReports starts a new report at each "@PAGE" name. Public methods set instance fields
' and dms records that the private helpers read afterwards, so one instance serves one job at a
' time.
Imports PrideRel
Imports DorleVo
Imports iTextSharp
Imports System.IO
Imports System.Text
Imports Extensions
Imports Navigator.Core.Common.Helpers
Imports Stimulsoft.Report.Export
Imports System.Runtime.CompilerServices
Imports System.Threading.Tasks
Imports DevExpress.Pdf


''' <summary>
''' Holds per-job state between a public call and the helpers it drives; the IDisposable members
''' only track a disposed flag.
''' </summary>
Public Class DmsForm
    Implements IDisposable

    ''' <summary>
    ''' Shared by every instance method: records written here persist across calls, which is how
    ''' MergeTemporaryFormPages hands its "file" list to SendEmailWithMultipleForms and how
    ''' ConvertToFields reuses the "PrintOut" record.
    ''' </summary>
    Dim dms As New clsDmsData
    Private m_FormName As String
    ''' <summary>
    ''' Printer name used by PrintStimulsoftForm; it stays Nothing until one of the Select methods
    ''' runs.
    ''' </summary>
    Dim _ActivePrinter As String
    ''' <summary>
    ''' True for the email and viewer paths, False for the print and byte-export paths;
    ''' CreateStimulReports copies it into each template's "ViewOnly" variable as "1" or "0".
    ''' </summary>
    Dim _Viewonly As Boolean = False
    ''' <summary>
    ''' Nothing converts to 0 for this enum, which matches neither member; ConvertTxtToInvoiceForm
    ''' treats every value other than Portrait as report paper, so before any Select call it picks
    ''' REPORTPAPER.
    ''' </summary>
    Dim _PrinterType As PrinterType = Nothing
    ''' <summary>
    ''' Running count of docpage{n}.pdf files written for EmailMultiForm; each new page takes the
    ''' next number and MergeTemporaryFormPages merges files 1 to this count.
    ''' </summary>
    Dim _totalPagesToEmail As Integer
    ''' <summary>
    ''' Joined to bare file names by string concatenation in SendEmailWithMultipleForms, whereas
    ''' EmailForm uses Path.Combine on FolderHelper.ServerWebsDirectory.
    ''' </summary>
    Private WebServiceFilePath As String = FolderHelper.ServerWebsDirectory()
    Private Const LocalTemporaryFilePath As String = "\tmp\docs"

#Region "NewProperties"
    ''' <summary>
    ''' Set only by PrintForm(Details, ServerName, BranchNumber); once both are non-Nothing, every
    ''' later PrintForm(FormName, ...) call on this instance downloads templates from that server
    ''' and branch.
    ''' </summary>
    Dim _serverName As String
    Dim _branchNumber As String
    Private disposedValue As Boolean
#End Region
    ''' <summary>
    ''' Orientation recorded by the Select methods; only ConvertTxtToInvoiceForm reads it.
    ''' </summary>
    Private Enum PrinterType
        Portrait = 1
        Landscape = 2
    End Enum

    ''' <summary>
    ''' Changes process-wide settings: drag and drop is switched off in every Stimulsoft designer
    ''' and viewer, and cross-thread access to Windows Forms controls is no longer checked for any
    ''' control in the application.
    ''' </summary>
    Public Sub New()
        Try
            Stimulsoft.Report.StiOptions.Designer.AllowUseDragDrop = False
            Stimulsoft.Report.StiOptions.Viewer.AllowUseDragDrop = False
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the orientation to Portrait, so a caller wanting Landscape must set it after this
    ''' call, as SelectLandscapeReportPrinter does.
    ''' </summary>
    Public Sub SelectPrinter(WindowsPrinterName As String)
        Try
            _ActivePrinter = WindowsPrinterName
            _PrinterType = PrinterType.Portrait
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_SelectPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectInvoicePrinter()
        Try
            ' Each call reads the printer name from a fresh PersistentSettings instance, so a
            ' changed setting takes effect on the next selection.
            Dim settings As New PersistentSettings
            SelectPrinter(settings.Settings.InvoicePrinter)
            _PrinterType = PrinterType.Portrait
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_SelectInvoicePrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectJobCardPrinter()
        Try
            Dim settings As New PersistentSettings
            SelectPrinter(settings.Settings.JobCardPrinter)
            _PrinterType = PrinterType.Portrait
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_SelectJobCardPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectPortraitReportPrinter()
        Try
            Dim settings As New PersistentSettings
            SelectPrinter(settings.Settings.PortraitReportPrinter)
            _PrinterType = PrinterType.Portrait
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_SelectPortraitReportPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectLandscapeReportPrinter()
        Try
            Dim settings As New PersistentSettings
            SelectPrinter(settings.Settings.LandscapeReportPrinter)
            ' Must follow SelectPrinter, which has just forced Portrait.
            _PrinterType = PrinterType.Landscape
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_SelectLandscapeReportPrinter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the template is present locally after the download attempt and every
    ''' page block prints without an exception; any exception is logged and gives False.
    ''' </summary>
    Public Function PrintForm(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String) As Boolean
        Try
            _Viewonly = False
            m_FormName = FormName
            ' The server override needs both values set; And evaluates both operands, which does
            ' no harm because IsNothing has no side effects.
            If Not IsNothing(_serverName) And Not IsNothing(_branchNumber) Then
                DownLoadForm(FormName, _serverName, _branchNumber)
            Else
                DownLoadForm(FormName)
            End If
            ' Looks for the template under m_FormName exactly as given; if it is absent the method
            ' returns False without printing.
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{m_FormName}.mrt")) = True Then
                Return PrintStimulsoftForm(FormName, FieldNames, FieldData)
            Else
                Return False
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintForm - Error: " + ex.Message)
            Return False
        End Try
    End Function

    Public Function PrintForm(ByVal PrintText As String, ByVal Branch As Integer) As Boolean
        Dim FieldNames As String()
        Dim FieldData As String()

        Try
            _Viewonly = False
            DownLoadForm("HEADEDPAPER" & Branch)
            dms.Data("tmpForm", 1) = "HEADEDPAPER" & Branch
            ' Turning clsDmsData.AM into carriage returns lets text delimited either way split
            ' into the same lines.
            PrintText = PrintText.Replace(clsDmsData.AM, Chr(13))
            Dim temp() As String = PrintText.Split(Chr(13))

            Dim LineCount As Integer

            Dim TotalLines As Integer
            Dim NewPrintText As New StringBuilder()
            Dim NewPrintData As New StringBuilder()

            For Each Line As String In temp
                LineCount = LineCount + 1
                ' The line that triggers the break, form feed included, becomes Field1 of the new
                ' page because LineCount restarts at 1 before that field is appended.
                If LineCount > 60 Or Line.StartsWith(Chr(12)) Then
                    TotalLines = TotalLines + 1
                    NewPrintText.Append("@PAGE" & clsDmsData.VM)
                    NewPrintData.Append(clsDmsData.VM)
                    LineCount = 1
                End If
                TotalLines = TotalLines + 1
                NewPrintText.Append("Field" & LineCount & clsDmsData.VM)
                ' Stripping line feeds leaves no stray character from CRLF line endings after the
                ' split on carriage returns.
                NewPrintData.Append(Line.Replace(vbLf, "") & clsDmsData.VM)
            Next
            ' Each appended item ends with clsDmsData.VM, so both arrays get one empty trailing
            ' element; they keep equal length, and CreateStimulReports skips that element because
            ' its data is blank.
            FieldNames = NewPrintText.ToString.Split(clsDmsData.VM)
            FieldData = NewPrintData.ToString.Split(clsDmsData.VM)
            ' Calls the template overload, which downloads HEADEDPAPER{Branch} again; DownLoadForm
            ' returns at once when the local copy already exists.
            Return PrintForm("HEADEDPAPER" & Branch, FieldNames, FieldData)
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintForm - Error: " & ex.Message)
            Return False
        End Try
    End Function

    Public Sub EmailForm(ByVal Details As DynamicArray, ByVal emailaddress As String, ByVal subject As String, ByVal body As String, ByVal Background As Boolean, ByVal bcc As String)
        Try
            ' Email output is rendered with the template's ViewOnly variable set to "1".
            _Viewonly = True

            Dim FormName As String
            Dim arrFields As String() = Nothing
            Dim arrData As String() = Nothing

            ' ConvertToFields fills arrFields and arrData by reference; if it fails they stay
            ' Nothing and the overload below ends in a logged error inside its own Try.
            ConvertToFields(Details, arrFields, arrData)
            FormName = Details.Extract(1)
            EmailForm(FormName, arrFields, arrData, emailaddress, subject, body, Background, bcc)

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_EmailForm - Error: " + ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same as the six-argument overload with an empty bcc.
    ''' </summary>
    Public Sub EmailForm(ByVal Details As DynamicArray, ByVal emailaddress As String, ByVal subject As String, ByVal body As String, ByVal Background As Boolean)
        Dim bcc As String = String.Empty
        EmailForm(Details, emailaddress, subject, body, Background, bcc)
    End Sub
    ''' <summary>
    ''' Concatenates the pages of several PDFs into outputPath in array order with iTextSharp,
    ''' drawing each page as an imported template onto an output page of the same size. Returns True
    ''' only when more than one file was given and every file was copied; a single file or an empty
    ''' array returns False without creating the output, and any exception returns False, possibly
    ''' leaving a partial file. Example: files with 2 and 3 pages give a 5-page document.
    ''' </summary>
    Public Shared Function MergePdfFiles(ByVal pdfFiles As String(), ByVal outputPath As String) As Boolean
        Dim result As Boolean = False
        Dim file As String
        Dim reader As iTextSharp.text.pdf.PdfReader = Nothing
        Dim n As Integer = 0
        Dim document As iTextSharp.text.Document = Nothing
        Dim pdfCopy As iTextSharp.text.pdf.PdfWriter = Nothing
        Dim cb As iTextSharp.text.pdf.PdfContentByte = Nothing
        Dim page As iTextSharp.text.pdf.PdfImportedPage = Nothing
        Dim rotation As Integer = 0

        Try

            Dim totalFiles As Integer = pdfFiles.Length
            Dim currentFile As Integer = 0
            Dim currentPage As Integer = 0

            If (totalFiles > 1) Then

                file = pdfFiles(currentFile)

                ' The first reader is opened before the loop, and the end of each outer pass opens
                ' the reader for the next file, so n always holds the page count of the file being
                ' copied.
                reader = New iTextSharp.text.pdf.PdfReader(file)

                n = reader.NumberOfPages

                ' Margins of 18 points only affect flowed content; the imported pages are drawn
                ' through DirectContent and ignore them.
                document = New iTextSharp.text.Document(reader.GetPageSizeWithRotation(1), 18, 18, 18, 18)

                ' Both callers pass a new GUID-based name, so the target file does not exist
                ' beforehand.
                pdfCopy = iTextSharp.text.pdf.PdfWriter.GetInstance(document, New System.IO.FileStream(outputPath, IO.FileMode.OpenOrCreate))

                document.Open()

                cb = pdfCopy.DirectContent

                While currentFile < totalFiles

                    currentPage = 0
                    While currentPage < n

                        ' iTextSharp numbers pages from 1, so the counter is incremented before it
                        ' is used.
                        currentPage += 1

                        ' The size must be set before NewPage, because the new page takes the size
                        ' current at that moment; each output page therefore matches its source
                        ' page including rotation.
                        document.SetPageSize(reader.GetPageSizeWithRotation(currentPage))

                        document.NewPage()

                        page = pdfCopy.GetImportedPage(reader, currentPage)

                        rotation = reader.GetPageRotation(currentPage)

                        ' AddTemplate takes the matrix a, b, c, d, e, f; for 90 degrees (0, -1, 1,
                        ' 0, 0, height) maps a point (x, y) to (y, height - x), turning the
                        ' unrotated content to fill the rotated page.
                        If rotation = 90 Then

                            cb.AddTemplate(page, 0, -1, 1, 0, 0, reader.GetPageSizeWithRotation(currentPage).Height)

                        ElseIf rotation = 270 Then

                            ' For 270 degrees the matrix (0, 1, -1, 0, width + 60, -30) maps (x,
                            ' y) to (width + 60 - y, x - 30); the 60 and -30 are fixed shifts on
                            ' top of the rotation.
                            cb.AddTemplate(page, 0, 1, -1, 0, reader.GetPageSizeWithRotation(currentPage).Width + 60, -30)

                        Else

                            ' Any other rotation, including 0 and 180, is drawn with the identity
                            ' matrix, unchanged.
                            cb.AddTemplate(page, 1, 0, 0, 1, 0, 0)

                        End If

                    End While

                    currentFile += 1

                    If (currentFile < totalFiles) Then

                        file = pdfFiles(currentFile)

                        reader = New iTextSharp.text.pdf.PdfReader(file)

                        n = reader.NumberOfPages

                    End If

                End While

                ' Closing the document finishes writing the merged file; result becomes True only
                ' after that.
                document.Close()

                result = True

            End If

        Catch e As Exception

            Return False

        End Try

        Return result

    End Function

    ''' <summary>
    ''' Same as the full overload with an empty bcc.
    ''' </summary>
    Public Sub EmailForm(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String, ByVal EmailAddress As String, ByVal Subject As String, ByVal Body As String, ByVal background As Boolean)
        Dim bcc As String = String.Empty
        EmailForm(FormName, FieldNames, FieldData, EmailAddress, Subject, Body, background, bcc)
    End Sub
    ''' <summary>
    ''' EMAIL THE <DOCUMENT></DOCUMENT>
    ''' </summary>
    ''' <param name="FormName"></param>
    ''' <param name="FieldNames"></param>
    ''' <param name="FieldData"></param>
    ''' <param name="EmailAddress"></param>
    ''' <param name="Subject"></param>
    ''' <param name="Body"></param>
    ''' <param name="background"></param>
    ''' <remarks></remarks>
    Public Sub EmailForm(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String, ByVal EmailAddress As String, ByVal Subject As String, ByVal Body As String, ByVal background As Boolean, ByVal bcc As String)
        ' Renders each page block to docpage{n}.pdf in the temp docs folder, combines them into
        ' one GUID-named PDF listed in the "file" record (or lists the separate pages if merging
        ' fails), then either opens the email window or sends in the background through the
        ' server.
        Try
            _Viewonly = True
            m_FormName = FormName
            ' Unlike PrintForm, this always downloads with the logged-in user's branch and ignores
            ' _serverName and _branchNumber.
            DownLoadForm(FormName)

            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{m_FormName}.mrt")) = True Then

                Dim stimulsoftreports() As Stimulsoft.Report.StiReport = CreateStimulReports(FormName, FieldNames, FieldData)

                Dim TotalPage As Integer = 0
                ' Page files are numbered from 1 in report order, matching the names the merge
                ' step rebuilds below.
                For Each stireport As Stimulsoft.Report.StiReport In stimulsoftreports
                    TotalPage = TotalPage + 1
                    Dim service As New StiPdfExportService()
                    service.ExportPdf(stireport, FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory(), $"docpage{TotalPage}.pdf"))
                Next

                ' Deleting and recreating "file" drops attachment paths left by an earlier call on
                ' this instance.
                dms.DeleteRecordOnly("file")
                dms.CreateRecordOnly("file")

                ' A new GUID per call keeps merged documents from earlier calls in the same folder
                ' from being picked up.
                Dim DestinationPDF As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory(), $"document{Guid.NewGuid.ToString}.pdf")
                ' Example: 3 page files merge into DestinationPDF held in attribute 1; if merging
                ' fails, attributes 1 to 3 each hold one page path, so Dcount("file") is 3 and
                ' every page is listed separately.
                If TotalPage > 1 Then
                    Dim arrFileNames() As String = Nothing
                    Dim indexmax As Integer = 0
                    For conta As Integer = 1 To TotalPage
                        ReDim Preserve arrFileNames(indexmax)
                        arrFileNames(indexmax) = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory(), $"docpage{conta}.pdf")
                        indexmax += 1
                    Next

                    If MergePdfFiles(arrFileNames, DestinationPDF) = True Then
                        dms.data("file", 1) = DestinationPDF
                    Else
                        Dim contapages As Integer = 0
                        For contapages = 1 To TotalPage
                            dms.Data("file", contapages, 1) = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory(), $"docpage{contapages}.pdf")
                        Next
                    End If
                Else
                    ' With one page the file is moved, not copied, so docpage1.pdf no longer
                    ' exists afterwards.
                    File.Move(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory(), "docpage1.pdf"), DestinationPDF)
                    dms.data("file", 1) = DestinationPDF
                End If


                ' Interactive path: the email window is shown without blocking and given the
                ' attachment paths; the temp docs folder is left in place because those paths
                ' point into it.
                If background = False Then
                    Dim html As New frmHTMLEmail
                    If dms.Dcount("file") > 0 Then
                        html.attachment = dms.Data("file", 1, 1)
                        Dim x As Integer
                        For x = 2 To dms.Dcount("file")
                            html.attachment = ";" & dms.Data("file", x, 1)
                        Next
                    End If

                    html.txtTo.Enabled = True

                    html.CusEmail = EmailAddress
                    html.EmailBody = Body
                    html.EmailSubject = Subject
                    html.Show()
                    html = Nothing
                Else
                    ' Background path builds the "send" record for the server program: attributes
                    ' 1 and 2 the recipient, 3 and 4 the current staff name and email, 5 the
                    ' subject, 6 the server copies of the attachments, 7 the bcc with its first
                    ' value then set to "1", and 10 the body.
                    dms.CreateRecordOnly("send")
                    dms.Data("send", 1) = EmailAddress
                    dms.Data("send", 2) = EmailAddress
                    dms.Data("send", 3) = DmsUser.StaffName
                    dms.Data("send", 4) = DmsUser.Email
                    dms.Data("send", 5) = Subject
                    dms.Data("send", 7) = bcc
                    dms.Data("send", 7, 1) = "1"
                    dms.Data("send", 10) = Body

                    If dms.Dcount("file") > 0 Then
                        'get all data from all files to files 
                        For x As Integer = 1 To dms.Dcount("file")
                            ' Each attachment is read whole from disk, written to the server's
                            ' webs directory under its bare file name, and that server path is
                            ' stored as value x of attribute 6.
                            Dim localfilename As String = Path.GetFileName(dms.Data("file", x, 1))
                            Dim mscv As New IO.MemoryStream
                            Dim fs As IO.FileStream = IO.File.Open(dms.Data("file", x, 1), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                            ' The buffer is sized from the stream length, so a zero-length file
                            ' gives an empty array with upper bound -1.
                            Dim filebyte(fs.Length - 1) As Byte
                            fs.Read(filebyte, 0, fs.Length)
                            fs.Close()
                            dms.WriteFile(Path.Combine(FolderHelper.ServerWebsDirectory, localfilename), filebyte)
                            Dim ba() As Byte = dms.ReadFile(Path.Combine(FolderHelper.ServerWebsDirectory, localfilename))

                            mscv.Write(ba, 0, ba.GetLongLength(0))
                            mscv.Dispose()
                            dms.Data("send", 6, x) = Path.Combine(FolderHelper.ServerWebsDirectory, localfilename)
                        Next
                    End If

                    dms.CreateRecordOnly("ret")
                    ' The reply is stored in "ret" but not inspected here; unlike
                    ' SendEmailWithMultipleForms, the uploaded copies are deleted straight
                    ' afterwards whatever it says.
                    dms.RECORD("ret") = dms.CallProg("WIN.SEND.HTML.EMAIL", dms.RECORD("send"))
                    dms.CreateRecordOnly("del")
                    ' Copies the whole of attribute 6, every uploaded path, into the delete
                    ' request.
                    dms.Data("del", 1) = dms.Data("send", 6)
                    dms.Data("del", 2) = "1"
                    dms.CallProg("WIN.DELETE.SERVER.FILE", dms.RECORD("del"))
                    ' Clearing and recreating the folder means the next call finds no docpage
                    ' files from this one.
                    If Directory.Exists(FolderHelper.TempDocsDirectory()) Then
                        Directory.Delete(FolderHelper.TempDocsDirectory(), True)
                        Directory.CreateDirectory(FolderHelper.TempDocsDirectory())
                    End If

                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                End If
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_EmailForm - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the documents listed in the "file" record, which MergeTemporaryFormPages must have
    ''' filled just before on this instance. The interactive branch shows the email window and
    ''' returns; the background branch uploads each file, asks the server to send, and deletes the
    ''' uploaded copies only when the reply's attribute 1 is "1" and there were files. The local
    ''' temp docs folder is not cleared here.
    ''' </summary>
    Private Sub SendEmailWithMultipleForms(ByVal emailAddress As String, ByVal subject As String, ByVal body As String, ByVal bccEmailAddress As String, ByVal isBackground As Boolean)
        If isBackground = False Then
            Dim html As New frmHTMLEmail()
            If dms.Dcount("file") > 0 Then
                html.attachment = dms.Data("file", 1, 1)
                Dim x As Integer
                For x = 2 To dms.Dcount("file")
                    html.attachment = ";" & dms.Data("file", x, 1)
                Next
            End If

            html.txtTo.Enabled = True

            html.CusEmail = emailAddress
            html.EmailBody = body
            html.EmailSubject = subject
            html.Show()
            Return
        End If


        ' Same "send" layout as in EmailForm, except that attribute 7 carries only the bcc
        ' address.
        dms.CreateRecordOnly("send")
        dms.Data("send", 1) = emailAddress
        dms.Data("send", 2) = emailAddress
        dms.Data("send", 3) = DmsUser.StaffName
        dms.Data("send", 4) = DmsUser.Email
        dms.Data("send", 5) = subject
        dms.Data("send", 7) = bccEmailAddress
        dms.Data("send", 10) = body

        If dms.Dcount("file") > 0 Then
            'get all data from all files to files 
            For x As Integer = 1 To dms.Dcount("file")
                Dim localfilename As String = Path.GetFileName(dms.Data("file", x, 1))
                Dim mscv As New IO.MemoryStream
                Dim fs As IO.FileStream = IO.File.Open(dms.Data("file", x, 1), System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                Dim filebyte(fs.Length - 1) As Byte
                fs.Read(filebyte, 0, fs.Length)
                fs.Close()
                ' The server path is WebServiceFilePath followed directly by the file name, and
                ' that exact string is what the delete request later passes back.
                dms.WriteFile($"{WebServiceFilePath}{localfilename}", filebyte)
                Dim ba() As Byte = dms.ReadFile($"{WebServiceFilePath}{localfilename}")

                mscv.Write(ba, 0, ba.GetLongLength(0))
                mscv.Dispose()
                dms.Data("send", 6, x) = $"{WebServiceFilePath}{localfilename}"
            Next
        End If

        dms.CreateRecordOnly("ret")
        dms.RECORD("ret") = dms.CallProg("WIN.SEND.HTML.EMAIL", dms.RECORD("send"))

        ' AndAlso skips the file count when the send did not return "1"; in that case the uploaded
        ' copies stay on the server.
        If (dms.Data("ret", 1) = "1") AndAlso (dms.Dcount("file") > 0) Then
            dms.CreateRecordOnly("del")
            dms.Data("del", 1) = dms.Data("send", 6)
            dms.Data("del", 2) = "1"
            dms.CallProg("WIN.DELETE.SERVER.FILE", dms.RECORD("del"))
        End If

        GC.WaitForPendingFinalizers()
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Combines docpage1..N, N being _totalPagesToEmail, into a GUID-named PDF recorded in
    ''' attribute 1 of "file"; if merging fails, each page path goes into its own attribute. A count
    ''' of 0 or 1 takes the Else branch and moves docpage1.pdf, so at least one page must have been
    ''' written first.
    ''' </summary>
    Private Sub MergeTemporaryFormPages()
        dms.CreateRecordOnly("files")

        Dim DestinationPDF As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"document{Guid.NewGuid.ToString}.pdf")

        If Me._totalPagesToEmail > 1 Then
            Dim arrFileNames() As String = Nothing
            Dim position As Integer = 0

            For i As Integer = 1 To Me._totalPagesToEmail
                ReDim Preserve arrFileNames(position)
                arrFileNames(position) = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"docpage{i}.pdf")
                position += 1
            Next

            If MergePdfFiles(arrFileNames, DestinationPDF) Then
                dms.data("file", 1) = DestinationPDF
            Else
                For j As Integer = 1 To Me._totalPagesToEmail
                    dms.Data("file", j, 1) = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"docpage{j}.pdf")
                Next
            End If
        Else
            File.Move(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "docpage1.pdf"), DestinationPDF)
            dms.Data("file", 1) = DestinationPDF
        End If
    End Sub

    ''' <summary>
    ''' Stores ServerName and BranchNumber on the instance before printing; they stay in effect for
    ''' every later PrintForm call on this instance.
    ''' </summary>
    Public Function PrintForm(ByVal Details As DynamicArray, ByVal ServerName As String, ByVal BranchNumber As String) As Boolean

        _Viewonly = False
        _serverName = ServerName
        _branchNumber = BranchNumber
        Dim FormName As String = String.Empty
        Dim arrFields As String() = Nothing
        Dim arrData As String() = Nothing

        ConvertToFields(Details, arrFields, arrData)
        FormName = Details.Extract(1)
        Return PrintForm(FormName, arrFields, arrData)
    End Function
    ''' <summary>
    ''' Same as the overload above without changing server or branch; any exception is logged and
    ''' gives False.
    ''' </summary>
    Public Function PrintForm(ByVal Details As DynamicArray) As Boolean
        Try
            _Viewonly = False
            Dim FormName As String
            Dim arrFields As String() = Nothing
            Dim arrData As String() = Nothing

            ConvertToFields(Details, arrFields, arrData)
            FormName = Details.Extract(1)

            Return PrintForm(FormName, arrFields, arrData)

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintForm - Error:  " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Produces one PDF of all page blocks: CreateStimulReport merges every rendered page into the
    ''' first report, which is exported to memory. Returns Nothing on any failure, including when
    ''' CreateStimulReport returned Nothing, because ExportDocument then throws. It skips the
    ''' template existence check that PrintForm makes.
    ''' </summary>
    Public Function DocumentToByteArray(details As DynamicArray) As Byte()
        Try
            Dim FormName As String
            Dim arrFields As String() = Nothing
            Dim arrData As String() = Nothing

            _Viewonly = False
            ConvertToFields(details, arrFields, arrData)
            FormName = details.Extract(1)
            m_FormName = FormName

            Dim stimulsoftreport As New Stimulsoft.Report.StiReport()

            Dim ByteArray() As Byte

            stimulsoftreport = CreateStimulReport(FormName, arrFields, arrData)

            Using mstream As New IO.MemoryStream()
                stimulsoftreport.ExportDocument(Stimulsoft.Report.StiExportFormat.Pdf, mstream)
                ByteArray = mstream.ToArray()
            End Using

            Return ByteArray

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintForm - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns one byte array per page block, in block order, each exported in the format given by
    ''' type; type is passed where an StiExportFormat value is expected, so it must be a member of
    ''' that enumeration. Returns Nothing on any failure.
    ''' </summary>
    Public Function DocumentToByteArrays(ByVal details As DynamicArray, ByVal type As Integer) As List(Of Byte())
        Try
            Dim FormName As String
            Dim arrFields As String() = Nothing
            Dim arrData As String() = Nothing

            _Viewonly = False

            ConvertToFields(details, arrFields, arrData)
            FormName = details.Extract(1)
            m_FormName = FormName

            Dim stimulsoftreport As New Stimulsoft.Report.StiReport
            ' CreateStimulReportsAsync runs synchronously; it differs from CreateStimulReports
            ' only in rendering the last block with Render() instead of Render(False).
            Dim stimulsoftreports() As Stimulsoft.Report.StiReport = CreateStimulReportsAsync(FormName, arrFields, arrData)

            Dim byteArrayReports As New List(Of Byte())()

            For Each stReport As Stimulsoft.Report.StiReport In stimulsoftreports
                Using mstream As New IO.MemoryStream()
                    stReport.ExportDocument(type, mstream)
                    byteArrayReports.Add(mstream.ToArray())
                End Using
            Next

            Return byteArrayReports
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintForm - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Print a document
    ''' </summary>
    ''' <param name="FormName"></param>
    ''' <param name="FieldNames"></param>
    ''' <param name="FieldData"></param>
    ''' <returns></returns>
    Private Function PrintStimulsoftForm(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String) As Boolean
        ' Starts as False and becomes True only after every page block has been sent to the
        ' printer.
        PrintStimulsoftForm = False
        Try
            DownLoadForm(FormName)
            Dim stimulsoftreports() As Stimulsoft.Report.StiReport = CreateStimulReports(FormName, FieldNames, FieldData)

            ' One PrinterSettings object serves all blocks, so Duplex, once switched to Vertical
            ' by a template defining "DuplexPrint", stays Vertical for that block and every later
            ' one. Example: three blocks with the variable only in the second are sent as Simplex,
            ' Vertical, Vertical.
            Dim printerset As New System.Drawing.Printing.PrinterSettings
            printerset.PrinterName = _ActivePrinter
            'first set duplex printing...
            printerset.Duplex = System.Drawing.Printing.Duplex.Simplex
            For Each s As Stimulsoft.Report.StiReport In stimulsoftreports
                If s.IsVariableExist("DuplexPrint") Then
                    printerset.Duplex = System.Drawing.Printing.Duplex.Vertical
                End If
                ' False tells Stimulsoft not to show the print dialog, so printing goes straight
                ' to _ActivePrinter.
                s.Print(False, printerset)
            Next
            PrintStimulsoftForm = True
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_PrintStimulsoftForm - Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' append pages to one document for ease of view
    ''' </summary>
    ''' <param name="FormName"></param>
    ''' <param name="FieldNames"></param>
    ''' <param name="FieldData"></param>
    ''' <returns></returns>
    Private Function CreateStimulReport(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String) As Stimulsoft.Report.StiReport
        Try
            DownLoadForm(FormName)
            Dim Reports() As Stimulsoft.Report.StiReport = CreateStimulReports(FormName, FieldNames, FieldData)
            Dim cntrReports As Integer = Reports.GetLength(0) - 1

            For cntr As Integer = 1 To cntrReports
                Reports(0).RenderedPages(Reports(0).RenderedPages.Count - 1).Report = Reports(0)
                Reports(0).RenderedPages.AddRange(Reports(cntr).RenderedPages)
            Next
            Return Reports(0)
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_CreateStimulReport - Error: " + ex.Message)
            Return Nothing
        End Try
    End Function

    Private Function CreateStimulReports(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String) As Stimulsoft.Report.StiReport()
        Try
            ' Starts as a one-element array; each page break grows it by one with ReDim Preserve,
            ' so a length of 1 becomes 2, and so on.
            Dim stimulsoftreports(0) As Stimulsoft.Report.StiReport
            stimulsoftreports(0) = New Stimulsoft.Report.StiReport
            DownLoadForm(FormName)

            Dim EOT As Integer = 31
            stimulsoftreports(0).Load(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt"))
            Dim ReportCount As Integer
            ' If setting "ViewOnly" fails, for example when the template lacks that variable, the
            ' exception is swallowed and the report is used as it is.
            Try
                If _Viewonly = True Then
                    stimulsoftreports(0).Dictionary.Variables.Item("ViewOnly").Value = "1"
                Else
                    stimulsoftreports(0).Dictionary.Variables.Item("ViewOnly").Value = "0"
                End If
            Catch ex As Exception
                Dim str As String = ex.Message
            End Try
            ReportCount = 0
            For x As Integer = 0 To FieldNames.GetLength(0) - 1

                If FieldNames(x) = "@PAGE" Then

                    ' A "@PAGE" on a template with no pages is ignored, so all later fields go
                    ' into the same report.
                    If stimulsoftreports(ReportCount).Pages.Count > 0 Then
                        stimulsoftreports(ReportCount).Compile()
                        stimulsoftreports(ReportCount).Render()
                        ' GetLength(0) is the current length, which as the new upper bound adds
                        ' exactly one slot.
                        ReDim Preserve stimulsoftreports(stimulsoftreports.GetLength(0))
                        ReportCount += 1
                        stimulsoftreports(ReportCount) = New Stimulsoft.Report.StiReport
                        stimulsoftreports(ReportCount).Load(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt"))
                        Try
                            If _Viewonly = True Then
                                stimulsoftreports(ReportCount).Dictionary.Variables.Item("ViewOnly").Value = "1"
                            Else
                                stimulsoftreports(ReportCount).Dictionary.Variables.Item("ViewOnly").Value = "0"
                            End If
                        Catch
                        End Try
                    End If
                Else
                    'strip out field delimiters to prevent report design errors
                    FieldData(x) = FieldData(x).Replace("""", "'")
                    ' Both substitutions change the caller's array as well, because FieldData is
                    ' the same array object the caller passed in.
                    FieldData(x) = FieldData(x).Replace("*", "-")
                    ' Values that are empty or only spaces are skipped, leaving the template's own
                    ' value for that variable; ConvertToFields pads empty values to two spaces, so
                    ' those are skipped here too.
                    If FieldData(x).Trim = "" Then
                    Else
                        Try
                            ' A value starting with a space gets the character with code EOT (31)
                            ' in front; trailing spaces are then trimmed, while the leading ones
                            ' stay behind that character. Example: "  AB  " is stored as Chr(31) &
                            ' "  AB".
                            If FieldData(x).StartsWith(" ") = True Then
                                FieldData(x) = Chr(EOT) + FieldData(x)
                            End If
                            ' Names with no matching variable in the template throw inside this
                            ' Try and are skipped silently, so unknown fields never stop
                            ' rendering.
                            stimulsoftreports(ReportCount).Dictionary.Variables.Item(FieldNames(x)).Value = FieldData(x).TrimEnd(" ")
                        Catch
                        End Try
                    End If
                End If
            Next

            Try
                ' The last block is rendered only when the template has pages; failures at this
                ' step are swallowed and the array is still returned.
                If stimulsoftreports(ReportCount).Pages.Count > 0 Then
                    stimulsoftreports(ReportCount).Compile()
                    stimulsoftreports(ReportCount).Render(False)
                End If

            Catch
            End Try


            Return stimulsoftreports
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_CreateStimulReports - Error: " + ex.Message)
            ' Failures outside the inner Try blocks, such as a template that cannot be loaded or a
            ' FieldData array shorter than FieldNames, are logged and give Nothing.
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Same algorithm as CreateStimulReports, line for line, apart from calling Render() without an
    ''' argument for the last block; it returns the finished array synchronously.
    ''' </summary>
    Private Function CreateStimulReportsAsync(ByVal FormName As String, ByVal FieldNames() As String, ByVal FieldData() As String) As Stimulsoft.Report.StiReport()
        Try
            Dim stimulsoftreports(0) As Stimulsoft.Report.StiReport
            stimulsoftreports(0) = New Stimulsoft.Report.StiReport
            DownLoadForm(FormName)

            Dim EOT As Integer = 31
            stimulsoftreports(0).Load(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt"))
            Try
                If _Viewonly = True Then
                    stimulsoftreports(0).Dictionary.Variables.Item("ViewOnly").Value = "1"
                Else
                    stimulsoftreports(0).Dictionary.Variables.Item("ViewOnly").Value = "0"
                End If
            Catch
            End Try
            Dim ReportCount As Integer = 0
            For x As Integer = 0 To FieldNames.GetLength(0) - 1

                If FieldNames(x) = "@PAGE" Then

                    If stimulsoftreports(ReportCount).Pages.Count > 0 Then
                        stimulsoftreports(ReportCount).Compile()
                        stimulsoftreports(ReportCount).Render()
                        ReDim Preserve stimulsoftreports(stimulsoftreports.GetLength(0))
                        ReportCount += 1
                        stimulsoftreports(ReportCount) = New Stimulsoft.Report.StiReport
                        stimulsoftreports(ReportCount).Load(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt"))
                        Try
                            If _Viewonly = True Then
                                stimulsoftreports(ReportCount).Dictionary.Variables.Item("ViewOnly").Value = "1"
                            Else
                                stimulsoftreports(ReportCount).Dictionary.Variables.Item("ViewOnly").Value = "0"
                            End If
                        Catch
                        End Try
                    End If
                Else
                    'strip out field delimiters to prevent report design errors
                    FieldData(x) = FieldData(x).Replace("""", "'")
                    FieldData(x) = FieldData(x).Replace("*", "-")
                    If FieldData(x).Trim = "" Then
                    Else
                        Try
                            If FieldData(x).StartsWith(" ") = True Then
                                FieldData(x) = Chr(EOT) + FieldData(x)
                            End If
                            stimulsoftreports(ReportCount).Dictionary.Variables.Item(FieldNames(x)).Value = FieldData(x).TrimEnd(" ")
                        Catch
                        End Try
                    End If
                End If
            Next

            Try
                If stimulsoftreports(ReportCount).Pages.Count > 0 Then
                    stimulsoftreports(ReportCount).Compile()
                    stimulsoftreports(ReportCount).Render()
                End If

            Catch

            End Try


            Return stimulsoftreports
        Catch ex As Exception
            clsDmsData.LogError("DmsForm_CreateStimulReports - Error: " + ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Copies a DynamicArray into parallel arrays: the field count is the number of values in
    ''' attribute 2, names come from those values, and data comes from the matching values of
    ''' attribute 3. Empty data values are replaced by two spaces in the "PrintOut" record and in
    ''' the output. Example: attribute 2 holding A and B, with attribute 3 holding x and an empty
    ''' value, gives fields A, B and data "x", "  ". With no values, both arrays get upper bound -1
    ''' and are empty.
    ''' </summary>
    Private Sub ConvertToFields(ByRef details As DynamicArray, ByRef fields() As String, ByRef fieldData() As String)
        Try
            dms.createrecord("PrintOut", "PARAMETERS", "JUNK", clsDmsData.ReadAction.RaiseError)
            ' The whole record is replaced by details, so values from an earlier call on this
            ' instance do not carry over.
            dms.RECORD("PrintOut") = details
            Dim fieldcount As Integer = dms.Dcount("PrintOut", 2)
            ReDim fields(fieldcount - 1)
            ReDim fieldData(fieldcount - 1)
            Dim cntr As Integer
            For cntr = 1 To fieldcount
                fields(cntr - 1) = dms.Data("PrintOut", 2, cntr)
                If dms.Data("PrintOut", 3, cntr) = "" Then
                    dms.Data("PrintOut", 3, cntr) = "  "
                End If
                fieldData(cntr - 1) = dms.Data("PrintOut", 3, cntr)
            Next

        Catch ex As Exception
            ' On failure the arrays keep whatever they held when the error occurred, and the error
            ' is only logged.
            clsDmsData.LogError("DmsForm_ConvertToFields - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the form in a viewer window.
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ViewForm(ByVal details As DynamicArray)
        ' Shows the filled form in a modal viewer with ViewOnly set to "1"; when the template is
        ' missing locally it shows a message box instead. Declared without a return type, it
        ' returns an Object that is always Nothing.
        Try
            _Viewonly = True
            Dim fieldnames() As String = Nothing
            Dim fieldData() As String = Nothing
            Dim FormName As String = details.Extract(1)
            DownLoadForm(FormName)
            ConvertToFields(details, fieldnames, fieldData)

            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt")) = True Then
                ViewStimulsoftForm2(FormName, fieldnames, fieldData)
            Else
                clsDmsData.DmsMsgbox("Form Not Found - Please Contact Navigator HelpDesk")
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_ViewForm - Error: " & ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' this is just an alias of VIEWFORM and remains for back comptibility during wip
    ''' </summary>
    ''' <param name="details">
    ''' 1. FormCode
    ''' 2.-n ParameterName & vm & ParamameterData
    ''' </param>
    ''' <remarks></remarks>
    ''' 
    Public Function ViewForm2(ByVal details As DynamicArray)

        ' Same steps as ViewForm, but a missing template returns Nothing silently with no message.
        Try
            _Viewonly = True
            Dim fieldnames() As String = Nothing
            Dim fieldData() As String = Nothing
            Dim FormName As String = details.Extract(1)
            DownLoadForm(FormName)
            ConvertToFields(details, fieldnames, fieldData)
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt")) = True Then
                ViewStimulsoftForm2(FormName, fieldnames, fieldData)
            Else
                Return Nothing
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_ViewForm2 - Error: " & ex.Message)
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Prints a PDF stored on the server to the invoice printer. The file is read from the server
    ''' webs directory, written under its bare name into the Viewer folder under local application
    ''' data, loaded into a DevExpress PdfViewer, printed on every page at 100% scale without a
    ''' status dialog, and then deleted locally. Every failure is swallowed, so the caller gets no
    ''' sign that nothing printed.
    ''' </summary>
    Public Shared Sub printPdfInBAckground(fileName As String)

        'This piece of code is responsible to print in background...
        Try
            Dim dms As New clsDmsData()
            ' Only the part after the last backslash names the local copy, so two server files
            ' with the same bare name share one local path.
            Dim arr As String() = fileName.Split("\")
            Dim onlyFileName As String = arr.Last()
            Dim localPath As String = (Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\DmsNavigator\Viewer\") & onlyFileName
            ' If fileName is already an absolute path, Path.Combine returns it unchanged and the
            ' server directory is not used.
            Dim serverPath As String = IO.Path.Combine(FolderHelper.ServerWebsDirectory, fileName)
            Dim fileData() As Byte = dms.ReadFile(serverPath)

            If IO.File.Exists(localPath) = True Then
                IO.File.Delete(localPath)
            End If

            ' WriteAllBytes does not create the Viewer folder; it must already exist, or the write
            ' throws and the method ends without printing.
            IO.File.WriteAllBytes(localPath, fileData)

            Dim pdfViewer As New DevExpress.XtraPdfViewer.PdfViewer
            pdfViewer.LoadDocument(localPath)

            Dim pageCount As Integer = pdfViewer.PageCount

            ' Example: a 3-page document gives page numbers 1, 2 and 3, so every page prints; a
            ' document reporting 0 pages gives an empty list.
            Dim pageNumbers(pageCount - 1) As Integer

            For i As Integer = 0 To pageCount - 1
                pageNumbers(i) = i + 1
            Next

            Dim settings As New PersistentSettings
            Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
            printerSettings.PrinterName = settings.Settings.InvoicePrinter
            printerSettings.PrintToFile = False
            pdfViewer.ShowPrintStatusDialog = False
            Dim settingsDevExpress As New DevExpress.Pdf.PdfPrinterSettings(printerSettings)
            settingsDevExpress.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
            settingsDevExpress.PageNumbers = pageNumbers
            settingsDevExpress.ScaleMode = DevExpress.Pdf.PdfPrintScaleMode.CustomScale
            settingsDevExpress.Scale = 100

            pdfViewer.Print(settingsDevExpress)
            pdfViewer.CloseDocument()
            If IO.File.Exists(localPath) = True Then
                IO.File.Delete(localPath)
            End If

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Variant of ViewStimulsoftForm2 that uses frmStimulsoftViewPrint; CreateStimulReport may hand
    ''' the viewer Nothing when rendering failed.
    ''' </summary>
    Private Sub ViewStimulsoftForm(ByVal Formname As String, ByVal Fields() As String, ByVal Data() As String)

        Try
            DownLoadForm(Formname)
            'Create the report and display the form blocks until user clicks the close button
            'On the viewer form....
            Dim frm As New frmStimulsoftViewPrint(CreateStimulReport(Formname, Fields, Data))

            frm.ShowDialog()
            frm.Dispose()

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_ViewStimulsoftForm - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Used by ViewForm and ViewForm2; the viewer is shown modally and disposed after it closes. If
    ''' CreateStimulReport failed, the viewer is constructed with Nothing.
    ''' </summary>
    Private Sub ViewStimulsoftForm2(ByVal Formname As String, ByVal Fields() As String, ByVal Data() As String)
        Try
            DownLoadForm(Formname)
            Dim frm As New frmStimulsoftViewPrint2(CreateStimulReport(Formname, Fields, Data))
            frm.ShowDialog()

            frm.Dispose()

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_ViewStimulsoftForm2 - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Path.GetTempFileName creates an empty .tmp file on disk; the returned name swaps its last
    ''' three characters for "pdf", so tmp5.tmp becomes tmp5.pdf, a file that is not created.
    ''' </summary>
    Private Function GetTempFileName() As String
        Dim FileName As String
        FileName = IO.Path.GetTempFileName()
        Try
            FileName = FileName.Remove(Len(FileName) - 3, 3) & "pdf"
        Catch
            Console.WriteLine("Error " & Err.Description)
        End Try
        Return FileName
    End Function
    ''' <summary>
    ''' Same pagination as PrintForm(PrintText, Branch), but instead of printing it returns a record
    ''' in the layout ConvertToFields reads: attribute 1 the form name, attribute 2 the field names
    ''' and attribute 3 the data, each list delimited by clsDmsData.VM. Portrait gives
    ''' HEADEDPAPER{Branch} and any other printer type gives REPORTPAPER{Branch}; with Branch 3 that
    ''' is HEADEDPAPER3 or REPORTPAPER3. Both end in a digit, which DownLoadForm leaves without a
    ''' branch suffix.
    ''' </summary>
    Public Function ConvertTxtToInvoiceForm(ByVal txt As String, ByVal Branch As Integer) As DynamicArray
        dms.CreateRecordOnly("tmpForm")
        txt = txt.Replace(clsDmsData.AM, Chr(13))
        Dim LineCount As Integer
        Dim TotalLines As Integer
        Dim LinesToProcess() As String = txt.Split(Chr(13))
        Dim NewPrintText As New StringBuilder()
        Dim NewPrintData As New StringBuilder()

        Try
            For Each Line As String In LinesToProcess
                LineCount = LineCount + 1
                If LineCount > 60 Or Line.StartsWith(Chr(12)) Then
                    TotalLines = TotalLines + 1
                    NewPrintText.Append("@PAGE" & clsDmsData.VM)
                    NewPrintData.Append(clsDmsData.VM)
                    LineCount = 1
                End If
                TotalLines = TotalLines + 1
                NewPrintText.Append("Field" & LineCount & clsDmsData.VM)
                NewPrintData.Append(Line.Replace(vbLf, "") & clsDmsData.VM)
            Next

            If _PrinterType = PrinterType.Portrait Then
                dms.Record("tmpForm").StringVal = "HEADEDPAPER" & Branch & clsDmsData.AM & NewPrintText.ToString & clsDmsData.AM & NewPrintData.ToString
            Else
                dms.Record("tmpForm").StringVal = "REPORTPAPER" & Branch & clsDmsData.AM & NewPrintText.ToString & clsDmsData.AM & NewPrintData.ToString
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_ConvertTxtToInvoiceForm - Error: " & ex.Message)
        End Try
        ' The "tmpForm" record is returned even when pagination failed, then holding whatever it
        ' held when the error occurred.
        Return dms.Record("tmpForm")

    End Function

    ''' <summary>
    ''' Opens the form designer modally and returns when it closes.
    ''' </summary>
    Public Sub Design()
        Dim frm As New frmFormDesigner
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts DloadForm.Load on a new thread and returns at once; DownLoadForm calls made meanwhile
    ''' see only the files already in the temp forms folder, which Load clears first.
    ''' </summary>
    Public Shared Sub DownloadForms(ByVal BranchNo As String)
        Dim dl As New DloadForm
        dl.BranchNo = BranchNo

        Dim dlThread As New Threading.Thread(AddressOf dl.Load)
        dlThread.Start()
    End Sub

    ''' <summary>
    ''' Caches one template in the temp forms folder, using a clsDmsData connected to ServerName. A
    ''' name whose last character is not a digit gets BranchNumber appended: "INVOICE" with branch
    ''' "12" becomes INVOICE12, while "1234" stays as it is. An empty FormName makes Substring
    ''' throw, and this overload lets that reach the caller.
    ''' </summary>
    Public Shared Sub DownLoadForm(FormName As String, ServerName As String, BranchNumber As String)
        Dim dms As New clsDmsData(ServerName, True)
        Dim BranchNo As String = BranchNumber
        'detail formname can be in formats
        '1 1234 no branch detail
        '2 HEADEDPAPER 234 legacy system default
        If IsNumeric(FormName.Substring(Len(FormName) - 1, 1)) = False Then
            'if not numeric add branch to form name
            FormName = FormName & BranchNo
        End If
        'check local file doesnt exist
        Dim LocalFileName As String = FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt")
        ' An existing local file is reused without comparing it with the server copy; it is only
        ' replaced after DloadForm.Load clears the folder.
        If File.Exists(LocalFileName) Then
            Return
        End If

        Dim ServerFilename As String
        Dim baseName As String = FormName
        ' Removes every digit 0-9 anywhere in the name to get the branch-free template name:
        ' INVOICE12 becomes INVOICE, and F2X3 becomes FX. The Integer x reaches Replace as a
        ' string through implicit conversion.
        For x As Integer = 0 To 9
            baseName = baseName.Replace(x, "")
        Next
        Dim PhysicalFileName As String
        Try
            If System.IO.File.Exists(LocalFileName) = True Then
                System.IO.File.Delete(LocalFileName)
            End If
            ServerFilename = FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory(), $"{FormName}.mrt")
            Dim FileLen As Integer = dms.GetFileSize(ServerFilename)
            Dim cntr As Integer
            Dim FileData(99999) As Byte
            If FileLen > 0 Then
                Dim fs As IO.FileStream = IO.File.OpenWrite(LocalFileName)
                ' Reads the server file 100000 bytes at a time from offset cntr and writes as many
                ' bytes as each read returns; a 250000-byte file is read at offsets 0, 100000 and
                ' 200000.
                For cntr = 0 To FileLen Step 100000
                    FileData = dms.ReadFile(ServerFilename, cntr, 100000)
                    fs.Write(FileData, 0, FileData.Length)
                Next
                fs.Close()
            End If
        Catch
        End Try

        ' If the server download produced no file, because of size 0 or an error, the branch-free
        ' template from the startup "forms" folder is copied in under the branch-specific name, so
        ' one local template can serve every branch.
        Dim path As String = System.Windows.Forms.Application.StartupPath

        'Now check if a special file exists....
        If System.IO.Directory.Exists(path & "\forms") Then
            Try
                PhysicalFileName = path & "\forms\" & baseName & ".mrt"
                If System.IO.File.Exists(LocalFileName) = False Then
                    System.IO.File.Copy(PhysicalFileName, LocalFileName)
                End If
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same caching as the three-argument overload, but with the default clsDmsData, the logged-in
    ''' user's branch (DmsUser.BranchNo) and optional progress logging. Checkpoints "1" to "5" mark
    ''' entry, a cache miss, the end of the server download, the start of the fallback and a
    ''' fallback copy. Errors, including an empty FormName, are logged or swallowed here rather than
    ''' thrown.
    ''' </summary>
    Public Shared Sub DownLoadForm(ByVal FormName As String)
        Dim dms As New clsDmsData
        Dim isLogging As Boolean = False
        Try
            dms.CreateRecordOnly("resp")
            ' Logging is on only when attribute 1 of "resp" equals 1; any failure while reading it
            ' leaves logging off.
            isLogging = dms.Data("resp", 1) = 1
        Catch
        End Try
        Try
            log(dms, isLogging, "1", FormName)
            'detail formname can be in formats
            '1) 1234 no branch detail
            '2) HEADEDPAPER 234 legacy system default
            If IsNumeric(FormName.Substring(Len(FormName) - 1, 1)) = False Then
                'if not numeric add branch to form name
                FormName = FormName & DmsUser.BranchNo
            End If
            'check local file doesnt exist
            Dim LocalFileName As String = FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), $"{FormName}.mrt")
            If File.Exists(LocalFileName) Then
                ' A cache hit returns after checkpoint "1" only, so the log shows whether the
                ' server was contacted.
                Return
            End If
            log(dms, isLogging, "2", FormName)
            Dim ServerFilename As String
            Dim baseName As String = FormName
            For x As Integer = 0 To 9
                baseName = baseName.Replace(x, "")
            Next
            Dim PhysicalFileName As String
            Try
                Try
                    If File.Exists(LocalFileName) Then
                        File.Delete(LocalFileName)
                    End If
                    ServerFilename = FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory(), $"{FormName}.mrt")
                    Dim FileLen As Integer = dms.GetFileSize(ServerFilename)
                    Dim cntr As Integer
                    Dim FileData(99999) As Byte
                    If FileLen > 0 Then
                        Dim fs As FileStream = File.OpenWrite(LocalFileName)
                        For cntr = 0 To FileLen Step 100000
                            FileData = dms.ReadFile(ServerFilename, cntr, 100000)
                            fs.Write(FileData, 0, FileData.Length)
                        Next
                        fs.Close()
                    End If
                    log(dms, isLogging, "3", FormName)
                Catch ex As Exception
                    ' Download errors are logged here, unlike in the three-argument overload, and
                    ' the fallback below still runs.
                    clsDmsData.LogError("DmsForm_DownloadForm - Error: " + ex.Message)
                End Try
            Catch
            End Try
            Dim path As String = System.Windows.Forms.Application.StartupPath
            log(dms, isLogging, "4", FormName)
            'Now check if a special file exists....
            If Directory.Exists(path & "\forms") Then
                Try
                    PhysicalFileName = path & "\forms\" & baseName & ".mrt"
                    If Not File.Exists(LocalFileName) Then
                        File.Copy(PhysicalFileName, LocalFileName)
                        log(dms, isLogging, "5", FormName)
                    End If
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsForm_DownLoadForm - Error: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' When isLogging is True, sends one diagnostic record to the server program WIN.LOGDATA. It
    ''' holds user and session details, a LogId of machine name, process id, date and time joined by
    ''' dots, the checkpoint pos, the local and server form folders, one attribute-6 entry per file
    ''' in the temp forms folder, and the form name. All errors are swallowed, so logging never
    ''' interrupts a download.
    ''' </summary>
    Private Shared Sub log(ByVal dms As clsDmsData, ByVal isLogging As Boolean, ByVal pos As String, Optional ByVal formname As String = "NOFORMNAME")
        Try
            If isLogging = False Then Return
            Dim LogId As String = Environment.MachineName & "." & Process.GetCurrentProcess.Id & "." & clsDmsData.Date() & "." & clsDmsData.Time()
            dms.CreateRecordOnly("ok")
            ' The record is deleted and recreated so entries from the previous checkpoint do not
            ' remain.
            dms.DeleteRecord("logdata")
            dms.CreateRecordOnly("logdata")
            'STAFF(LOGDATA)
            dms.data("logdata", 1, 1) = DmsUser.StaffNo
            'BranchNo.The branch the staff member is logged into
            dms.data("logdata", 1, 2) = DmsUser.BranchNo
            'LOGIN.DATE...The date the user logged in
            dms.data("logdata", 2, 1) = DmsUser.LoginDate
            'GLOBAL.SESSION.ID.The global session id for this logged in user
            dms.data("logdata", 2, 2) = DmsUser.GlobalSessionId
            'LOGGED.IN...Whether the user is still logged in Yes / No
            dms.data("logdata", 2, 3) = DmsUser.LoggedIn
            'LOG.ID...Blank or. FROM Call prog with terminal No.Login Date.Login time
            dms.data("logdata", 3) = LogId
            'Processing switch
            'For easy tracking of the process and what it does for exaple at the beginning of a subroutine or at the end of one
            'The processing switch could be the start of DBR.PROC.ENTER.POSTS.MULTI, and a second switch could be end DBR.PROC.ENTER.POSTS.MULTI
            dms.Data("logdata", 4) = pos
            'TEMP.DIR...Where Temp files are sored on the local PC.
            dms.Data("logdata", 5, 1) = FolderHelper.TempFormsDirectory()
            'START.DIR...Physical directory where the executable program file Started
            dms.Data("logdata", 5, 2) = System.Windows.Forms.Application.StartupPath
            'SERVER.TEMP.DIR...The directory on the server where TEMP files are stored
            dms.Data("logdata", 5, 3) = FolderHelper.ServerFormsDirectory()
            'Each file in the temp directory has attributes added as follows
            Dim kbs As String = ""
            Dim DirInfo As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(FolderHelper.TempFormsDirectory())
            Dim filesInDir As System.IO.FileInfo() = DirInfo.GetFiles()
            Dim TmpFile As System.IO.FileInfo
            Dim contx As Integer = 1
            For Each TmpFile In filesInDir
                ' Sizes are in kilobytes rounded by Math.Round's default round-to-even rule: 1536
                ' bytes gives 2, and 2560 bytes also gives 2.
                kbs = Math.Round(TmpFile.Length / 1024).ToString
                'TEMP.FILE...The Full file name on the local hard disk held on attribute
                'of the temp directory variable
                dms.data("logdata", 6, contx, 1) = TmpFile.FullName
                'KB'S...Then number of Kb's the file is taking up on the harddisk
                'held on sub attribute
                dms.data("logdata", 6, contx, 2) = kbs
                'EXT...The file extension for the file held on sub attribute
                dms.data("logdata", 6, contx, 3) = TmpFile.Extension
                'LAST.ACCESS...Date and Time when the file was last accessed
                'held on sub attribute
                dms.data("logdata", 6, contx, 4) = TmpFile.LastAccessTime
                'ATTRS..The file attributes for the file held on sub attribute
                dms.data("logdata", 6, contx, 5) = TmpFile.Attributes.ToString
                ' contx numbers the files from 1, giving each its own value of attribute 6 with
                ' five sub-values.
                contx = contx + 1
            Next
            'FORM.NAME...The form that is being downloaded when either the
            'First call is made or the second call is made
            dms.data("logdata", 7) = formname
            dms.record("ok") = dms.CallProg("WIN.LOGDATA", dms.record("logdata"))
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Bulk copy of all branch templates, run on its own thread by DownloadForms; BranchNo must be
    ''' set before Load starts.
    ''' </summary>
    Public Class DloadForm
        Private _Branch As String
        Public Property BranchNo() As String
            Get
                Return _Branch
            End Get
            Set(ByVal Value As String)
                _Branch = Value
            End Set
        End Property
        ''' <summary>
        ''' Empties the temp forms folder, asks WIN.DIRECTORY.LIST for the server forms directory
        ''' with the filter text BranchNo &amp; ".MRT", and writes each listed file locally under
        ''' the same name. Branch-free templates from the startup "forms" folder then fill any gaps,
        ''' and frontpage.jpg is refreshed. Failures for single files are swallowed and the loop
        ''' continues; only errors outside those blocks are logged.
        ''' </summary>
        Public Sub Load()
            'here i want to have a complete list of all available forms
            'then copy them to my local machine

            Dim dms As New clsDmsData
            Try

                FolderHelper.ClearDirectory(FolderHelper.TempFormsDirectory())
                dms.createrecord("FormsList", "PARAMETERS", "JUNK", clsDmsData.ReadAction.RaiseError)
                dms.data("FormsList", 1, 0) = (FolderHelper.ServerFormsDirectory())
                dms.data("FormsList", 2, 0) = (BranchNo & ".MRT")
                dms.record("FormsList") = dms.CallProg("WIN.DIRECTORY.LIST", dms.record("FormsList"))

                ' The reply carries the file count in attribute 1 and the file names as values 1
                ' to count of attribute 2.
                Dim FileCount As Integer = dms.datanumeric("FormsList", 1, 0)

                Dim cntr As Integer
                Dim FileData As Byte() = Nothing
                Dim NewFile As FileStream = Nothing
                Dim ServerFilename As String

                For cntr = 1 To FileCount
                    Try
                        FileData = dms.ReadFile(FolderHelper.CombinedPath(FolderHelper.ServerFormsDirectory(), dms.Data("FormsList", 2, cntr)))
                    Catch
                    End Try
                    Try
                        NewFile = File.Create(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), dms.Data("FormsList", 2, cntr)))
                        NewFile.Write(FileData, 0, FileData.Length)
                    Catch ex As Exception
                    Finally
                        ' NewFile is closed in Finally so a failed Write does not leave the file
                        ' handle open.
                        If Not IsNothing(NewFile) Then
                            NewFile.Close()
                        End If
                    End Try

                Next

                Dim path As String = System.Windows.Forms.Application.StartupPath

                'Now check if a special file exists....
                If Directory.Exists(path & "\forms") Then

                    For Each k As String In Directory.GetFiles(path & "\forms")
                        Try
                            ' Removing path.Length + 7 characters drops the startup folder and the
                            ' seven characters of "\forms\", leaving the bare file name.
                            ServerFilename = k.Remove(0, path.Length + 7)
                            cntr = ServerFilename.IndexOf(".")
                            ' The branch is inserted before the first dot: INVOICE.mrt with
                            ' BranchNo 12 becomes INVOICE12.mrt. For a name without a dot, IndexOf
                            ' returns -1, Insert throws and that file is skipped.
                            ServerFilename = ServerFilename.Insert(cntr, BranchNo)
                            ' Files already downloaded from the server take precedence; a startup
                            ' copy is used only when no server version exists.
                            If Not File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), ServerFilename)) Then
                                File.Copy(k, FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), ServerFilename))
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End If

                Try
                    FileData = dms.ReadFile(IO.Path.Combine(FolderHelper.ServerFormsDirectory(), "frontpage.jpg"))
                Catch
                End Try
                Try
                    ' The old frontpage.jpg is deleted before the new one is created from the
                    ' bytes just read.
                    If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), "frontpage.jpg")) Then
                        File.Delete(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), "frontpage.jpg"))
                    End If
                Catch
                End Try
                Try
                    NewFile = File.Create(FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory(), "frontpage.jpg"))
                    NewFile.Write(FileData, 0, FileData.Length)
                Catch
                Finally
                    If Not IsNothing(NewFile) Then
                        NewFile.Close()
                    End If
                End Try
            Catch ex As Exception
                clsDmsData.LogError("DmsForm_Load - Error: " & ex.Message)
            End Try

        End Sub
    End Class

    ''' <summary>
    ''' Emails several documents as one merged PDF. Each document becomes one or more numbered page
    ''' files in list order: a "PDF" document is copied from the path in its Id, and any other type
    ''' is rendered from server data by SaveTemporaryPagesLocally. The pages are then merged and
    ''' sent through this instance's dms records. Example: a PDF followed by a form with two page
    ''' blocks gives docpage1 (the copy), docpage2 and docpage3.
    ''' </summary>
    Public Async Function EmailMultiForm(ByVal documents As List(Of EmailDocumentParameters), ByVal emailAddress As String, ByVal subject As String, ByVal body As String, ByVal bccEmailAddress As String, ByVal isBackground As Boolean) As Task
        ' The counter restarts at 0 so each call numbers its pages from docpage1.
        Me._totalPagesToEmail = 0

        For Each document As EmailDocumentParameters In documents
            If document.Type = "PDF" Then
                Dim sourceFile As String = document.Id
                Me._totalPagesToEmail += 1
                ' File.Copy without overwrite throws if docpage{n}.pdf already exists, and nothing
                ' in this method catches it, so it reaches whoever awaits the task.
                File.Copy(sourceFile, FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"docpage{Me._totalPagesToEmail}.pdf"))
            Else
                ' _Viewonly is not set on this path, so generated pages carry the ViewOnly value
                ' from whichever entry point last ran on this instance, "0" on a new one.
                Await SaveTemporaryPagesLocally(document.Type, document.Id, document.BranchNumber)
            End If
        Next

        ' The merge must follow all page writes because it relies on _totalPagesToEmail, and
        ' sending relies on the "file" record the merge fills.
        MergeTemporaryFormPages()
        SendEmailWithMultipleForms(emailAddress, subject, body, bccEmailAddress, isBackground)
    End Function

    ''' <summary>
    ''' Renders one document from server data into numbered page files: the template for type is
    ''' cached, WIN.GETDOC supplies the details, and each page block is exported as the next
    ''' docpage{n}.pdf.
    ''' </summary>
    Private Async Function SaveTemporaryPagesLocally(ByVal type As String, ByVal id As String, ByVal branchNumber As String) As Task
        DownLoadForm(type)

        Dim details As DynamicArray = Await GetDocumentData(type, id, branchNumber)
        Dim fieldNames() As String = Nothing
        Dim fieldData() As String = Nothing

        ConvertToFields(details, fieldNames, fieldData)
        ' The form name comes from the reply, not from type; CreateStimulReports downloads that
        ' name itself if it differs.
        Dim formName As String = details.Extract(1)

        Dim stimulsoftreports() As Stimulsoft.Report.StiReport = CreateStimulReports(formName, fieldNames, fieldData)
        For Each stireport As Stimulsoft.Report.StiReport In stimulsoftreports
            Me._totalPagesToEmail += 1
            Dim service As New StiPdfExportService()
            service.ExportPdf(stireport, FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"docpage{Me._totalPagesToEmail}.pdf"))
        Next
    End Function

    ''' <summary>
    ''' Builds the WIN.GETDOC request: attribute 1 the document type, 2 a tag of machine name,
    ''' process id, date and time run together without separators, 3 the id, 4 the fixed value "1"
    ''' and 5 the branch. The reply replaces the request and is returned as it is.
    ''' </summary>
    Private Async Function GetDocumentData(ByVal type As String, ByVal id As String, ByVal branchNumber As String) As Task(Of DynamicArray)
        Dim request As New DynamicArray()
        request.Replace(1, type)
        request.Replace(2, Environment.MachineName & Process.GetCurrentProcess.Id & clsDmsData.Date() & clsDmsData.Time())
        request.Replace(3, id)
        request.Replace(4, "1")
        request.Replace(5, branchNumber)

        request = Await dms.CallProgAsync("WIN.GETDOC", request)
        Return request
    End Function

#Region "VIP REFACTORING - New Code to emit HTML as PDF and then print the PDF"

    ''' <summary>
    ''' Downloads the web page as PDF and prints it on the invoice printer
    ''' </summary>
    ''' <param name="url">HTML to be converted to PDF and printed</param>
    ''' <returns>Task array</returns>
    Public Shared Async Function PrintHtmlInBackground(url As String) As Task(Of Task())
        ' Path.GetTempFileName creates an empty .tmp file and returns its name; appending ".pdf"
        ' gives a separate name such as tmp5.tmp.pdf for the downloaded PDF, while the .tmp file
        ' remains.
        Dim newPdfFileName As String = $"{System.IO.Path.GetTempFileName()}.pdf"

        Dim dms As clsDmsData = New clsDmsData()
        Await dms.DownloadWebPageAsPdf(url, newPdfFileName, True)

        ' Prints every page of the downloaded PDF to the invoice printer at 100% scale with
        ' automatic orientation and no status dialog, as printPdfInBAckground does. The function
        ' returns no value, so awaiting it yields Nothing.
        Dim pdfViewer As New DevExpress.XtraPdfViewer.PdfViewer()
        pdfViewer.LoadDocument(newPdfFileName)


        Dim pageCount As Integer = pdfViewer.PageCount
        Dim pageNumbers(pageCount - 1) As Integer

        For i As Integer = 0 To pageCount - 1
            pageNumbers(i) = i + 1
        Next

        Dim settings As PersistentSettings = New PersistentSettings()

        Dim printerSettings As New System.Drawing.Printing.PrinterSettings With {
            .PrinterName = settings.Settings.InvoicePrinter,
            .PrintToFile = False
        }

        pdfViewer.ShowPrintStatusDialog = False

        Dim settingsDevExpress As New DevExpress.Pdf.PdfPrinterSettings(printerSettings) With {
            .PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto,
            .PageNumbers = pageNumbers,
            .ScaleMode = DevExpress.Pdf.PdfPrintScaleMode.CustomScale,
            .Scale = 100.0F
        }

        pdfViewer.Print(settingsDevExpress)
        pdfViewer.CloseDocument()
    End Function
#End Region

#Region "IDisposable Support"

    ''' <summary>
    ''' Only records disposal in disposedValue; repeated calls leave it True.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub

#End Region

End Class
