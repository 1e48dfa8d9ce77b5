' Lets the operator work through outstanding purchase-ledger documents. Selecting a row in the
' report grid fetches that row's filed documents through dms and writes them to the temp documents
' folder. The first file is shown as a PDF or an image, with a slider when there are several, and
' the row's values are handed to the posting form chosen by the radio buttons. When either posting
' form raises InvoicePosted, or the no-post button is used, the row's filing reference is sent to
' WIN.PL.TO.POST.ARCHIVE and another row is selected. Dropped files are submitted in parallel,
' then the form polls a PARAMETERS counter until it reads "0" and reloads the grid. CurrentRow
' links the grid highlight, the posting events and the no-post action.
Imports System.IO
Imports DorleVo
Imports System.Threading.Tasks
Imports DevExpress.XtraPdfViewer
Imports Navigator.Core.Common
Imports Navigator.Core.Common.AppServices.AppParameters
Imports Navigator.Core.Common.Helpers
Imports Navigator.Packages.Authentication.Oauth2
Imports Navigator.Plugins.Win.Hmrc

Public Class frmPurchaseLedgerDocumentPost
    ''' <summary>
    ''' WithEvents lets the InvoicePosted handler below receive this form's event; Load assigns a
    ''' fresh instance before the grid is first populated.
    ''' </summary>
    Private WithEvents frmPostInvoice As frmPurchaseLedgerInvoicePost
    ''' <summary>
    ''' Built by the field initialiser, so it already exists before Load, unlike frmPostInvoice.
    ''' </summary>
    Private WithEvents frmPostVehicleInvoice As New frmPostVehiclePurchaseInvoice


    ''' <summary>
    ''' Zero-based grid row that is highlighted; the posting and no-post handlers read the filing
    ''' reference from column 8 of this row.
    ''' </summary>
    Private CurrentRow As Integer = 0
    ''' <summary>
    ''' Only btnNoPost uses this check: with 3 visible rows, handle 2 passes and handle 3 fails.
    ''' </summary>
    Private Function IsValidRowHandle(ByVal h As Integer) As Boolean
        ' Handle Integer.MinValue or out of range
        Return h <> Integer.MinValue AndAlso h >= 0 AndAlso h < rptInvoiceList.VisibleRowCount
    End Function

    Private Sub btnImport_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles btnImport.DragEnter
        ' Only file-list drags get the Copy effect; any other data leaves the effect at None, so
        ' DragDrop is not raised.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub showPlPurchaseInvoice()
        ' Covers a call made before Load assigns the field.
        If IsNothing(frmPostInvoice) Then
            frmPostInvoice = New frmPurchaseLedgerInvoicePost
        End If
        ' TopLevel is cleared before Parent is set, because WinForms refuses to parent a top-level
        ' form; BringToFront then Show puts this form above the vehicle form that shares the
        ' panel.
        With frmPostInvoice
            .TopLevel = False
            .SuspendLayout()
            .Parent = postInvoicePanel
            .Text = String.Empty
            .ControlBox = False
            .Hide()
            .WindowState = FormWindowState.Maximized
            .Width = .Parent.Width
            .Height = .Parent.Height
            .Dock = DockStyle.Fill
            .BringToFront()
            .Show()
            .ResumeLayout()
        End With
        ResizeAll()
    End Sub

    Private Sub showVehiclePurchaseInvoice()
        ' Same embedding as showPlPurchaseInvoice but without Dock Fill, so its size comes only
        ' from ResizeAll.
        With frmPostVehicleInvoice
            .TopLevel = False
            .SuspendLayout()
            .Parent = postInvoicePanel
            .Text = String.Empty
            .ControlBox = False
            .Hide()
            .WindowState = FormWindowState.Maximized
            .Width = .Parent.Width
            .Height = .Parent.Height
            .BringToFront()
            .Show()
            .ResumeLayout()
        End With
        ResizeAll()
    End Sub

    Private Sub rptInvoiceList_RowClicked(rowno As Integer) Handles rptInvoiceList.RowClicked
        'Rowclick is not called on rowselected so mey mean no need to call select document function
        SelectDocument(rowno)
    End Sub

    ''' <summary>
    ''' Uses grid columns 4 (invoice number), 5 (date), 6 (total), 7 (tax), 8 (filing reference) and
    ''' 9 (account or supplier); does nothing at all when the grid is empty.
    ''' </summary>
    Private Sub SelectDocument(rowno As Integer)

        If rptInvoiceList.VisibleRowCount > 0 Then
            ClearView()
            ' rowno is zero-based: with 5 visible rows, rowno 5 gives 6 > 5, so the view stays
            ' cleared and CurrentRow is left unchanged.
            If rowno + 1 > rptInvoiceList.VisibleRowCount Then
                Exit Sub
            End If
            Try
                ' Wrapped because CurrentRow may point past the end after the grid was repopulated
                ' or shortened.
                rptInvoiceList.SetRowBackColour(CurrentRow, Color.White)
            Catch
            End Try
            CurrentRow = rowno
            rptInvoiceList.SetRowBackColour(rowno, Color.LightYellow)
            'I need to show invoice if it can be read
            Try
                PdfViewer1.CloseDocument()
                picInvoice.Image.Dispose()
            Catch
            End Try
            ' The request puts "L" in field 1 and the filing reference and 3 in field 2; the
            ' returned record holds one file path per field, read at value 1.
            Dim selectedFile As String = rptInvoiceList(rowno, 8)
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "L"
            dms.data("tmp", 2, 1, 0) = selectedFile
            dms.data("tmp", 2, 2, 0) = 3
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.NEW.FILE.LIBRARY", dms.record("tmp"))
            ImageSlider1.Images.Clear()
            ' Dcount gives the number of fields in Result; zero means nothing to display.
            Dim NoFiles As Integer = dms.Dcount("Result", 0, 0)
            If NoFiles = 0 Then
                ClearView()
                Exit Sub
            End If
            Try
                If PdfViewer1.IsDocumentOpened Then
                    PdfViewer1.CloseDocument()
                End If
            Catch
            End Try
            If picInvoice.Image IsNot Nothing Then
                Try
                    picInvoice.Image.Dispose()
                Catch
                End Try
                picInvoice.Image = Nothing
            End If

            ' Only the file at position 1 goes to the PDF viewer or picture box; images are also
            ' added to the slider, but only when more than one file came back.
            For Index As Integer = 1 To NoFiles
                Dim filing As String = dms.data("Result", Index, 1, 0)

                If String.IsNullOrWhiteSpace(filing) Then
                    Continue For
                End If

                Dim BytesContent As Byte() = dms.ReadFile(filing)

                If BytesContent Is Nothing OrElse BytesContent.Length = 0 Then
                    Continue For
                End If

                'Build safe temp path
                Dim safeTempPath As String =
                    Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(
                    Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory,
                    Path.GetFileName(filing)
                )

                ' A stale temp copy with the same name is replaced; if the delete or write fails,
                ' for example because the file is still open, this file is skipped.
                Try
                    If File.Exists(safeTempPath) Then
                        File.Delete(safeTempPath)
                    End If

                    'Write bytes to disk
                    File.WriteAllBytes(safeTempPath, BytesContent)

                Catch
                    Continue For
                End Try

                ' Upper-casing lets ".pdf" and ".PDF" share a case; any other extension is written
                ' to disk but not displayed.
                Dim extension As String = Path.GetExtension(safeTempPath).ToUpperInvariant()

                'Load viewer from disk path ONLY
                Select Case extension
                    Case ".PDF"
                        ' A PDF at a later position is saved but never shown.
                        If Index = 1 Then
                            Try
                                PdfViewer1.LoadDocument(safeTempPath)
                                PdfViewer1.BringToFront()
                            Catch
                            End Try
                        End If

                    Case ".PNG", ".JPG", ".JPEG", ".GIF", ".BMP", ".TIF", ".TIFF"

                        Try
                            ' Image.FromStream needs its stream for the image's lifetime, so
                            ' clones are stored; they outlive the Using blocks that dispose the
                            ' stream and the decoded original.
                            Using ms As New MemoryStream(File.ReadAllBytes(safeTempPath))
                                Using img As Image = Image.FromStream(ms)

                                    If Index = 1 Then

                                        If picInvoice.Image IsNot Nothing Then
                                            Try
                                                picInvoice.Image.Dispose()
                                            Catch
                                            End Try
                                        End If

                                        'Assign a clone !! NOT the same object
                                        picInvoice.Image = CType(img.Clone(), Image)
                                    End If

                                    ' The slider gets its own clone, separate from the one in
                                    ' picInvoice, so disposing one never breaks the other.
                                    If NoFiles > 1 Then
                                        ImageSlider1.Images.Add(CType(img.Clone(), Image))
                                    End If

                                End Using
                            End Using

                            ' picInvoice is brought forward last, so it ends up above the slider.
                            ImageSlider1.BringToFront()
                            picInvoice.BringToFront()

                        Catch
                        End Try


                End Select

            Next
            ' Column 5 is assigned through dataDate and read back through data, so both invoice
            ' types receive the value in the form dms.data returns.
            dms.CreateRecordOnly("tmpdate")
            dms.dataDate("tmpdate", 1, 0, 0) = rptInvoiceList(rowno, 5)

            ' Only the posting form for the checked radio button receives the row; the other keeps
            ' what ClearView left.
            If radPlPurchaseInvoice.Checked Then
                Dim _Invoice As New PlInvoice
                _Invoice.AccountNo = rptInvoiceList(rowno, 9)
                _Invoice.InvoiceNo = rptInvoiceList(rowno, 4)

                _Invoice.Date = dms.data("tmpdate", 1, 0, 0)
                ' Grid amounts are scaled by 100, e.g. a total of 123.45 becomes 12345.
                _Invoice.InvoiceTotalIncVat = CDbl(rptInvoiceList(rowno, 6)) * 100
                _Invoice.Vat = CDbl(rptInvoiceList(rowno, 7)) * 100
                _Invoice.FileRef = rptInvoiceList(rowno, 8)
                frmPostInvoice.LoadInvoice(_Invoice)

            End If

            If radVehicleInvoice.Checked Then
                Dim _Invoice As New VlInvoice()
                _Invoice.Supplier = rptInvoiceList(rowno, 9)
                _Invoice.InvoiceNo = rptInvoiceList(rowno, 4)
                _Invoice.InvoiceDate = dms.data("tmpdate", 1, 0, 0)
                _Invoice.InvoiceTotal = CDbl(rptInvoiceList(rowno, 6)) * 100
                _Invoice.InvoiceTax = CDbl(rptInvoiceList(rowno, 7)) * 100
                _Invoice.FilingRef = rptInvoiceList(rowno, 8)
                frmPostVehicleInvoice.LoadInvoice(_Invoice)
            End If
            ResizeAll()
        End If
    End Sub


    Private Sub rptInvoiceList_RowSelected2(rowNo As Integer) Handles rptInvoiceList.RowSelected2
        'Rowclick is not called on rowselected so mey mean no need to call select document function
        SelectDocument(rowno:=rowNo)
    End Sub

    ''' <summary>
    ''' An Async Sub handler must catch its own exceptions, otherwise they are rethrown on the UI
    ''' context.
    ''' </summary>
    Private Async Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            Await populate()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, "Refresh")
        End Try
    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so one switch runs this twice, once for each button; each run
    ''' shows the form for the checked button and reloads CurrentRow into it.
    ''' </summary>
    Private Sub radPlPurchaseInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles radVehicleInvoice.CheckedChanged, radPlPurchaseInvoice.CheckedChanged
        'New form for vehicle purchase invoices

        If radPlPurchaseInvoice.Checked Then
            showPlPurchaseInvoice()
        Else
            showVehiclePurchaseInvoice()
        End If
        If rptInvoiceList.VisibleRowCount = 0 Then
            ClearView()
            Exit Sub
        End If
        SelectDocument(CurrentRow)
    End Sub

    Private Sub rptInvoiceList_Load(sender As Object, e As EventArgs) Handles rptInvoiceList.Load

    End Sub

    Private Sub postInvoicePanel_Paint(sender As Object, e As PaintEventArgs) Handles postInvoicePanel.Paint

    End Sub

    ''' <summary>
    ''' The grid is not refreshed here, so the posted row stays listed; posting the last row passes
    ''' an index past the end, which leaves the view cleared.
    ''' </summary>
    Private Sub frmPostInvoice_InvoicePosted() Handles frmPostInvoice.InvoicePosted, frmPostVehicleInvoice.InvoicePosted
        Dim FilingRef As String = rptInvoiceList(CurrentRow, 8)
        dms.CreateRecordOnly("Result")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = FilingRef
        dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo

        dms.record("Result") = dms.CallProg("WIN.PL.TO.POST.ARCHIVE", dms.record("tmp"))
        SelectDocument(CurrentRow + 1)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike posting, this sets field 3 of the request and removes the row from the grid's view,
    ''' then reselects the same index: with rows 0-3 and CurrentRow 3, three rows remain and Min(3,
    ''' 2) selects row 2.
    ''' </summary>
    Private Sub btnNoPost_Click(sender As Object, e As EventArgs) Handles btnNoPost.Click
        If IsValidRowHandle(CurrentRow) Then
            Dim FilingRef As String = rptInvoiceList(CurrentRow, 8)
            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = FilingRef
            dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
            dms.data("tmp", 3, 0, 0) = 1
            '3 means not an invoice
            dms.record("Result") = dms.CallProg("WIN.PL.TO.POST.ARCHIVE", dms.record("tmp"))
            rptInvoiceList.DataView.Delete(CurrentRow)
            If rptInvoiceList.VisibleRowCount = 0 Then
                ClearView()
                CurrentRow = 0
                Exit Sub
            End If
            CurrentRow = Math.Min(CurrentRow, rptInvoiceList.VisibleRowCount - 1)
            SelectDocument(CurrentRow)
        End If

    End Sub

    ''' <summary>
    ''' Keeps the panel 50 pixels inside the form's right and bottom edges, e.g. form width 1200
    ''' with panel left 300 gives width 850; the Try blocks cover a posting form that does not exist
    ''' yet.
    ''' </summary>
    Private Sub ResizeAll()
        postInvoicePanel.Width = Me.Width - postInvoicePanel.Left - 50
        postInvoicePanel.Height = Me.Height - postInvoicePanel.Top - 50
        Try
            frmPostInvoice.Width = postInvoicePanel.Width
            frmPostInvoice.Height = postInvoicePanel.Height
        Catch
        End Try

        Try
            frmPostVehicleInvoice.Width = postInvoicePanel.Width
            frmPostVehicleInvoice.Height = postInvoicePanel.Height
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The old image is disposed only when the slider does not also hold it, so the separate clone
    ''' that SelectDocument put in picInvoice is released on the first change.
    ''' </summary>
    Private Sub ImageSlider1_ImageChanged(sender As Object, e As DevExpress.XtraEditors.Controls.ImageChangedEventArgs) Handles ImageSlider1.ImageChanged

        Dim oldImage As Image = picInvoice.Image
        picInvoice.Image = e.Image
        If oldImage IsNot Nothing AndAlso oldImage IsNot e.Image AndAlso Not ImageSlider1.Images.Contains(oldImage) Then
            oldImage.Dispose()
        End If
    End Sub

    Private Sub frmPurchaseLedgerDocumentPost_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ResizeAll()
    End Sub

    ''' <summary>
    ''' Re-checks field 1 of the Params record from Load on each activation and closes the form if
    ''' the start dialog left it unset.
    ''' </summary>
    Private Sub frmPurchaseLedgerDocumentPost_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If dms.data("Params", 1, 0, 0) <> "AFFINDA" Then
            Me.Close()
        End If
    End Sub

    Private Sub btnCopyEmail_Click(sender As Object, e As EventArgs) Handles btnCopyEmail.Click
        Clipboard.SetText(lblEmail.Text)
        clsDmsData.DmsMsgbox("Copied email to clipboard", MsgBoxStyle.OkOnly, "Email")
    End Sub

    ''' <summary>
    ''' All steps share one Try, so an exception in any step silently skips every step after it.
    ''' </summary>
    Private Sub ClearView()
        Try
            ' 1. PDF Viewer (only if needed)
            If PdfViewer1 IsNot Nothing AndAlso PdfViewer1.IsDocumentOpened Then
                PdfViewer1.CloseDocument()
            End If

            ' 2. Image control
            If picInvoice IsNot Nothing AndAlso picInvoice.Image IsNot Nothing Then
                picInvoice.Image.Dispose()
                picInvoice.Image = Nothing
            End If

            ' 3. Slider
            If ImageSlider1 IsNot Nothing Then
                ImageSlider1.Images.Clear()
                ' An index of -1 leaves the slider with no current image.
                ImageSlider1.CurrentImageIndex = -1
            End If

            ' 4. Invoice forms
            If frmPostInvoice IsNot Nothing Then
                frmPostInvoice.ClearForNoSelection()
            End If

            If frmPostVehicleInvoice IsNot Nothing Then
                frmPostVehicleInvoice.ClearForNoSelection()
            End If

            ' 5. Invalidation and update of the invoice forms and their container
            frmPostInvoice.Refresh()
            frmPostInvoice.Invalidate(True)
            frmPostInvoice.Update()
            frmPostVehicleInvoice.Refresh()
            frmPostVehicleInvoice.Invalidate(True)
            frmPostVehicleInvoice.Update()
            postInvoicePanel.Refresh()
            postInvoicePanel.Invalidate(True)
            postInvoicePanel.Update()

            ' 6. Global update
            Me.Refresh()
            Me.Update()

            ' 7. DorleVo (if they control any of the above)
            dms.RefreshControls()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the number of dropped files into the PARAMETERS check record, submits every file at
    ''' once, then waits in CheckPopulate before reloading the grid.
    ''' </summary>
    Private Async Sub btnImport_DragDrop(sender As Object, e As DragEventArgs) Handles btnImport.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim Filepath() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
            ' Dropping and the button stay disabled until Finally, so a second drop cannot start
            ' while these tasks run.
            btnImport.AllowDrop = False ' Disable dropping on the button
            Try
                ' 1. Check if importing is possible
                dms.createrecord("Check", "PARAMETERS", "PL.POST.CHECK." & dmsuser.CompanyNo, clsDmsData.ReadAction.OpenRecordNoRestart)
                dms.data("Check", 1, 0, 0) = CStr(Filepath.Length)
                dms.WriteRecord("Check")
                dms.ReleaseRecord("Check")
                ' 2. Now start carrying out action in parallel. Let the invoice import carry on in background.

                'Use loop to launch one task per file
                'Start tasks immediately and get thread free
                Dim tasks As New List(Of Task)

                For Each droppedFile In Filepath
                    ' Each call starts running straight away; its file read moves to the thread
                    ' pool at its first Await.
                    tasks.Add(ProcessFileAsync(droppedFile)) 'Do NOT await here
                Next

                btnImport.Enabled = False
                ' WhenAll completes only after every task ends, then rethrows a failure to the
                ' Catch below.
                Await Task.WhenAll(tasks)
                Await CheckPopulate()
            Catch ex As Exception
                clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, "Import")
            Finally
                btnImport.Enabled = True
                btnImport.AllowDrop = True
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Re-reads the check record every 2 seconds until field 1 is "0"; this form itself only writes
    ''' the file count. Each wait adds one more nested awaited call.
    ''' </summary>
    Private Async Function CheckPopulate() As Task

        dms.createrecord("Check", "PARAMETERS", "PL.POST.CHECK." & dmsuser.CompanyNo, clsDmsData.ReadAction.OpenRecordNoRestart)
        ' The record is released in both branches before any await, so it is held only while being
        ' read.
        If dms.data("Check", 1, 0, 0) = "0" Then
            dms.ReleaseRecord("Check")
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.CompanyNo
            Await rptInvoiceList.PopulateCallAsync("WIN.PL.POST.OUTSTANDING.REPORT", dms.record("Report"), False)
            If rptInvoiceList.VisibleRowCount = 0 Then
                ClearView()
            Else
                SelectDocument(0)
            End If
            btnImport.Enabled = True
        Else
            dms.ReleaseRecord("Check")
            Await Task.Delay(2000)
            Await CheckPopulate() ' Recursive call to check again
        End If
    End Function

    ''' <summary>
    ''' The server copy is named by a new GUID plus the original extension, e.g. a dropped
    ''' "invoice.pdf" is saved as "&lt;guid&gt;.pdf"; the same GUID string goes in field 7 of the
    ''' request.
    ''' </summary>
    Private Async Function ProcessFileAsync(FilePath As String) As Task
        ' Extract file into byte array in background thread
        Dim FileBytes As Byte() = Await Task.Run(Function() File.ReadAllBytes(FilePath))

        ' Make GUID that matches server filename
        Dim VerifyGuid As Guid = Guid.NewGuid
        Dim FileName As String = IO.Path.Combine(FolderHelper.ServerIncomingDirectory, VerifyGuid.ToString & Path.GetExtension(FilePath))

        'Write file to disk at provided UNC path
        Await dms.WriteFileAsync(FileName, FileBytes)

        ' Each task needs its own record name because the tasks run at the same time, and a shared
        ' name would be overwritten by another file's task.
        Dim tmp = "tmp_" & Guid.NewGuid().ToString()
        dms.CreateRecordOnly(tmp)
        dms.data(tmp, 1, 0, 0) = "Drag Drop"
        dms.data(tmp, 5, 0, 0) = FileName
        dms.data(tmp, 6, 0, 0) = dmsuser.CompanyNo
        dms.data(tmp, 7, 0, 0) = VerifyGuid.ToString

        Await dms.CallProgAsync("WIN.PL.POST.TO.CREATE", dms.record(tmp))
    End Function

    ''' <summary>
    ''' Reloads the grid for the operator's company, then selects row 0 or clears the view when
    ''' nothing is outstanding.
    ''' </summary>
    Private Async Function populate() As Task
        dms.CreateRecordOnly("Report")
        dms.data("Report", 1, 0, 0) = dmsuser.CompanyNo
        Await rptInvoiceList.PopulateCallAsync("WIN.PL.POST.OUTSTANDING.REPORT", dms.record("Report"), False)
        If rptInvoiceList.VisibleRowCount = 0 Then
            ClearView()
        Else
            SelectDocument(0)
        End If
    End Function

    ''' <summary>
    ''' If field 1 of the PL.POST.API parameter record lacks the expected value, the start dialog
    ''' runs modally and the record is read again; Activated then closes the form if the value is
    ''' still wrong.
    ''' </summary>
    Private Async Sub frmPurchaseLedgerDocumentPost_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Need to call a purchase ledger SettingsStart form if required api not associated
        'with the operator
        dms.createrecord("Params", "PARAMETERS", "PL.POST.API." & dmsuser.CompanyNo, clsDmsData.ReadAction.OpenRecordNoRestart)

        If dms.data("Params", 1, 0, 0) <> "AFFINDA" Then
            Dim x = New frmPurchaseLedgerPostStart()
            x.ShowDialog()
            dms.createrecord("Params", "PARAMETERS", "PL.POST.API." & dmsuser.CompanyNo, clsDmsData.ReadAction.OpenRecordNoRestart)
        End If
        ' Created and shown before populate, so the SelectDocument call inside populate has a
        ' posting form to load.
        frmPostInvoice = New frmPurchaseLedgerInvoicePost()
        showPlPurchaseInvoice()
        Await populate()

        ' Reads the same parameter key into a separate record; field 3 supplies the address that
        ' btnCopyEmail copies.
        dms.createrecord("email", "PARAMETERS", "PL.POST.API." & dmsuser.CompanyNo, clsDmsData.ReadAction.OpenRecordNoRestart)
        lblEmail.Text = dms.data("email", 3, 0, 0)
    End Sub


End Class
