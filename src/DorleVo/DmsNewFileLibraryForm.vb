' Shows the documents attached to one record: a list view with one row per file and a gallery of
' thumbnails, with ways to upload, scan, delete and open them. refershList is the hub. It stores
' the record id in _IDitm, reloads the file list into cDms under the record name "List", and fills
' both views from it. Uploads from the file dialog or a drag-drop put the chosen path in
' listoffiles. ShowUploadFields then either uploads at once with DefaultDescription or asks for a
' description first, and UploadImage adds the file and calls refershList again. Until SetId or
' refershList has supplied an id, upload attempts only show a message.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.Utils
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic
Imports System.IO.Path
Imports System.IO
Imports Navigator.Core.Common.Helpers
Imports Navigator.Plugins.ScanningUtil

Public Class DmsNewFileLibraryForm
    Private cDms As New clsDmsData 'Dms class
    Private _IDitm As String 'Id of main record
    Private listoffiles As String 'list of files set to upload
    ''' <summary>
    ''' When True, refershList opens the top listed document after each reload.
    ''' </summary>
    Private _DisplayFirstDocument As Boolean = False
    ''' <summary>
    ''' Passed as Type to every NewFileLibrary built here and as TypeOfRec to the scanning form.
    ''' </summary>
    Private _FileContext As NavigatorFile

    ''' <summary>
    ''' Compared with "" in ShowUploadFields; any non-empty value makes uploads skip the description
    ''' prompt.
    ''' </summary>
    Private _DefaultDescription As Object

    ''' <summary>
    ''' The five members take the values 0 to 4, and the aliases share those values.
    ''' WorkShopAppointment and JobCard are both 4, so either name yields the same Type downstream.
    ''' </summary>
    Public Enum NavigatorFile
        Customer
        Vehicle
        Appraisal
        PurchaseLedger
        JobCard
        ' Other names the designer files use for these values (aliases).
        Job_Card_Files = JobCard
        nfDownloads = Customer
        WorkShopAppointment = JobCard
    End Enum

    ''' <summary>
    ''' Runs on the thread pool so file reads do not block the form. Only .png, .jpg and .jpeg (in
    ''' any letter case, through ToLowerInvariant) are read and decoded; any other extension gets a
    ''' drawn placeholder with no read at all. The decoded image is copied into a new Bitmap so it
    ''' stays usable after the MemoryStream is disposed. Any exception yields a blank 100x100 bitmap
    ''' with empty caption and tag, so that gallery slot does nothing when clicked.
    ''' </summary>
    Private Function LoadImageAsync(imageFilename As String, caption As String,
                                    realFileName As String) As Task(Of Tuple(Of Image, String, String))
        Return Task.Run(Function()
                            Try
                                Dim ext = Path.GetExtension(realFileName).ToLowerInvariant()
                                Dim isElectronicImage = (ext = ".png" OrElse ext = ".jpg" OrElse ext = ".jpeg")

                                If Not isElectronicImage Then
                                    Dim placeholder = CreateFilePlaceholderImage(ext)
                                    Return Tuple.Create(CType(placeholder, Image), caption, realFileName)
                                End If

                                Dim bytes = cDms.ReadFile(imageFilename)
                                Dim img As Image
                                Using ms As New MemoryStream(bytes)
                                    Using loaded As Image = Image.FromStream(ms)
                                        img = New Bitmap(loaded)
                                    End Using
                                End Using
                                Return Tuple.Create(img, caption, realFileName)
                            Catch
                                Return Tuple.Create(CType(New Bitmap(100, 100), Image), "", "")
                            End Try
                        End Function)
    End Function

    ''' <summary>
    ''' Draws a 120x100 card showing the extension and "Click Here", used as the thumbnail for files
    ''' that are not decoded as images.
    ''' </summary>
    Private Function CreateFilePlaceholderImage(ext As String) As Bitmap
        Dim bmp As New Bitmap(120, 100)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias

            g.Clear(Color.FromArgb(240, 240, 245))

            Using borderPen As New Pen(Color.FromArgb(180, 180, 200), 2)
                ' With a 2-pixel pen, the rectangle from (1,1) sized 117x97 keeps the whole border
                ' inside the bitmap.
                g.DrawRectangle(borderPen, 1, 1, bmp.Width - 3, bmp.Height - 3)
            End Using

            ' ".pdf" becomes "PDF"; an empty extension shows "FILE".
            Dim displayExt As String = If(ext.Length > 0, ext.TrimStart("."c).ToUpper(), "FILE")

            Using extFont As New Font("Segoe UI", 18, FontStyle.Bold, GraphicsUnit.Pixel)
                Using extBrush As New SolidBrush(Color.FromArgb(70, 90, 130))
                    Dim extSize = g.MeasureString(displayExt, extFont)
                    ' Centres the text horizontally: a 40-pixel-wide label starts at (120-40)/2 =
                    ' 40.
                    Dim extX = (bmp.Width - extSize.Width) / 2.0F
                    g.DrawString(displayExt, extFont, extBrush, extX, 22)
                End Using
            End Using

            Using linePen As New Pen(Color.FromArgb(200, 200, 215), 1)
                g.DrawLine(linePen, 10, 58, bmp.Width - 10, 58)
            End Using

            Using textFont As New Font("Segoe UI", 16, FontStyle.Bold, GraphicsUnit.Pixel)
                Using textBrush As New SolidBrush(Color.FromArgb(100, 100, 120))
                    Dim textSize = g.MeasureString("Click Here", textFont)
                    Dim textX = (bmp.Width - textSize.Width) / 2.0F
                    g.DrawString("Click Here", textFont, textBrush, textX, 68)
                End Using
            End Using
        End Using

        Return bmp
    End Function

    ''' <summary>
    ''' The tag holds the remote path set by LoadGalleryImagesAsync. Slots not yet loaded, or whose
    ''' load failed, have no path, and the comparison below treats them as empty.
    ''' </summary>
    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As GalleryItemClickEventArgs) Handles GalleryControl1.Gallery.ItemClick
        Dim selectedFilePath As String = e.Item.Tag

        If selectedFilePath <> "" Then
            Dim DocViewer = New frmFileLibraryDocumentViewer(selectedFilePath)
            DocViewer.ShowDialog()
        End If
    End Sub

    Public Property DisplayFirstDocument() As Boolean
        Get
            Return _DisplayFirstDocument
        End Get
        Set(ByVal value As Boolean)
            _DisplayFirstDocument = value
        End Set
    End Property

    Public Property FileContext() As NavigatorFile
        Get
            Return _FileContext
        End Get
        Set(ByVal value As NavigatorFile)
            _FileContext = value
        End Set
    End Property

    ''' <summary>
    ''' Column 1 holds the description; column 0 holds the extension (see TypeWidth).
    ''' </summary>
    Public Property DescriptionWidth() As Integer
        Get
            Return FileListC.Columns.Item(1).Width
        End Get
        Set(ByVal value As Integer)
            FileListC.Columns.Item(1).Width = value
        End Set
    End Property

    Public Property TypeWidth() As Integer
        Get
            Return FileListC.Columns.Item(0).Width
        End Get
        Set(ByVal value As Integer)
            FileListC.Columns.Item(0).Width = value
        End Set
    End Property

    Public Sub SetId(Id As String)
        Call refershList(Id)
    End Sub

    ''' <summary>
    ''' Subtracts the fixed "Drag File here to upload..." row that refershList always puts at index
    ''' 0.
    ''' </summary>
    Public ReadOnly Property NoOfDocuments() As Integer
        Get
            Return FileListC.Items.Count - 1
        End Get

    End Property

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Return
        End If

        ' Only one file can be picked. The dialog result is not checked: after Reset, a cancelled
        ' dialog leaves FileName empty, so nothing is uploaded.
        Dim LibraryOFD As New OpenFileDialog
        With LibraryOFD
            .Reset()
            .Multiselect = False
            .Title = "Uploading Files"
            .ShowHelp = True
            .ShowDialog()
        End With
        If LibraryOFD.FileName <> "" Then
            listoffiles = LibraryOFD.FileName
            ShowUploadFields()
        End If
    End Sub

    ''' <summary>
    ''' Enter uploads with whatever description is typed. Escape just hides the prompt and returns
    ''' to the list; listoffiles keeps its path.
    ''' </summary>
    Private Sub DescriptionBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DescriptionBox.KeyUp
        If e.KeyCode = Keys.Enter Then
            UploadImage()
        End If
        If e.KeyCode = Keys.Escape Then
            DescriptionBox.Visible = False
            btnUpload.Visible = False
            FileListC.Visible = True
        End If
    End Sub

    Private Sub FileListC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileListC.DoubleClick
        ' The placeholder row is recognised by its text; column 2 holds the remote path of a real
        ' row.
        If FileListC.Items.Item(FileListC.FocusedItem.Index).SubItems(1).Text <> "Drag File here to upload..." Then
            DisplayDocument(FileListC.Items.Item(FileListC.FocusedItem.Index).SubItems(2).Text)
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored bytes, writes them to a file of the same name in the temp documents folder,
    ''' and opens that copy with Process.Start.
    ''' </summary>
    Private Sub DisplayDocument(remoteFilePath As String)
        Dim FileData = cDms.ReadFile(remoteFilePath)

        Dim Fname = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, Path.GetFileName(remoteFilePath))
        ' SaveFromByteArray uses FileMode.CreateNew, which fails if the file already exists, so
        ' any earlier copy is removed first. If it is locked, the IOException is ignored and the
        ' earlier copy stays; the existence check then passes and that copy is opened.
        If File.Exists(Fname) Then
            Try
                File.Delete(Fname)
            Catch ex As IOException
            End Try
        End If
        SaveFromByteArray(FileData, Fname)
        If Not File.Exists(Fname) Then
            clsDmsData.DmsMsgbox("Unable to open the document.", MsgBoxStyle.Exclamation, "Document Archive")
            Exit Sub
        End If
        System.Diagnostics.Process.Start(Fname)
    End Sub

    ''' <summary>
    ''' Write errors are swallowed here, so the caller checks whether the file was written.
    ''' </summary>
    Public Sub SaveFromByteArray(ByVal FileData() As Byte, ByVal FilePath As String)
        Try

            Dim fs As New FileStream(FilePath, FileMode.CreateNew, FileAccess.ReadWrite)
            fs.Write(FileData, 0, FileData.Length)
            fs.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' Index 0 is the placeholder row, so it is never deleted.
        If FileListC.FocusedItem IsNot Nothing AndAlso FileListC.FocusedItem.Index <> -1 AndAlso FileListC.FocusedItem.Index <> 0 Then
            Dim remotePath As String = FileListC.Items.Item(FileListC.FocusedItem.Index).SubItems(2).Text

            ' Any path containing \webs\vhc\ (any case) is refused before the confirmation is
            ' asked.
            If remotePath.IndexOf("\webs\vhc\", StringComparison.OrdinalIgnoreCase) >= 0 Then
                clsDmsData.DmsMsgbox("VHC images cannot be deleted.", MsgBoxStyle.Exclamation, "Delete file")
                Return
            End If

            Dim result As Integer = clsDmsData.DmsMsgbox("Do you really want to delete this file?", MsgBoxStyle.YesNo, "Delete file")
            If result = MsgBoxResult.Yes Then
                Dim fileList As New NewFileLibrary With {
                    .ID = _IDitm,
                    .Type = FileContext
                }

                fileList.DeleteFile(_IDitm, remotePath)

                ' Rebuilds both views so the deleted file disappears from the list and the
                ' gallery.
                refershList(_IDitm)
            End If
        End If
    End Sub


    ''' <summary>
    ''' The list is reloaded after the scanning dialog closes, whatever the user did there, so
    ''' scanned files appear.
    ''' </summary>
    Private Sub ScannButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannButton.Click
        Dim fileRepository As ScanningFileRepository = New ScanningFileRepository
        Using scan As New ScanningForm(fileRepository)
            scan.ComponentCall = True
            scan.IdOfRec = _IDitm
            scan.TypeOfRec = FileContext
            scan.ShowDialog()
        End Using

        refershList(_IDitm)
    End Sub

    Public Property DefaultDescription As Object
        Get
            Return _DefaultDescription
        End Get
        Set(value As Object)
            _DefaultDescription = value
        End Set
    End Property

    ''' <summary>
    ''' The copy effect is set only for file drops, so other data stays refused. Without a record id
    ''' the message shows and the drop stays refused. Removing the border marks the list as a drop
    ''' target; DragDrop and DragLeave put it back.
    ''' </summary>
    Private Sub FileListC_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FileListC.DragEnter
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Return
        End If
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            FileListC.BorderStyle = BorderStyle.None
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub FileListC_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FileListC.DragDrop
        FileListC.BorderStyle = BorderStyle.Fixed3D
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Return
        End If
        Dim draggedFiles() As String
        ' Only the first of the dropped files is uploaded.
        draggedFiles = e.Data.GetData(DataFormats.FileDrop)
        If draggedFiles(0) <> "" Then
            listoffiles = draggedFiles(0)
            ShowUploadFields()
        End If
    End Sub

    Private Sub FileListC_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListC.DragLeave
        FileListC.BorderStyle = BorderStyle.Fixed3D
    End Sub


    Private Sub DescriptionBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionBox.TextChanged

    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        UploadImage()
    End Sub

    Private Sub ShowUploadFields()
        ' A non-empty default description uploads immediately. Otherwise the list is swapped for
        ' the description box and upload button until Enter, Escape or the button.
        If Me.DefaultDescription <> "" Then
            DescriptionBox.Text = Me.DefaultDescription
            UploadImage()
        Else

            DescriptionBox.Visible = True
            btnUpload.Visible = True
            FileListC.Visible = False
            DescriptionBox.SelectAll()
            DescriptionBox.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Adds the file in listoffiles under the current record and context with the typed
    ''' description, then reloads and restores the list view.
    ''' </summary>
    Private Sub UploadImage()

        Dim NewFile As New NewFileLibrary With {
            .ID = _IDitm,
            .Type = FileContext
        }

        NewFile.AddFile(listoffiles, DescriptionBox.Text, False)
        refershList(_IDitm)

        DescriptionBox.Visible = False
        btnUpload.Visible = False
        FileListC.Visible = True
    End Sub


    Private Sub DmsNewFileLibraryForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub GalleryControl1_Click(sender As Object, e As EventArgs) Handles GalleryControl1.Click

    End Sub

    ''' <summary>
    ''' Async Sub, so callers such as SetId resume as soon as the first Await is reached, and a
    ''' second call can start while the gallery is still loading.
    ''' </summary>
    Public Async Sub refershList(IDitm As String)
        Dim NewRow(3) As String
        Dim li As ListViewItem
        Call FileListC.Items.Clear()
        ' Fixed row 0 that acts as the drop prompt; other handlers skip it by index or by this
        ' text.
        NewRow(0) = "" : NewRow(1) = "Drag File here to upload..." : NewRow(2) = ""
        li = New ListViewItem(NewRow)
        Call FileListC.Items.Insert(0, li)

        ' Every upload, delete and scan handler reads the id stored here.
        _IDitm = IDitm
        Dim cList As New NewFileLibrary With {
            .Type = FileContext,
            .ID = IDitm
        }

        cDms.CreateRecordOnly("List")
        ' Loads the list into the "List" record. Column 1 is the remote path, column 2 the
        ' description and column 3 the name read for thumbnails.
        cDms.record("List").StringVal = cList.GetList
        For x As Integer = 1 To cDms.Dcount("List")
            ' A path of "none" marks the end of real rows.
            If cDms.data("List", x, 1) = "none" Then Exit For
            Dim descr As String = IO.Path.GetExtension(cDms.data("List", x, 1))
            NewRow(0) = descr : NewRow(1) = cDms.data("List", x, 2) : NewRow(2) = cDms.data("List", x, 1)
            li = New ListViewItem(NewRow)
            ' Each row is inserted at index 1, above the earlier ones, so records 1, 2, 3 appear
            ' as 3, 2, 1 under the placeholder.
            Call FileListC.Items.Insert(1, li)
        Next

        If DisplayFirstDocument AndAlso FileListC.Items.Count > 1 Then
            ' Because of the reversed order, Items(1) is the last record read.
            DisplayDocument(FileListC.Items(1).SubItems(2).Text)
        End If
        ' With no records the gallery is cleared and nothing is loaded.
        If cDms.Dcount("List") = 0 Then
            GalleryControl1.Gallery.Groups.Clear()
            Exit Sub
        End If

        Await LoadGalleryImagesAsync()
        Exit Sub

    End Sub

    Private Async Function LoadGalleryImagesAsync() As Task(Of Task())

        ' Stops the count at the "none" sentinel: with Dcount 4 and row 3 equal to "none", total
        ' becomes 2.
        Dim total = cDms.Dcount("List")
        For m As Integer = 1 To total
            If cDms.data("List", m, 1) = "none" Then
                total = m - 1
                Exit For
            End If
        Next
        Dim fImagesGroup As New GalleryItemGroup()
        GalleryControl1.Gallery.Groups.Clear()
        ' Any non-zero total counts as True here.
        If total Then
            GalleryControl1.Gallery.Groups.Add(fImagesGroup)

            ' Empty slots are created up front so that slot i always matches list row i+1, even
            ' while batches finish later.
            For i As Integer = 0 To total - 1
                Dim item As New GalleryItem(Nothing, "", "")
                fImagesGroup.Items.Add(item)
            Next i

            ' Images load five at a time. With 12 files, batches start at 0, 5 and 10, and the
            ' last batch has 2 tasks.
            Dim batchSizeLocal As Integer = 5
            Try
                For start = 0 To total - 1 Step batchSizeLocal
                    Dim tasks As New List(Of Task(Of Tuple(Of Image, String, String)))

                    For i As Integer = 0 To batchSizeLocal - 1
                        Dim index As Integer = start + i
                        If index < total Then
                            ' Column 3 is read for the image, column 2 becomes the caption, and
                            ' column 1 gives the extension and the click tag.
                            tasks.Add(LoadImageAsync(cDms.data("List", index + 1, 3), cDms.data("List", index + 1, 2), cDms.data("List", index + 1, 1)))
                        End If
                    Next

                    ' Waits for the whole batch, so one slow file delays its batch but not earlier
                    ' slots.
                    Dim batch = Await Task.WhenAll(tasks)

                    For bi As Integer = 0 To batch.Length - 1
                        Dim index As Integer = start + bi
                        ' refershList is Async Sub and can run again during the await, rebuilding
                        ' the gallery. The group and slot are checked before it is written.
                        If GalleryControl1.Gallery.Groups.Count > 0 AndAlso GalleryControl1.Gallery.Groups(0) Is fImagesGroup AndAlso index < fImagesGroup.Items.Count Then
                            ' Invoke applies the update on the gallery's own thread.
                            GalleryControl1.Invoke(
                            Sub()
                                Dim item = GalleryControl1.Gallery.Groups(0).Items(index)
                                item.Image = batch(bi).Item1
                                item.Caption = batch(bi).Item2
                                item.Description = ""
                                item.Tag = batch(bi).Item3
                            End Sub
                        )
                        End If
                    Next
                Next
            Catch
            End Try

        End If

    End Function

End Class
