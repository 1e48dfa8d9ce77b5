' Lets a branch pick header and footer images for its receipts, preview them, and store them with
' the server's custom receipt record. On load, the record is fetched through
' WIN.GET.CUSTOM.RECEIPT, and any images it names are read from the server images directory into
' the two picture boxes. The image buttons only remember a local file path and show a preview. On
' save, each remembered file is first written to the server, and its name goes into the record.
' The record is then sent through WIN.SAVE.CUSTOM.RECEIPT, and the form closes.
Imports DorleVo.clsDmsData
Imports Navigator.Core.Common.Helpers
Imports System.IO
Imports System.Drawing.Imaging

Public Class frmCustomiseReceipts
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set once by the constructor; when True, the load and save calls also flag the record with 1.
    ''' </summary>
    Private Retail As Boolean = False
    Private HeaderImageFileName As String = ""
    Private FooterImageFileName As String = ""
    ''' <summary>
    ''' Empty until the user picks a file; an empty path makes SaveImageToServer skip that image, so
    ''' the record keeps the name it was loaded with.
    ''' </summary>
    Private LocalHeaderImageFilepath = ""
    Private LocalFooterImageFilepath = ""

    Public Sub New(Optional ByVal IsRetail As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        Retail = IsRetail
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmCustomiseReceipts_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This is True, so Select Case Retail with Case This behaves like If Retail Then.
        Dim This = True
        Try
            ' A blank record gets the branch and, for retail, field 2; the server reply then
            ' replaces the whole record, and fields 3 and 4 are read from that reply.
            dms.CreateRecordOnly("CustomReceipt")
            dms.data("CustomReceipt", 1) = dmsuser.BranchNo ' Branch
            Select Case Retail
                Case This
                    dms.data("CustomReceipt", 2) = 1
                    dms.record("CustomReceipt") = dms.CallProg("WIN.GET.CUSTOM.RECEIPT", dms.record("CustomReceipt"))
                Case Else

                    dms.record("CustomReceipt") = dms.CallProg("WIN.GET.CUSTOM.RECEIPT", dms.record("CustomReceipt"))
            End Select
            ' Attempt To Load Header Image 
            Dim ImageData As Byte()
            ' Each image has its own Try, so a bad header file still lets the footer load; errors
            ' from CallProg fall to the outer handler.
            Try
                If Not String.IsNullOrEmpty(dms.data("CustomReceipt", 3)) Then
                    ' Field 3 holds a bare file name under the server images directory, the same
                    ' name SaveImageToServer writes.
                    ImageData = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, dms.data("CustomReceipt", 3)))
                    ' The stream stays open because Image.FromStream needs it for the image's
                    ' lifetime.
                    Dim ms As New MemoryStream(ImageData)
                    HeaderPictureBox.Image = Image.FromStream(ms)
                End If
            Catch ex As Exception
                DmsMsgbox("Incorrect Filetype For Header Image File")
            End Try
            ' Attempt To Load Footer Image 
            Try
                If Not String.IsNullOrEmpty(dms.data("CustomReceipt", 4)) Then
                    ImageData = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, dms.data("CustomReceipt", 4)))
                    Dim ms As New MemoryStream(ImageData)
                    FooterPictureBox.Image = Image.FromStream(ms)
                End If
            Catch ex As Exception
                DmsMsgbox("Incorrect Filetype For Footer Image File")
            End Try

            HeaderTextTexbox.WordWrap = True
            FooterTextTextbox.WordWrap = True
        Catch ex As Exception
            DmsMsgbox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim This = True
        ' Uploads run before the save call, so fields 3 and 4 already hold the new file names when
        ' the record is sent.
        SaveImageToServer(LocalHeaderImageFilepath, True)
        SaveImageToServer(LocalFooterImageFilepath, False)
        ' On save the branch goes in field 5 and the retail flag in field 6, not fields 1 and 2 as
        ' on load.
        dms.data("CustomReceipt", 5) = dmsuser.BranchNo ' Branch
        Select Case Retail
            Case This
                dms.data("CustomReceipt", 6) = 1
                dms.record("CustomReceipt") = dms.CallProg("WIN.SAVE.CUSTOM.RECEIPT", dms.record("CustomReceipt"))
            Case Else
                dms.record("CustomReceipt") = dms.CallProg("WIN.SAVE.CUSTOM.RECEIPT", dms.record("CustomReceipt"))
        End Select
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory first, so the preview does not keep the file open; on
    ''' failure the box keeps its old image.
    ''' </summary>
    Private Sub PopulateImageBox(filePath As String, ByRef imageBox As PictureBox)
        Try
            Dim fileData() As Byte = File.ReadAllBytes(filePath)
            Dim ms As New MemoryStream(fileData)
            imageBox.Image = Image.FromStream(ms)
        Catch ex As Exception
            DmsMsgbox("Error converting image: " & ex.Message)
        End Try
    End Sub

    Private Sub SaveImageToServer(filePath As String, isHeader As Boolean)
        Dim This = True
        If Not String.IsNullOrEmpty(filePath) Then
            Try
                Dim fileStream As FileStream = File.Open(filePath, FileMode.Open)
                Dim fileData() As Byte

                ' The upper bound is Length - 1, so a 2048-byte file gives indices 0 to 2047; a
                ' file over Int32.MaxValue bytes fails CInt and lands in the Catch.
                fileData = New Byte(CInt(fileStream.Length - 1)) {}
                fileStream.Read(fileData, 0, CInt(fileStream.Length))
                fileStream.Close()

                Select Case isHeader
                    Case This
                        ' The name depends only on the branch: branch 12 gives
                        ' "ReceiptHeader_12.txt", and each save replaces that branch's file.
                        HeaderImageFileName = "ReceiptHeader_" & dmsuser.BranchNo.ToString() & ".txt"
                        dms.WriteFile(Path.Combine(FolderHelper.ServerImagesDirectory, HeaderImageFileName), fileData)
                        dms.data("CustomReceipt", 3) = HeaderImageFileName
                    Case Else
                        ' Branch 12 gives "ReceiptFooter_12", with no extension.
                        FooterImageFileName = "ReceiptFooter_" & dmsuser.BranchNo.ToString()
                        dms.WriteFile(Path.Combine(FolderHelper.ServerImagesDirectory, FooterImageFileName), fileData)
                        dms.data("CustomReceipt", 4) = FooterImageFileName
                End Select


            Catch ex As Exception
                DmsMsgbox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub HeaderImageButton_Click(sender As Object, e As EventArgs) Handles HeaderImageButton.Click
        Const ImageFilter As String = "JPEG|*.jpg"
        Dim dlg As New OpenFileDialog()


        'Filter the file pattern by Graphics file extensions
        With dlg
            .Reset()
            .Filter = ImageFilter
            .Multiselect = False
            .Title = "Search for Image"
            .ShowHelp = True
            ' Cancelling returns early and leaves the previous path and preview unchanged.
            If .ShowDialog() <> DialogResult.OK Then
                .Dispose()
                Return
            End If
            .Dispose()
        End With

        ' The chosen file is only previewed here; btnSave uploads it later.
        LocalHeaderImageFilepath = dlg.FileName
        PopulateImageBox(LocalHeaderImageFilepath, HeaderPictureBox)
    End Sub

    Private Sub FooterImageButton_Click(sender As Object, e As EventArgs) Handles FooterImageButton.Click
        Const ImageFilter As String = "JPEG|*.jpg"
        Dim dlg As New OpenFileDialog()

        'Filter the file pattern by Graphics file extensions
        With dlg
            .Reset()
            .Filter = ImageFilter
            .Multiselect = False
            .Title = "Search for Image"
            .ShowHelp = True
            If .ShowDialog() <> DialogResult.OK Then
                .Dispose()
                Return
            End If
            .Dispose()
        End With


        ' Remembered for btnSave, as for the header.
        LocalFooterImageFilepath = dlg.FileName
        PopulateImageBox(LocalFooterImageFilepath, FooterPictureBox)
    End Sub


    Public Shared Function GetBinary(ByVal image As Image, ByVal format As ImageFormat) As Byte()
        Using output As New IO.MemoryStream
            ' With no format given, the image is saved in its own RawFormat, so the bytes keep the
            ' encoding it was loaded with.
            If format Is Nothing Then
                format = image.RawFormat
            End If

            image.Save(output, format)
            Return output.ToArray
        End Using
    End Function
End Class
