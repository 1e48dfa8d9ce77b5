' Drives the DmsNewFileLibrary control and the document viewer form on real shown forms, faking
' user actions by invoking protected event methods through reflection. Server program replies come
' from the fixture's Answering scope, while file contents travel through clsDmsData to the
' server's store. Each test therefore checks both what the control asked the server for and what
' ended up stored. Local copies made in temp folders are deleted afterwards.
Imports System.IO
Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' DorleVo: a document dropped on a record's file library is registered with
' WIN.NEW.FILE.LIBRARY (answered here), stored on the server and listed.
<Collection("DmsServer")>
Public Class DorleVoFileLibraryTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub AttachesADocumentToAVehicleAndListsIt()
        ' The server path that the faked library program hands back; the dropped file's bytes must
        ' end up there.
        Const stored As String = "D:\dms\webs\docs\VEH-100.1-1.pdf"
        ' A unique temp name keeps parallel or repeated runs apart; the Finally block removes the
        ' file.
        Dim local = Path.Combine(Path.GetTempPath(), "v5c-" & Guid.NewGuid().ToString("N") & ".pdf")
        File.WriteAllBytes(local, {37, 80, 68, 70, 0, 255})
        Dim attached As String = Nothing
        Try
            ' The control must sit on a shown form so its child list exists and can be found and
            ' driven.
            Using form As New Form, library As New DmsNewFileLibrary With {.FileContext = DmsNewFileLibrary.NavigatorFile.Vehicle, .DefaultDescription = "V5C"}
                form.Controls.Add(library)
                form.Show()
                ' One handler answers every call. Other programs get Nothing, a request starting
                ' with A is the attach and is captured, and anything else is the list request,
                ' which shows no documents until an attach has been seen.
                Using answers = _server.Answering(Function(prog, data)
                                                      If prog <> "WIN.NEW.FILE.LIBRARY" Then Return Nothing
                                                      ' On a single-line If, both the capture and the
                                                      ' Return belong to the Then part; the reply pairs a
                                                      ' success flag with the storage path.
                                                      If data.StartsWith("A") Then attached = data : Return "1þ" & stored
                                                      Return If(attached Is Nothing, "none", stored & "ýV5Cþnone")
                                                  End Function)
                    ' Loads the list for vehicle 100.1; the none reply gives zero documents.
                    library.SetId("100.1")
                    Assert.Equal(0, library.NoOfDocuments)
                    ' The search is recursive because the list sits among the library's own child
                    ' controls.
                    Dim list = library.Controls.Find("FileListC", True)(0)
                    Dim drop As New DataObject(DataFormats.FileDrop, {local})
                    ' OnDragDrop is protected, so it is invoked by reflection with a file-drop
                    ' payload, as a real drop would deliver it.
                    list.GetType().GetMethod("OnDragDrop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list, {New DragEventArgs(drop, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
                End Using
                ' The attach request is Aþ followed by the record id, 1, the local path and the
                ' default description, joined by ý.
                Assert.Equal($"Aþ100.1ý1ý{local}ýV5C", attached)
                ' After the attach the list request returns the stored entry, so the count rises
                ' to one.
                Assert.Equal(1, library.NoOfDocuments)
                ' A fresh instance reads the stored path to show the upload kept every byte.
                Assert.Equal(File.ReadAllBytes(local), New clsDmsData().ReadFile(stored))
            End Using
        Finally
            ' Runs even when an assertion fails, so no temp file is left behind.
            File.Delete(local)
        End Try
    End Sub
    ' Viewing: a double-click on a listed document reads it from the server into the temp documents
    ' folder and hands it to the desktop's viewer (none here: Process.Start then throws).
    <Fact>
    Public Sub ViewsADocumentFromTheLibrary()
        Const stored As String = "docs/VEH-100.2-1.pdf"
        Dim content As Byte() = {37, 80, 68, 70, 1, 254}
        Dim dms As New clsDmsData
        ' The document is put on the server first so the viewer has something to fetch.
        dms.WriteFile(stored, content)
        ' Where the viewer is expected to place its downloaded copy.
        Dim local = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "VEH-100.2-1.pdf")
        Using form As New Form, library As New DmsNewFileLibrary With {.FileContext = DmsNewFileLibrary.NavigatorFile.Vehicle}
            form.Controls.Add(library)
            form.Show()
            ' The reply lists the stored path; it is only needed while SetId loads the list.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.NEW.FILE.LIBRARY", stored & "ýV5Cþnone"}})
                library.SetId("100.2")
            End Using
            Dim list = CType(library.Controls.Find("FileListC", True)(0), ListView)
            ' The double-click acts on the focused item, so the document's row is focused first.
            list.Items(1).Focused = True
            Try
                ' With no desktop viewer, Process.Start throws Win32Exception inside the invoked
                ' method. The filter swallows only that case, so any other failure still fails the
                ' test.
                list.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
            Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is System.ComponentModel.Win32Exception
            End Try
        End Using
        ' The temp copy must match the server content, proving the download happened before the
        ' viewer launch failed.
        Assert.Equal(content, File.ReadAllBytes(local))
        File.Delete(local)
    End Sub
    ' An edited png from the library is stored back as a png.
    <Fact>
    Public Sub StoresAnEditedPngAsAPng()
        Const stored As String = "docs/VEH-100.3-1.png"
        Dim png As Byte()
        ' A real PNG is produced from a small bitmap so the viewer can load it as an image.
        Using bmp As New Drawing.Bitmap(4, 4), ms As New MemoryStream
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Png)
            png = ms.ToArray()
        End Using
        ' Stored ahead of opening the viewer, which reads it from the server by path.
        Call New clsDmsData().WriteFile(stored, png)
        ' The stand-in image editor only opens a file, so the viewer is marked as edited.
        Using dialogs = ModalDialogs.Handle(Sub(f)
                                                ' The handler can see the form before its image has
                                                ' loaded; it waits for a later call once there is
                                                ' one.
                                                If CType(f, frmFileLibraryDocumentViewer).image Is Nothing Then Return
                                                ' The private edited flag is set directly so that
                                                ' closing takes the save path.
                                                GetType(frmFileLibraryDocumentViewer).GetField("_Edited", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, True)
                                                CType(f.Controls.Find("DmsButton1", True)(0), Button).PerformClick()
                                            End Sub),
              viewer As New frmFileLibraryDocumentViewer(stored) With {.Editable = True}
            viewer.ShowDialog()
        End Using
        ' The first 8 bytes are the PNG file signature, so this checks the stored format rather
        ' than identical pixels.
        Assert.Equal(png.Take(8).ToArray(), New clsDmsData().ReadFile(stored).Take(8).ToArray())
    End Sub
End Class
