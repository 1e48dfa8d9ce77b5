' A user control that lists, uploads, opens and deletes documents filed against one record of the
' kind given by FileContext. refershList stores the record id in _IDitm, fetches the file list
' through NewFileLibrary.GetList and rebuilds FileListC, with a fixed placeholder row at index 0.
' The Add button, a file drop or the scanning form each hand one file to the upload path.
' ShowUploadFields and UploadImage then store the file and refresh the list. SetId or refershList
' must run first, because uploads are refused while _IDitm is empty.
Imports System.IO

Public Class DmsNewFileLibrary
    Private cDms As New clsDmsData
    ''' <summary>
    ''' Record id from the last refershList. While it is still Nothing it compares equal to "" in
    ''' Visual Basic, so uploads stay blocked until an id is set.
    ''' </summary>
    Private _IDitm As String
    ''' <summary>
    ''' Local path of the single file waiting to be uploaded, read later by UploadImage.
    ''' </summary>
    Private listoffiles As String

    ''' <summary>
    ''' When True, refershList opens the top listed document as soon as the list is rebuilt.
    ''' </summary>
    Property DisplayFirstDocument As Boolean = False

    ''' <summary>
    ''' Each alias shares its base member's value, so a FileContext of POInvoice cannot be told
    ''' apart from PurchaseLedger.
    ''' </summary>
    Public Enum NavigatorFile
        Customer
        Vehicle
        Appraisal
        PurchaseLedger
        JobCard

        ' Other names the designer files use for these values (aliases).
        Document = Customer
        EntityAppraisals = Appraisal
        ForStock = Vehicle
        None = Customer
        PL_INVOICES = PurchaseLedger
        POInvoice = PurchaseLedger
        PurchaseInvoice = PurchaseLedger
    End Enum

    Public Property FileContext As NavigatorFile


    ''' <summary>
    ''' FileListC columns are 0 for the file extension, 1 for the description and 2 for the remote
    ''' path.
    ''' </summary>
    Public Property DescriptionWidth() As Integer
        Get
            Return FileListC.Columns(1).Width
        End Get
        Set(ByVal Value As Integer)
            FileListC.Columns(1).Width = Value
        End Set
    End Property

    Public Property TypeWidth() As Integer
        Get
            Return FileListC.Columns(0).Width
        End Get
        Set(ByVal Value As Integer)
            FileListC.Columns(0).Width = Value
        End Set

    End Property


    Public Sub SetId(ByVal Id As String)
        refershList(Id)
    End Sub

    ''' <summary>
    ''' The placeholder row stays at index 0, and each file is inserted at index 1, so the list ends
    ''' up reversed. For example, files A, B, C appear as C, B, A in rows 1 to 3.
    ''' </summary>
    Public Sub refershList(ByVal IDitm As String)
        Dim FileInfo(3) As String
        Dim LstFiles As ListViewItem
        FileListC.Items.Clear()
        FileInfo(0) = ""
        FileInfo(1) = "Drag File here to upload..."
        FileInfo(2) = ""


        LstFiles = New ListViewItem(FileInfo)
        FileListC.Items.Insert(0, LstFiles)
        _IDitm = IDitm
        Dim doccount = cDms.Dcount("List")
        Dim Archive As New NewFileLibrary With {
               .Type = FileContext,
               .ID = IDitm
       }
        ' The text from GetList is loaded into the "List" record, and the loop below reads it as
        ' rows with the path in field 1 and the description in field 2.
        cDms.CreateRecordOnly("List")
        cDms.Record("List").StringVal = Archive.GetList

        For i = 1 To cDms.Dcount("List")
            ' A row whose path is "none" ends the list, and no later row is shown.
            If cDms.data("List", i, 1) = "none" Then Exit For
            Dim MyInfo As String = cDms.data("List", i, 1)
            Dim TypeInfo As String = IO.Path.GetExtension(cDms.data("List", i, 1))
            FileInfo(0) = TypeInfo
            FileInfo(1) = cDms.data("List", i, 2)
            FileInfo(2) = cDms.data("List", i, 1)
            LstFiles = New ListViewItem(FileInfo)
            FileListC.Items.Insert(1, LstFiles)

        Next

        If (DisplayFirstDocument = True) Then
            ' A count above 1 means at least one real file besides the placeholder.
            If (FileListC.Items.Count > 1) Then
                DisplayDocument(FileListC.Items(1).SubItems(2).Text)
            End If
        End If

    End Sub

    Public ReadOnly Property NoOfDocuments As Integer
        Get
            ' Subtracts the placeholder row.
            Return FileListC.Items.Count - 1
        End Get
    End Property

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Exit Sub
        End If
        Dim file = New OpenFileDialog

        With file
            ' Reset clears FileName, so a cancelled dialog leaves it empty and the check below
            ' skips the upload.
            .Reset()
            .Multiselect = False
            .Title = "Uploading Files"
            .ShowHelp = True
            .ShowDialog()
        End With
        If file.FileName <> "" Then
            listoffiles = file.FileName
            ShowUploadFields()

        End If


    End Sub

    ''' <summary>
    ''' Enter uploads with the current text. Escape restores the list without uploading.
    ''' </summary>
    Private Sub DescriptionBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DescriptionBox.KeyUp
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
        ' Double-clicking the placeholder row does nothing.
        If FileListC.Items(FileListC.FocusedItem.Index).SubItems(1).Text <> "Drag File here to upload..." Then
            DisplayDocument(FileListC.Items(FileListC.FocusedItem.Index).SubItems(2).Text)
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored bytes into the temp documents folder under the remote file name and opens
    ''' that copy with its associated program.
    ''' </summary>
    Private Sub DisplayDocument(remoteFilePath As String)
        Dim fname As String

        Dim FileContents As Byte() = cDms.ReadFile(remoteFilePath)

        fname = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, IO.Path.GetFileName(remoteFilePath))
        Try
            ' An older copy is removed first, because SaveFromByteArray opens the file with
            ' CreateNew and cannot overwrite it.
            If IO.File.Exists(fname) Then IO.File.Delete(fname)
        Catch ex As IOException
            ' The earlier copy is still open elsewhere, so write this copy under a unique name.
            fname = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, IO.Path.GetFileNameWithoutExtension(remoteFilePath) & "_" & Guid.NewGuid().ToString("N") & IO.Path.GetExtension(remoteFilePath))
        End Try
        SaveFromByteArray(FileContents, fname)
        ' The existence check is how a failed write is noticed, since SaveFromByteArray reports
        ' nothing.
        If Not IO.File.Exists(fname) Then
            clsDmsData.DmsMsgbox("Unable to open the document.", MsgBoxStyle.Exclamation, "Document Archive")
            Exit Sub
        End If

        Process.Start(fname)
    End Sub

    ''' <summary>
    ''' Writes the bytes to a new file. CreateNew makes this fail if the path already exists.
    ''' </summary>
    Public Sub SaveFromByteArray(ByVal FileData() As Byte, ByVal FilePath As String)
        Try
            ' Any failure is caught and ignored here, so the caller checks whether the file was
            ' written.
            Dim Str = New IO.FileStream(FilePath, IO.FileMode.CreateNew, IO.FileAccess.ReadWrite)
            Str.Write(FileData, 0, FileData.Length)
            Str.Close()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        ' Index 0 is the placeholder, so it can never be deleted.
        If FileListC.FocusedItem IsNot Nothing AndAlso (FileListC.FocusedItem.Index <> -1) AndAlso FileListC.FocusedItem.Index <> 0 Then

            If clsDmsData.DmsMsgbox("Do you really want to delete this file?", _
             vbYesNo, "Delete file") = vbYes Then


                Dim Archive As New NewFileLibrary With {
                      .ID = _IDitm,
                      .Type = FileContext
              }
                ' The file is named by its remote path from column 2, and the list is rebuilt
                ' afterwards to drop the row.
                Archive.DeleteFile(_IDitm, FileListC.Items(FileListC.FocusedItem.Index).SubItems(2).Text)
                refershList(_IDitm)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the scanning form modally for the current record and context, then refreshes the list
    ''' to show any pages it stored.
    ''' </summary>
    Private Sub ScannButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannButton.Click
        Dim myFrm As Navigator.Plugins.ScanningUtil.ScanningForm
        Dim scanning As New ScanningFileRepository
        myFrm = New Navigator.Plugins.ScanningUtil.ScanningForm(scanning)
        myFrm.ComponentCall = True
        myFrm.IdOfRec = _IDitm
        myFrm.TypeOfRec = FileContext
        myFrm.ShowDialog()
        myFrm.Dispose()
        refershList(_IDitm)
    End Sub

    ''' <summary>
    ''' Untyped, so it holds an Object. When it is not empty, uploads use it as the description and
    ''' skip the prompt.
    ''' </summary>
    Public Property DefaultDescription

    Private Sub FileListC_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles FileListC.DragEnter
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Exit Sub
        End If
        ' Only file drops get the Copy effect. Other data keeps the default effect, so no drop
        ' follows. The border change is reversed by DragLeave and DragDrop.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            FileListC.BorderStyle = BorderStyle.None
            e.Effect = DragDropEffects.Copy
        End If
    End Sub


    Private Sub FileListC_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles FileListC.DragDrop
        FileListC.BorderStyle = BorderStyle.Fixed3D
        If _IDitm = "" Then
            clsDmsData.DmsMsgbox("Unable to upload until details are entered!", MsgBoxStyle.Exclamation, "Document Archive")
            Exit Sub
        End If
        Dim MyFiles() As String
        ' Assign the files to an array.
        MyFiles = e.Data.GetData(DataFormats.FileDrop)
        ' Only the first dropped file is used, and any others are ignored.
        If MyFiles(0) <> "" Then
            listoffiles = MyFiles(0)
            ShowUploadFields()

        End If

    End Sub

    Private Sub FileListC_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListC.DragLeave
        FileListC.BorderStyle = BorderStyle.Fixed3D

    End Sub

  
    Private Sub DescriptionBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionBox.TextChanged

    End Sub


    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click

        UploadImage()

    End Sub

    ''' <summary>
    ''' Uploads at once with the default description, or else swaps the list for the description box
    ''' and waits for Enter or the Upload button.
    ''' </summary>
    Private Sub ShowUploadFields()
        If DefaultDescription <> "" Then
            DescriptionBox.Text = DefaultDescription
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
    ''' Sends the pending file with the description box text, which may hold the default from
    ''' ShowUploadFields. It then rebuilds the list and shows it again.
    ''' </summary>
    Private Sub UploadImage()
        Dim Archive As New NewFileLibrary With {
            .ID = _IDitm,
            .Type = FileContext
        }
        Archive.AddFile(listoffiles, DescriptionBox.Text, False)
        refershList(_IDitm)
        DescriptionBox.Visible = False
        btnUpload.Visible = False
        FileListC.Visible = True
    End Sub



End Class
