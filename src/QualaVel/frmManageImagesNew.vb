' Manages the pictures for one stock number: it loads the existing images from the server, lets
' the user add images through a file dialog or drag and drop, reorder them by dragging, and hide
' them through a context menu or by dropping them on the bin. When anything changed, it sends the
' resulting order back on close. populateImages fills the single gallery group in batches, while
' saveImage and UploadImage2 add thumbnails and write the bytes to a server path built from the
' stock number and a running counter held in imageCount. Drag state lives in draggedItem and
' originalIndex; it is set on mouse down and cleared by the drop handlers. Background uploads are
' tracked in taskList, and btnClose_Click waits for them before posting the captions of the items
' that are still visible.
Imports System.Data.SqlClient
Imports DorleVo
Imports TalvoTia
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Drawing
Imports PrideRel
Imports Navigator.Core.Common.Helpers
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports System.Threading.Tasks
Imports System.Drawing
Public Class frmManageImagesNew
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stock number the form was opened for; the text before its first dot names uploaded files,
    ''' and the whole value is passed to every server program call.
    ''' </summary>
    Private _StockNo As String
    ''' <summary>
    ''' Set by any reorder, bin drop or add; only when it is true does closing post the image list
    ''' back.
    ''' </summary>
    Private _updated As Boolean = False
    ''' <summary>
    ''' Uploads still running from drag-drop adds; access is guarded by SyncLock because
    ''' continuations on pool threads remove finished tasks.
    ''' </summary>
    Private taskList As New List(Of Task)
    ''' <summary>
    ''' Next number for a new file name and caption; it starts at the server's image count and grows
    ''' with each add, so hidden items keep their numbers and those numbers are not reused.
    ''' </summary>
    Private imageCount As Integer
    ''' <summary>
    ''' Item under the last mouse-down in the gallery; a non-null value means a drag inside the form
    ''' is under way, which lets the drag handlers tell a reorder or bin drop from an external file
    ''' drop.
    ''' </summary>
    Private draggedItem As GalleryItem = Nothing
    ''' <summary>
    ''' Position of draggedItem when the drag began, or -1 when no drag is active.
    ''' </summary>
    Private originalIndex As Integer = -1
    Private listoffiles As String
    Public Sub New(ByVal StockNo As String)
        InitializeComponent()
        _StockNo = StockNo
    End Sub
    ''' <summary>
    ''' Reads the image bytes on a pool thread and copies them into a new Bitmap, because an Image
    ''' created from a stream needs that stream kept open while the copy does not. If anything
    ''' fails, the empty caption and tag of the placeholder make the item fail the numeric check on
    ''' close and make a double-click on it do nothing.
    ''' </summary>
    Private Function LoadImageAsync(ByVal imageFilename As String, ByVal caption As String, realFileName As String) As Task(Of Tuple(Of Image, String, String))
        Return Task.Run(Function()
                            Try
                                Dim bvar() = dms.ReadFile(imageFilename)
                                Dim img As Image
                                Using ms As New MemoryStream(bvar)
                                    Using loaded As Image = Image.FromStream(ms)
                                        img = New Bitmap(loaded)
                                    End Using
                                End Using
                                Return Tuple.Create(img, caption, realFileName)
                            Catch ex As Exception
                                Return Tuple.Create(Of Image, String, String)(New Bitmap(100, 100), "", "") ' Placeholder in case of error
                            End Try
                        End Function)
    End Function

    ''' <summary>
    ''' A double-click opens the item's stored path in an editable viewer and shows the viewer's
    ''' image afterward. The mouse-down that preceded the double-click already started a drag, so
    ''' the drag state is cleared here first. Items whose tag is empty, such as failed loads, are
    ''' ignored.
    ''' </summary>
    Private Sub GalleryControl1_Gallery_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles GalleryControl1.Gallery.ItemDoubleClick
        Dim item As GalleryItem = e.Item
        Dim fileName As String
        draggedItem = Nothing
        originalIndex = -1
        fileName = item.Tag
        If fileName = "" Then
            Exit Sub
        End If
        Dim Viewer As New frmFileLibraryDocumentViewer(fileName)
        Viewer.Editable = True
        Viewer.ShowDialog()
        ' Whatever image the viewer holds after it closes replaces the thumbnail.
        item.ImageOptions.Image = Viewer.image
    End Sub

    Private Sub removeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles removeToolStripMenuItem.Click
        DeleteImages()
    End Sub

    ''' <summary>
    ''' Hides the focused item instead of removing it, so its position and caption stay in the group
    ''' while closing skips it for not being visible.
    ''' </summary>
    Private Sub DeleteImages()
        For Each item As GalleryItem In GalleryControl1.Gallery.Groups(0).Items
            If item Is GalleryControl1.Gallery.FocusedItem Then
                item.Visible = False
            End If
        Next item
    End Sub

    ''' <summary>
    ''' A right-click on an item opens the remove menu, and any other button starts a move drag.
    ''' DoDragDrop blocks until the drop ends, and the drop handlers reset the drag state.
    ''' </summary>
    Private Sub GalleryControl1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GalleryControl1.MouseDown
        Dim hitInfo As DevExpress.XtraBars.Ribbon.ViewInfo.RibbonHitInfo = GalleryControl1.Gallery.CalcHitInfo(e.Location)
        If hitInfo.InGalleryItem Then
            draggedItem = hitInfo.GalleryItem
            If e.Button = MouseButtons.Right AndAlso draggedItem IsNot Nothing Then
                removeToolStripMenuItem.Tag = draggedItem
                removeToolStripMenuItem.Show(GalleryControl1, e.Location)
            Else
                originalIndex = GalleryControl1.Gallery.Groups(0).Items.IndexOf(draggedItem)
                GalleryControl1.DoDragDrop(draggedItem, DragDropEffects.Move)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the gallery and the bin: an internal drag gets Move and files from outside get
    ''' Copy; otherwise the effect is left as it came in.
    ''' </summary>
    Private Sub FileListC_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles GalleryControl1.DragEnter, btnBin.DragEnter
        If draggedItem IsNot Nothing Then
            e.Effect = DragDropEffects.Move
        ElseIf e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Three drop sources are checked in order: an item dragged inside the gallery, files from
    ''' disk, and an attachment from a mail client that supplies FileGroupDescriptor data.
    ''' </summary>
    Private Sub FileListC_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles GalleryControl1.DragDrop
        Dim clientPoint As Point = GalleryControl1.PointToClient(New Point(e.X, e.Y))
        Dim hitInfo As DevExpress.XtraBars.Ribbon.ViewInfo.RibbonHitInfo = GalleryControl1.Gallery.CalcHitInfo(clientPoint)

        If hitInfo.InGalleryItem AndAlso draggedItem IsNot Nothing Then
            ' Handle drag and drop within gallery
            Dim dropIndex As GalleryItem = hitInfo.GalleryItem
            ' The index is taken before the removal. With A,B,C,D,E, dragging B (1) onto D (3)
            ' removes B to give A,C,D,E, and inserting at 3 gives A,C,D,B,E; dragging D (3) onto B
            ' (1) gives A,D,B,C,E.
            Dim newIndex As Integer = GalleryControl1.Gallery.Groups(0).Items.IndexOf(dropIndex)

            If newIndex <> originalIndex Then

                GalleryControl1.Gallery.Groups(0).Items.Remove(draggedItem)
                GalleryControl1.Gallery.Groups(0).Items.Insert(newIndex, draggedItem)
            End If

            draggedItem = Nothing
            originalIndex = -1
            ' Set even when the item was dropped back onto itself.
            _updated = True
        ElseIf e.Data.GetDataPresent(System.Windows.Forms.DataFormats.FileDrop) Then
            Dim droppedFiles() As String = CType(e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop), String())
            If droppedFiles(0) = "" Then Exit Sub
            For Each fileName In droppedFiles
                Dim sizes As New FileInfo(fileName)
                ' 4.5 * 1024 * 1024 is 4,718,592 bytes; larger files are replaced by a smaller
                ' JPEG temp copy before they are saved.
                If sizes.Length > 4.5 * 1024 * 1024 Then
                    fileName = ResizeImage(fileName)
                End If
                saveImage(fileName)
            Next
        ElseIf e.Data.GetDataPresent("FileGroupDescriptor") Then
            Dim files = ExtractFilesFromEmail(e.Data)
            For Each emailFile In files
                saveImage(emailFile)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds one file: it builds a thumbnail, appends an item whose caption is the next number and
    ''' whose tag is the server path, then uploads on a pool thread tracked through AddTask. For
    ''' example, stock AB12.3 with imageCount 4 gives \webs\images\AB12_4.jpg with caption 4, and
    ''' imageCount then becomes 5.
    ''' </summary>
    Private Sub saveImage(sourceFile As String)
        _updated = True
        Dim img As Image
        Dim newItem As GalleryItem

        Dim serverpath As String = FolderHelper.ServerRootFolder + "\webs\images\"
        Dim imageN As Integer
        ' Both branches give imageN the value of imageCount.
        If imageCount = 0 Then
            imageN = 0
        Else
            imageN = imageCount
        End If
        Dim newFilename As String = serverpath + _StockNo.Split(".")(0) + "_" & imageN & ".jpg"
        Dim uploadTask As Task
        ' The bitmap copy lets this stream close; the upload task reopens the same source file
        ' later.
        Using stream As New FileStream(sourceFile, FileMode.Open, FileAccess.Read)
            Using loaded As Image = Image.FromStream(stream)
                img = New Bitmap(loaded)
            End Using
        End Using
        newItem = New GalleryItem(img, imageN, "")
        newItem.Tag = newFilename
        ' The gallery has no group when the stock had no images at load, so one is created before
        ' adding.
        If IsNothing(GalleryControl1.Gallery.Groups) OrElse GalleryControl1.Gallery.Groups.Count = 0 Then
            Dim group As New GalleryItemGroup()
            GalleryControl1.Gallery.Groups.Add(group)
        End If
        GalleryControl1.Gallery.Groups(0).Items.Add(newItem)
        ' Incremented on the UI thread before the upload starts, so the next add gets a new name
        ' even while this upload is still running.
        imageCount += 1
        uploadTask = Task.Run(Function()
                                  Return UploadImage(sourceFile, newFilename, imageN)
                              End Function)
        AddTask(uploadTask)
    End Sub

    ''' <summary>
    ''' Copies the whole source file into a byte array and writes it to the server path through
    ''' dms.WriteFile. It declares no return type and returns Nothing. Errors are shown in a message
    ''' box rather than thrown, so a tracking task still completes normally.
    ''' </summary>
    Private Function UploadImage(sourceFile As String, FileName As String, FileNo As Integer)
        Try
            Dim MS As New MemoryStream
            Dim FSTEAM As FileStream
            Dim ByteArray As Byte()
            FSTEAM = File.Open(sourceFile, FileMode.Open)
            ' ReDim takes the upper bound, so Length - 1 gives an array of exactly Length bytes.
            ReDim ByteArray(CInt(FSTEAM.Length - 1))
            FSTEAM.Read(ByteArray, 0, CInt(FSTEAM.Length))
            FSTEAM.Close()
            dms.WriteFile(FileName, ByteArray)
        Catch ex As Exception
            clsDmsData.DmsMsgbox("ERROR: " + ex.Message + ".Please contact Help Desk.", MsgBoxStyle.OkOnly, "Error upload file")
        End Try
    End Function

    ''' <summary>
    ''' Registers an upload and refreshes the label. The continuation removes the task when it ends,
    ''' in any state, and refreshes again; it may run on a pool thread, which is why UpdateTaskCount
    ''' marshals itself.
    ''' </summary>
    Private Sub AddTask(newTask As Task)
        SyncLock taskList
            taskList.Add(newTask)
        End SyncLock
        UpdateTaskCount()
        newTask.ContinueWith(Sub(t)
                                 SyncLock taskList
                                     taskList.Remove(t)
                                 End SyncLock
                                 UpdateTaskCount()
                             End Sub)
    End Sub

    ''' <summary>
    ''' Writes the dragged attachment to the temp folder and returns its path in a list. Only one
    ''' file is read, because FileContents is fetched without an index. On any error the message is
    ''' shown, and the list is returned with whatever paths were added, possibly none.
    ''' </summary>
    Private Function ExtractFilesFromEmail(data As IDataObject) As List(Of String)
        Dim filePaths As New List(Of String)()
        Try
            If data.GetDataPresent("FileGroupDescriptor") Then
                Dim fileGroupDescriptor = data.GetData("FileGroupDescriptor")
                Dim fileContents As Stream = data.GetData("FileContents", True)
                Dim descriptorStream As New MemoryStream()
                fileGroupDescriptor.CopyTo(descriptorStream)
                Dim byteArray() As Byte = descriptorStream.ToArray()
                ' The whole descriptor is first decoded as ASCII with trailing nulls trimmed. When
                ' it is longer than 76 bytes, the name is instead taken from byte 76 up to the
                ' next null and reduced to its file-name part.
                Dim fileName = System.Text.Encoding.ASCII.GetString(byteArray).TrimEnd(vbNullChar)
                If byteArray.Length > 76 Then
                    fileName = Path.GetFileName(System.Text.Encoding.ASCII.GetString(byteArray, 76, byteArray.Length - 76).Split(vbNullChar)(0))
                End If
                ' The name is appended directly to the temp folder path, and FileMode.Create
                ' overwrites any file of that name already there.
                Dim tempFilePath = Path.GetTempPath() & fileName
                Using tempStream As New FileStream(tempFilePath, FileMode.Create)
                    fileContents.CopyTo(tempStream)
                End Using
                filePaths.Add(tempFilePath)
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error extracting files from email: " & ex.Message, MsgBoxStyle.OkOnly, "Error")
        End Try
        Return filePaths
    End Function

    ''' <summary>
    ''' Backed by the ImageStatus field of the shared dms data; the setter creates that record
    ''' before assigning to it.
    ''' </summary>
    Public Property ImageStatus() As Integer
        Get
            Return dms.data("ImageStatus")
        End Get
        Set(ByVal Value As Integer)
            dms.CreateRecordOnly("ImageStatus")
            dms.data("ImageStatus") = Value
        End Set
    End Property

    Private Sub GalleryControl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GalleryControl1.Click

    End Sub

    ''' <summary>
    ''' Called from upload continuations on pool threads as well as from the UI thread; off the UI
    ''' thread it re-invokes itself there, so the label and the count are read on the UI thread.
    ''' </summary>
    Private Sub UpdateTaskCount()
        If lblTaskCount.InvokeRequired Then
            lblTaskCount.Invoke(New MethodInvoker(AddressOf UpdateTaskCount))
        Else
            lblTaskCount.Text = taskList.Count & " images uploading"
        End If
    End Sub

    Private Sub btnDeleteImages_Click(ByVal sender As Object, ByVal e As EventArgs)
        DeleteImages()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBin.Click

    End Sub

    ''' <summary>
    ''' Dropping an internally dragged item on the bin hides it, which leaves it out of the list
    ''' sent on close; a drop with no dragged item changes nothing in the gallery but still marks
    ''' the form updated.
    ''' </summary>
    Private Sub btnBin_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles btnBin.DragDrop
        If draggedItem IsNot Nothing Then
            draggedItem.Visible = False
        End If
        draggedItem = Nothing
        _updated = True
    End Sub

    ''' <summary>
    ''' Each pass shrinks both sides to 90% of the previous pass and re-encodes as JPEG at quality
    ''' 90. At most 10 passes run, reaching about 35% of the original sides. Returns "" if the file
    ''' is still 4.5 MB or larger. Every call writes a temp file of its own, so a result stays valid
    ''' while later calls run.
    ''' </summary>
    Private Function ResizeImage(fileName As String) As String
        ' Sizes are recomputed from the previous pass, and each Integer conversion rounds, so a
        ' width of 4000 becomes 3600, 3240, 2916, 2624, 2362 and so on. Each pass draws from the
        ' original bitmap, so quality loss does not compound. On an exception a message is shown
        ' and the function returns Nothing, which callers comparing with "" treat the same as a
        ' failed resize.
        Try
            Dim imgToResize As Bitmap = New Bitmap(fileName)
            Dim tmpImg As String = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, Guid.NewGuid().ToString("N") & ".jpg")
            Dim newWidth As Integer = imgToResize.Width
            Dim newHeight As Integer = imgToResize.Height
            Dim count As Integer = 1
            Do
                Dim oldHeight = newHeight
                Dim oldWidth = newWidth
                newWidth = oldWidth * 0.9
                newHeight = oldHeight * 0.9
                Dim NewBit As New Bitmap(newWidth, newHeight, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
                Dim Graph As Graphics = Graphics.FromImage(NewBit)
                Graph.DrawImage(imgToResize, 0, 0, (NewBit.Width) + 1, (NewBit.Height) + 1)
                Dim CodecParams As Imaging.EncoderParameters = New Imaging.EncoderParameters(1)
                CodecParams.Param(0) = New Imaging.EncoderParameter(System.Drawing.Imaging.Encoder.Quality, 90L)
                Dim Codec As Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")
                NewBit.Save(tmpImg, Codec, CodecParams)
                Graph.Dispose()
                NewBit.Dispose()
                Dim sizes2 As New FileInfo(tmpImg)
                ' The size check is made on the written file, so how well the actual content
                ' compresses decides how many passes run.
                If sizes2.Length < 4.5 * 1024 * 1024 Then
                    imgToResize.Dispose()
                    Return tmpImg
                Else
                    File.Delete(tmpImg)
                End If
                count += 1
            Loop While count < 11
            imgToResize.Dispose()
            Return ""
        Catch ex As Exception
            MsgBox("Error uploading image " & fileName, MsgBoxStyle.Exclamation, "Image Upload Error")
        End Try
    End Function

    ''' <summary>
    ''' Returns the first installed GDI+ encoder whose MIME type matches exactly; here that is
    ''' image/jpeg.
    ''' </summary>
    Private Function GetEncoderInfo(ByVal mimeType As String) As Imaging.ImageCodecInfo

        Dim j As Integer
        Dim encoders As Imaging.ImageCodecInfo()
        encoders = Imaging.ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j
        Return Nothing
    End Function

    Private Sub btnUploadImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUploadImage.Click
        UploadImage2()
    End Sub
    ''' <summary>
    ''' Adds files picked in a JPEG dialog. Unlike saveImage, numbering starts from the gallery's
    ''' current item count, hidden items included, and each upload runs on the UI thread instead of
    ''' through taskList. With 3 items and 2 files picked, the files go to _3.jpg and _4.jpg, and
    ''' imageCount ends at 5.
    ''' </summary>
    Private Sub UploadImage2()
        Try
            Dim ofd As New OpenFileDialog
            With ofd
                .Reset()
                .Filter = "JPEG|*.jpg"
                .Multiselect = True
                .Title = "Search for Image"
                .ShowHelp = True
                ' On cancel FileNames is empty, so no file is added and imageCount is simply reset
                ' to the current item count.
                .ShowDialog()
                .Dispose()
            End With

            Dim count As Integer = 0
            Try
                ' Groups(0) throws when the gallery has no group, which here means there are no
                ' items, so zero is used.
                count = GalleryControl1.Gallery.Groups(0).Items.Count
            Catch ex As Exception
                count = 0
            End Try

            For Each sFileName In ofd.FileNames
                Dim sizes As New FileInfo(sFileName)
                Dim fileSize As Long = sizes.Length
                Dim finalFileName As String = ""
                If fileSize > 4.5 * 1024 * 1024 Then 'If file is greater than 4.5MB resize
                    finalFileName = ResizeImage(sFileName)
                Else
                    finalFileName = sFileName
                End If
                ' A failed resize leaves "" or Nothing; both fail this test and show an error for
                ' that file only.
                If finalFileName <> "" Then 'If image succesfully resized then add the item 
                    Dim newFilename As String
                    Dim serverpath As String = FolderHelper.ServerRootFolder + "\webs\images\"
                    Dim sFileName2 As String
                    sFileName2 = $"{_StockNo.Split(".")(0)}_{count}.jpg"
                    newFilename = serverpath + sFileName2
                    UploadImage(finalFileName, newFilename, count)
                    Dim img As Image
                    Dim newItem As GalleryItem
                    Using stream As New FileStream(finalFileName, FileMode.Open, FileAccess.Read)
                        Using loaded As Image = Image.FromStream(stream)
                            img = New Bitmap(loaded)
                        End Using
                    End Using
                    newItem = New GalleryItem(img, count, "")
                    ' The tag is the local path that was picked, not the server path, so a
                    ' double-click on this item opens the local file.
                    newItem.Tag = sFileName
                    If IsNothing(GalleryControl1.Gallery.Groups) OrElse GalleryControl1.Gallery.Groups.Count = 0 Then
                        Dim group As New GalleryItemGroup()
                        GalleryControl1.Gallery.Groups.Add(group)
                    End If
                    GalleryControl1.Gallery.Groups(0).Items.Add(newItem)
                    count += 1
                Else
                    XtraMessageBox.Show(String.Format("Error : Cant resize image '{0}'!", sFileName), "Ops! Unable To add image!", MessageBoxButtons.OK)
                End If
            Next
            imageCount = count
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.addimage_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Waits for the gallery to fill before enabling drops on the bin and showing the hint in the
    ''' task label, which UpdateTaskCount overwrites once an upload starts.
    ''' </summary>
    Private Async Sub frmManageImagesNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await populateImages()
        btnBin.AllowDrop = True
        lblTaskCount.Text = "DRAG IMAGE TO BIN ICON TO DELETE"
    End Sub

    ''' <summary>
    ''' Asks the server program for this stock's image list, adds one placeholder per entry so the
    ''' gallery shows its final layout at once, then loads images five at a time and fills the
    ''' placeholders in order. For example, 12 entries load in batches starting at 0, 5 and 10, with
    ''' sizes 5, 5 and 2.
    ''' </summary>
    Private Async Function populateImages() As Task
        Me.dms.CreateRecordOnly("images")
        Me.dms.CreateRecordOnly("tmp")
        Me.dms.data("tmp") = _StockNo
        Me.dms.record("List") = Await dms.CallProgAsync("WIN.VEHICLE.IMAGE.LIST", Me.dms.record("tmp"))
        ' imageCount restarts from the server count, so numbering for new uploads continues after
        ' the listed images.
        imageCount = dms.Dcount("List")
        Dim group As New GalleryItemGroup()
        GalleryControl1.Gallery.Groups.Clear()
        If Me.imageCount <> 0 Then
            GalleryControl1.Gallery.Groups.Add(group)
            Dim galleryItems As New List(Of GalleryItem)()
            For counter As Integer = 0 To imageCount - 1
                Dim placeholderItem As New GalleryItem(Nothing, "Loading...", "Loading image...")
                group.Items.Add(placeholderItem)
                galleryItems.Add(placeholderItem)
            Next

            Dim batchSize As Integer = 5 ' Number of images to load simultaneously
            For batchStart As Integer = 0 To imageCount - 1 Step batchSize
                Dim imagesToLoad As New List(Of Task(Of Tuple(Of Image, String, String)))()
                For i As Integer = 0 To batchSize - 1
                    Dim index As Integer = batchStart + i
                    If index >= imageCount Then Exit For

                    ' List values are 1-based while the loop index is 0-based: field 3 is the path
                    ' to read, field 2 the caption, and field 1 the name kept in the tag.
                    Dim caption As String = dms.data("List", 2, index + 1)
                    Dim filename As String = dms.data("List", 3, index + 1)
                    Dim realFileName As String = dms.data("List", 1, index + 1)
                    imagesToLoad.Add(LoadImageAsync(filename, caption, realFileName))
                Next

                ' Wait for the current batch to load
                Dim results = Await Task.WhenAll(imagesToLoad)

                ' Update UI with the loaded images
                For i As Integer = 0 To results.Length - 1
                    ' Task.WhenAll keeps the order of its input, so result i belongs to the
                    ' placeholder at batchStart + i.
                    Dim index As Integer = batchStart + i
                    If index >= galleryItems.Count Then Exit For

                    ' The Await resumes on the UI context here, so Invoke runs the update on that
                    ' same thread.
                    Me.GalleryControl1.Invoke(Sub()
                                                  Dim loadedItem = GalleryControl1.Gallery.Groups(0).Items(index)
                                                  loadedItem.Image = results(i).Item1
                                                  loadedItem.Caption = results(i).Item2
                                                  loadedItem.Description = ""
                                                  loadedItem.Tag = results(i).Item3
                                              End Sub)
                Next
            Next
        End If
    End Function

    ''' <summary>
    ''' Hides the form at once, then awaits every upload still listed, so the list sent to the
    ''' server names only files that have already been written.
    ''' </summary>
    Private Async Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Hide()
        ' Copied under the lock, as the uploads' continuations remove themselves from the list.
        Dim pending As Task()
        SyncLock taskList
            pending = taskList.ToArray()
        End SyncLock
        Await Task.WhenAll(pending)
        If _updated = True Then
            Dim counter = 1
            Me.dms.CreateRecordOnly("tmp")
            Me.dms.data("tmp") = _StockNo
            ' Only visible items with numeric captions are sent, in gallery order, so hidden
            ' items, failed loads and any placeholders still captioned Loading... are dropped. For
            ' example, visible captions 2, 0, 5 are written to field 2 at positions 1 to 3.
            For Each itemCheck As GalleryItem In GalleryControl1.Gallery.Groups(0).Items
                If IsNumeric(itemCheck.Caption) And itemCheck.Visible = True Then
                    Me.dms.data("tmp", 2, counter, 0) = itemCheck.Caption
                    counter += 1
                End If
            Next
            ' Field 3 carries the staff number of the current user.
            Me.dms.data("tmp", 3) = dmsuser.StaffNo
            Me.dms.CallProg("WIN.VEHICLE.IMAGES.UPDATE", Me.dms.record("tmp"))

        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' After confirmation, asks the server to clear every image for this stock, then reloads; the
    ''' reload empties the gallery and resets imageCount to the server's new count.
    ''' </summary>
    Private Async Sub btnClearImages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearImages.Click
        If clsDmsData.DmsMsgbox("Clear All Images ?", MsgBoxStyle.YesNo, "Clear Images") = MsgBoxResult.Yes Then
            Me.dms.CreateRecordOnly("tmp")
            Me.dms.data("tmp") = _StockNo
            Me.dms.CallProg("WIN.VEHICLE.IMAGES.CLEAR", Me.dms.record("tmp"))
            Await populateImages()
        End If
    End Sub

End Class
