' Lets the user build the ordered picture list for one stock number, edit a picture (zoom, offset,
' rotation, brightness, logo overlay) and save the list back to the server image folder. Load
' copies the server files named after the part of the stock number before the first dot
' (prefix_0.jpg, prefix_1.jpg, and so on) into the temp image folder and shows them as thumbnails
' on the selected status tab. The record "tabs" keeps, for each 1-based position, the thumbnail
' control name in value 1 and the temp file path in value 2. Add, delete, move and edit all work
' on those temp files and on "tabs". SaveChanges uploads the files in "tabs" order under fresh
' numbers and writes the audit entries. When IsAdvertisedOnAutoTrader is set, each add, delete and
' move is also sent to the advert through _autoTraderApi.
Imports System.Drawing.Bitmap
Imports System.IO
Imports DevExpress.XtraEditors
Imports System.Drawing.Imaging
Imports System.Text
Imports System.Drawing
Imports Microsoft.Extensions.Logging.Abstractions
Imports Navigator.Core.Common.Helpers
Imports System.Threading.Tasks

Public Class frmManageImages
    ''' <summary>
    ''' Index of the status tab that thumbnails go to. It is read and written both directly and
    ''' through Tabselval, which share this field.
    ''' </summary>
    Private _tabsel As Integer
    ''' <summary>
    ''' Count of images found at load or the last add index; it is only written in this form.
    ''' </summary>
    Private _numofimages As Integer
    ''' <summary>
    ''' Full stock number. File names use only the text before its first dot, so "1234.2" gives
    ''' pictures named 1234_0.jpg, 1234_1.jpg and so on.
    ''' </summary>
    Private _stockNo As String
    Private _nuStatus As Integer
    ''' <summary>
    ''' 1-based position in "tabs" of the selected thumbnail, kept as text; "" means nothing is
    ''' selected.
    ''' </summary>
    Private _selNum As String = ""

    ''' <summary>
    ''' Caption labels, one per thumbnail, where position p in "tabs" uses element p-1. The array
    ''' has 101 slots (0 to 100), which matches the 0 to 100 range the load loop reads.
    ''' </summary>
    Private _lab(100) As Label
    Private _pic As PictureBox

    ''' <summary>
    ''' Audit text built up by adds and tab clearing, then sent as value 5 of the audit change in
    ''' SaveChanges.
    ''' </summary>
    Private _mas As String
    Private _autoTraderApi As AutoTraderAPI
    Private _imagesManagedOutsideAutoTraderAdvert As Boolean

    ''' <summary>
    ''' Tab index the caller wants shown first. It must be set before the form loads, because Load
    ''' selects it and copies it into _tabsel.
    ''' </summary>
    Public Tabselinit As Integer
    ''' <summary>
    ''' Set to True by add, move, delete, delete-all and editor save so the caller can tell the
    ''' pictures changed.
    ''' </summary>
    Public DateOfchanges As Boolean = False
    ''' <summary>
    ''' Property to set whether the images are advertised on AutoTrader
    ''' </summary>
    Public Property IsAdvertisedOnAutoTrader As Boolean

    ''' <summary>
    ''' Property to set if anything has changed with the images so that if the user
    ''' doesn't press save and chooses to mark the vehicle as advertised, then we 
    ''' need to reflect the changes in the created AutoTraderAdvert before we 
    ''' ask to advertise the vehicle
    ''' </summary>
    Public Property ImageListUpdated As Boolean

    ''' <summary>
    ''' If the images are managed outside of autotrader advert, then we don't want to add changes to the autotrader adverts for the stockNo
    ''' </summary>
    Public Property ImagesManagedOutsideAutoTraderAdvert As Boolean
        Get
            Return _imagesManagedOutsideAutoTraderAdvert
        End Get
        Set(value As Boolean)
            _imagesManagedOutsideAutoTraderAdvert = value
            If (value) Then
                ' Needs _stockNo, so set this only after construction. With the one-argument
                ' constructor, this setter is the only place that creates the advert client.
                _autoTraderApi = New AutoTraderAPI(dms, dmsuser.BranchNo) With {.StockId = _stockNo}
                _autoTraderApi.GetAutoTraderAdvert()
            End If
        End Set
    End Property


    Public Property Tabselval As Integer
        Get
            Return _tabsel
        End Get
        Set(ByVal value As Integer)
            If value = 0 Then
                value = 0
            End If
            _tabsel = value
        End Set
    End Property


    ''' <summary>
    ''' Used without an advert client. The advert helpers below then only work if
    ''' ImagesManagedOutsideAutoTraderAdvert is set to True afterwards.
    ''' </summary>
    Public Sub New(ByVal stockNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.New(StkNo) - Begin...", Nothing)
        _stockNo = stockNo
        AddHandler UP.Click, AddressOf UP_Click
        AddHandler DOWN.Click, AddressOf DOWN_Click
    End Sub

    ''' <summary>
    ''' Takes an advert client supplied by the caller, which the add, remove and move helpers call
    ''' when IsAdvertisedOnAutoTrader is True.
    ''' </summary>
    Public Sub New(ByVal stockNo As String, ByVal autoTraderApi As AutoTraderAPI)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        _stockNo = stockNo
        _autoTraderApi = autoTraderApi
        AddHandler UP.Click, AddressOf UP_Click
        AddHandler DOWN.Click, AddressOf DOWN_Click
    End Sub


    Private Sub frmManageImages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Attribute 1 of "picsettings" holds the editor canvas width and height in values 1 and 2.
        ' Attributes 2 and up each hold one logo: file name, X, Y and display name in values 1 to
        ' 4.
        dms.createrecord("picsettings", "PARAMETERS", "IMAGE.SETTINGS")
        Dim x As Integer
        Try

            picEdit.Width = dms.get_data("picsettings", 1, 1, 0)
            picEdit.Height = dms.get_data("picsettings", 1, 2, 0)
        Catch ex As Exception
            ' If reading the size fails, 1024 x 768 is used and written back, so the message only
            ' shows until the record is saved once.
            DorleVo.clsDmsData.DmsMsgbox("IMAGE.SETTINGS are not defined. Navigator will use default", MsgBoxStyle.OkOnly, Nothing)
            picEdit.Width = 1024
            picEdit.Height = 768
            dms.set_data("picsettings", 1, 1, 0, 1024)
            dms.set_data("picsettings", 1, 2, 0, 768)
            dms.WriteRecord("picsettings")
        End Try

        Try
            ' The toolbar sits 40 pixels below the canvas, and the scroll area shrinks to at most
            ' the canvas size plus 5.
            ToolBarMain.Top = picEdit.Height + 40
            If XtraScrollableControl2.Width > picEdit.Width + 5 Then
                XtraScrollableControl2.Width = picEdit.Width + 5
            End If
            If XtraScrollableControl2.Height > picEdit.Height + 5 Then
                XtraScrollableControl2.Height = picEdit.Height + 5
            End If

            ' LogoList item i corresponds to picsettings attribute i+2. The handlers below all
            ' rely on this offset of two.
            For x = 2 To dms.get_Dcount("picsettings", 0, 0)
                LogoList.Items.Add(dms.get_data("picsettings", x, 4, 0))
            Next

            '********************************************************
            'Load image flow

            dms.createrecord("status", "PROFILE.TABLES", "VEHICLE.PREP.PIC.STATUS")
            dms.CreateRecordOnly("tabs")
            dms.CreateRecordOnly("error")
            ' One tab page per value in attribute 1 of the status record. With no values, a single
            ' page named "Status" is made, so at least one page always exists.
            _nuStatus = dms.get_Dcount("status", 1, 0)
            TabPane1.Pages.Clear()

            If _nuStatus = 0 Then
                _nuStatus = 1
                dms.set_data("status", 1, 1, 0, "Status")
            End If
            For k = 1 To _nuStatus
                TabPane1.AddPage(dms.get_data("status", 1, k, 0), dms.get_data("status", 1, k, 0))
            Next
            TabPane1.SelectedPageIndex = Tabselinit

            ' All 101 labels are created up front because addpicturebox indexes _lab by position
            ' without creating labels.
            For k1 = 0 To 100
                _lab(k1) = New Label
            Next
            '*************************************
            _tabsel = Tabselinit
            Dim sname As String()
            ' Only the first dot-separated part of the stock number is used, e.g. "1234.2" gives
            ' 1234_0.jpg, 1234_1.jpg.
            sname = Me._stockNo.Split(".")
            Dim imgName As String
            dms.PleaseWait("Loading images ...")
            ' ********************************************************************************************
            ' Load old images
            For x = 0 To 100
                ' Reads prefix_0.jpg, prefix_1.jpg and so on, in order. The first failed or empty
                ' read ends the loop, so the pictures must be numbered without gaps to all be
                ' shown.
                imgName = sname(0) & "_" & x & ".jpg"

                Dim ms As New MemoryStream
                Dim picStream As Byte()

                picStream = Nothing
                Try

                    ' A failed read leaves picStream as Nothing. Reading its Length below then
                    ' throws, and the catch treats that the same as an empty file.
                    picStream = dms.ReadFile(FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, imgName))  ' Do this until empty.
                Catch
                End Try

                Try

                    If picStream.Length = 0 Then
                        _numofimages = x
                        Exit For
                    End If
                Catch ex As Exception
                    _numofimages = x
                    Exit For
                End Try
                ' Each file is decoded and saved again into the temp folder under the same name.
                ' From then on, the thumbnail and "tabs" refer to that temp copy.
                If picStream.Length <> 0 Then
                    ms.Write(picStream, 0, picStream.GetLongLength(0))
                    tmpPic.BackgroundImage = New Bitmap(ms)
                    Dim pictmp = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, imgName)
                    tmpPic.BackgroundImage.Save(pictmp)
                    addpicturebox(pictmp)
                Else
                    dms.set_data("error", 1, 1, 0, FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, imgName))
                    dms.CallProg("WIN.DELETE.SERVER.FILE", dms.get_record("del"))

                End If
                ms.Dispose()

            Next
            Dim i As Integer
            ' Logo files are read under the file name stored in value 1 of each attribute and
            ' copied to the temp directory for the logo tools. No Try guards this read, so a
            ' missing logo ends the whole load in the outer catch.
            For i = 2 To dms.get_Dcount("picsettings", 0, 0)
                ' Value 1 of each logo attribute is the logo's file name in the server image
                ' folder.
                imgName = dms.get_data("picsettings", i, 1, 0)
                Dim ms As New MemoryStream()


                Dim picStream As Byte()

                picStream = Nothing
                Try
                    picStream = dms.ReadFile(FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, imgName))
                Catch
                End Try

                ms.Write(picStream, 0, picStream.GetLongLength(0))

                tmpPic.BackgroundImage = New Bitmap(ms)
                tmpPic.BackgroundImage.Save(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, imgName))
                tmpPic.BackgroundImage = Nothing
                ms.Dispose()

            Next
            TabPane1.SelectedPageIndex = Tabselinit

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.frmManageImages_Load - Error: " & ex.Message, Nothing)
        End Try
        dms.PleaseWaitClear()
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory and decodes it from there, so no handle on the file stays
    ''' open. This lets the temp copy be deleted or overwritten later.
    ''' </summary>
    Public Shared Function SafeImageFromFile(ByVal path As String) As Image
        Dim bytes = File.ReadAllBytes(path)

        Using ms As New MemoryStream(bytes)
            Dim image__1 = Image.FromStream(ms)

            Return image__1
        End Using
    End Function

    ''' <summary>
    ''' Appends one thumbnail and label to the current tab and records the file in "tabs" at
    ''' position Dcount+1. Callers rebuild the list by clearing "tabs" and calling this once per
    ''' path in order.
    ''' </summary>
    Private Sub addpicturebox(ByVal imgPath As String)

        Try
            TabPane1.Pages(Tabselval).AutoScroll = False
            ' The current number of entries is the new entry's 0-based index. It fixes the control
            ' name ("pic" & tb) and the vertical slot.
            Dim tb As Integer = dms.get_Dcount("tabs", 0, 0)
            _pic = New PictureBox
            Dim bmpTemp = New Bitmap(SafeImageFromFile(imgPath))
            Dim bmp As Bitmap = New Bitmap(bmpTemp)
            bmpTemp.Dispose()
            bmpTemp = Nothing
            _pic.Name = "pic" & (tb)
            _pic.BackgroundImageLayout = ImageLayout.Stretch
            _pic.Width = 150
            _pic.Height = 112
            _pic.Left = 20
            ' Each slot is 112 pixels tall with a 10-pixel gap. For tb = 2 the top is 2*112 + 10*3
            ' = 254, and the label goes 65 pixels lower, at 319.
            _pic.Top = (tb) * 112 + 10 * (tb + 1)
            _pic.BackgroundImage = bmp
            tmpPic.BackgroundImage = Nothing

            _pic.BackgroundImageLayout = ImageLayout.Stretch
            _pic.BorderStyle = BorderStyle.Fixed3D
            AddHandler _pic.DoubleClick, AddressOf pic_DoubleClick
            AddHandler _pic.Click, AddressOf pic_Click

            TabPane1.Pages(Tabselval).Controls.Add(_pic)
            ' Shares the index tb with the thumbnail, which is what lets pic_Click and
            ' MoveSelectedImage pair position p with _lab(p-1).
            _lab((tb)).Text = Path.GetFileName(imgPath)
            _lab((tb)).Left = 200
            _lab((tb)).Top = (tb) * 112 + 10 * (tb + 1) + 65
            _lab((tb)).Font = New Font("", 12, FontStyle.Regular)
            _lab((tb)).AutoSize = True
            TabPane1.Pages(Tabselval).Controls.Add(_lab((tb)))

            ' Value 1 stores the control name, which is how the click handlers and
            ' MoveSelectedImage find this thumbnail again by its "tabs" position.
            dms.set_data("tabs", tb + 1, 1, 0, _pic.Name)
            dms.set_data("tabs", tb + 1, 2, 0, imgPath)
            TabPane1.Pages(Tabselval).AutoScroll = True
            ' Scrolls to the bottom so the newly added thumbnail is in view.
            TabPane1.Pages(Tabselval).VerticalScroll.Value = 100000

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.addpicturebox - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Add new image 
    ''' </summary>
    Private Sub addimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles addimage.Click

        ' Pictures can live on only one status tab at a time. Adding to a different tab than the
        ' one holding pictures means clearing the others first.
        Try

            Dim status As Integer = -1
            'Check if have old images for current status. If yes ask if replace images
            Dim cr As Control
            ' Ends with status set to the highest page index that has any control, or -1 when all
            ' pages are empty.
            For i As Integer = 0 To _nuStatus - 1
                For Each cr In TabPane1.Pages(i).Controls
                    status = i
                Next
            Next
            ' New images are at different tab
            If status <> -1 And _tabsel <> status Then ' Done add new set of images for different code
                ' Answering No cancels the whole add before the file dialog opens.
                If DorleVo.clsDmsData.DmsMsgbox("All images for other stages will be deleted. Do you want to continue?", MsgBoxStyle.YesNo, "Add Images") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    ' Every page except the selected one is emptied. The labels are rebuilt
                    ' because the positions restart at 0.
                    For i As Integer = 0 To _nuStatus - 1
                        If _tabsel <> i Then
                            For Each cr In TabPane1.Pages(i).Controls
                                TabPane1.Pages(i).Controls.Remove(cr)
                            Next
                        End If
                    Next

                    For k1 = 0 To 100
                        _lab(k1).Dispose()
                        _lab(k1) = New Label
                    Next
                    '*************************************
                    dms.CreateRecordOnly("del")
                    ' The server-side delete is called with the stock prefix only, so it applies
                    ' to the whole picture set of this stock, not to one file.
                    dms.set_data("del", 1, 0, 0, _stockNo.Split(".")(0))
                    dms.CallProg("WIN.DELETE.SERVER.FILE", dms.get_record("del"))

                    '*************************************
                    ClearAllTemporaryImages()

                    ' "tabs" is emptied, so the files added next start again at position 1 and at
                    ' the name prefix_0.jpg.
                    dms.resetrecord("tabs")
                    If _mas = "" Then
                        _mas = " - Delete all pictures from " & (TabPane1.Pages(_tabsel).Name)
                    Else
                        _mas = _mas & " - Delete all pictures from " & (TabPane1.Pages(_tabsel).Name)
                    End If

                End If
            End If
            ' Several JPEG files may be chosen. With none chosen, FileNames is empty and the loop
            ' does nothing, but both change flags are still set below.
            Dim ofd As New OpenFileDialog()
            ofd.Reset()
            ofd.Filter = "JPEG|*.jpg"
            ofd.Multiselect = True
            ofd.Title = "Search for Image"
            ofd.ShowHelp = True
            ofd.ShowDialog()
            ofd.Dispose()

            Dim listImagesToBeUploaded = ofd.FileNames
            For Each imgPath In listImagesToBeUploaded
                Dim dim1 As Long = (New FileInfo(imgPath)).Length
                Dim tmp_full_file As String = ""
                ' Files over 4,718,592 bytes (4.5 MiB) are shrunk first. If ResizeImage gives up
                ' it returns "", and that file is skipped with a message.
                If dim1 > 4718592 Then
                    tmp_full_file = ResizeImage(imgPath)
                Else
                    tmp_full_file = imgPath
                End If
                If tmp_full_file <> "" Then
                    ' The new file takes the next index in the list, e.g. with three entries it
                    ' becomes 1234_3.jpg, stored in the temp directory under that name unless a
                    ' remaining entry already uses it. That name is its picture id on the advert.
                    Dim tb As Integer = dms.get_Dcount("tabs", 0, 0)
                    Dim part_file As String = String.Format("{0}_{1}.jpg", Me._stockNo.Split(".")(0), tb)
                    imgPath = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, part_file)
                    ' The new file is copied over any existing file only when a GUID name was
                    ' chosen. The advert is still given part_file as the picture id.
                    If File.Exists(imgPath) Then
                        imgPath = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, Guid.NewGuid().ToString("N") & ".jpg")
                    End If
                    File.Copy(tmp_full_file, imgPath, True)
                    addpicturebox(imgPath)
                    ' Only the last index of the batch is kept.
                    _numofimages = tb
                    If _mas = "" Then
                        _mas = " - Add picture " & Path.GetFileNameWithoutExtension(tmp_full_file) & " To " & dms.get_data("status", 1, _tabsel + 1, 0)
                    Else
                        _mas = _mas & " - Add picture " & Path.GetFileNameWithoutExtension(tmp_full_file) & " To " & dms.get_data("status", 1, _tabsel + 1, 0)
                    End If
                    ' Only reaches the advert when IsAdvertisedOnAutoTrader is True.
                    AddImageToAutoTraderAdvert(part_file)
                Else
                    XtraMessageBox.Show(String.Format("Error : Cant resize image '{0}'!", imgPath), "Ops! Unable To add image!", MessageBoxButtons.OK)
                End If
            Next

            ' ImageListUpdated tells the caller the advert should reflect these changes even if
            ' Save is not pressed.
            DateOfchanges = True
            ImageListUpdated = True

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.addimage_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the picture in steps until the JPEG fits under 4,718,592 bytes, and returns the temp
    ''' path of tmpImg.jpg. It returns "" if ten steps are not enough.
    ''' </summary>
    Private Function ResizeImage(ByVal fileName As String) As String
        Dim bmp As Bitmap = New Bitmap(fileName)
        Dim newWidth As Integer = bmp.Width
        Dim newHeigth As Integer = bmp.Height

        ' The sizes compound, each pass taking 90% of the previous pass. 4000 x 3000 becomes 3600
        ' x 2700, then 3240 x 2430, and so on; after ten passes it is about 35% of the original
        ' per side.
        For i = 1 To 10

            newWidth = CInt(newWidth * 0.9)


            newHeigth = CInt(newHeigth * 0.9)

            ' Each pass redraws from the original bitmap, not the previous result, so quality is
            ' not lost twice.
            Dim bmp2 As Bitmap = New Bitmap(newWidth, newHeigth, Imaging.PixelFormat.Format24bppRgb)

            Dim g As Graphics = Graphics.FromImage(bmp2)
            With bmp2
                g.DrawImage(bmp, 0, 0, .Width + 1, .Height + 1)
            End With
            g.Dispose()

            Dim encoderParams As New EncoderParameters(1)
            ' Saved as JPEG at quality 90, always to the same tmpImg.jpg. The caller copies it
            ' away before the next file is resized.
            encoderParams.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, CLng(90))
            Dim codecInfo As ImageCodecInfo = GetEncoderInfo("image/jpeg")
            bmp2.Save(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"), codecInfo, encoderParams)
            bmp2.Dispose()

            ' A result still too large is deleted before the next, smaller pass.
            If (New FileInfo(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"))).Length < 4718592 Then
                bmp.Dispose()
                Return FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg")
            Else
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"))
            End If

        Next
        bmp.Dispose()
        Return ""
    End Function

    ''' <summary>
    ''' Returns the first installed encoder whose MIME type matches, e.g. "image/jpeg" for the
    ''' resize step.
    ''' </summary>
    Private Function GetEncoderInfo(ByVal mimeType As String) As ImageCodecInfo
        Dim j As Integer
        Dim encoders As ImageCodecInfo()
        encoders = ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j
        Return Nothing
    End Function


    'Preview image
    Private Sub pic_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Opens the editor on a copy of the clicked thumbnail's full-size bitmap. tmpPic keeps the
        ' untouched source for zoom and brightness, and tmpPic2 holds the working image that
        ' position and logo drawing use.
        Try
            Dim pb As PictureBox
            pb = CType(sender, PictureBox)
            Dim bmp As Bitmap = New Bitmap(pb.BackgroundImage)
            Xposi.Value = 0
            Yposi.Value = 0

            picEdit.BackgroundImage = bmp
            picEdit.Image = Nothing
            tmpPic.BackgroundImage = bmp
            ' Offsets, zoom and brightness reset to 0 so each edit starts from the source as
            ' loaded.
            tmpPic2.Image = bmp
            ZoomBar.Value = 0
            TrackBar2.Value = 0
            Dim i As Integer
            ' Finds the file name by matching the clicked control's name against value 1 of each
            ' "tabs" entry. ZoomBar_Scroll uses FName being non-empty to know an image is open.
            For i = 1 To dms.get_Dcount("tabs", 0, 0)
                If dms.get_data("tabs", i, 1, 0) = pb.Name Then
                    FName.Text = Path.GetFileName(dms.get_data("tabs", i, 2, 0))

                End If
            Next
            EditImageGroup.Visible = True
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.pic_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    'Select image
    Private Sub pic_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Selecting a thumbnail clears the highlight on every label, then marks the matching one
        ' in bold red and stores its 1-based position in _selNum.
        Try
            Dim pb2 As PictureBox
            pb2 = CType(sender, PictureBox)

            Dim s As Integer
            For s = 1 To dms.get_Dcount("tabs", 0, 0)
                ' "tabs" is 1-based and _lab is 0-based, hence s-1.
                _lab(s - 1).Font = New Font("", 12, FontStyle.Regular)
                _lab(s - 1).BackColor = Color.Transparent
                If dms.get_data("tabs", s, 1, 0) = pb2.Name Then
                    _lab(s - 1).Font = New Font("", 16, FontStyle.Bold)
                    _lab(s - 1).BackColor = Color.Red
                    _selNum = s
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.pic_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ADDPic_Click(sender As Object, e As EventArgs) Handles ADDPic.Click
        addimage_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Rotates the canvas image and the working image in place, then repaints both.
    ''' </summary>
    Private Sub R90_Click(sender As Object, e As EventArgs)
        picEdit.BackgroundImage.RotateFlip(RotateFlipType.Rotate90FlipNone)
        tmpPic2.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        tmpPic2.Refresh()
        picEdit.Refresh()

    End Sub

    Private Sub R270_Click(sender As Object, e As EventArgs)
        picEdit.BackgroundImage.RotateFlip(RotateFlipType.Rotate270FlipNone)
        tmpPic2.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        tmpPic2.Refresh()
        picEdit.Refresh()
    End Sub

    ''' <summary>
    ''' Forwards the two 1-based list positions to the advert only when it is advertised.
    ''' </summary>
    Private Sub MoveImageFromAutoTraderAdvert(newPosition, oldPosition)
        If IsAdvertisedOnAutoTrader Then
            _autoTraderApi.MovePictureOrder(newPosition, oldPosition)
        End If
    End Sub

    ''' <summary>
    ''' UP and DOWN swap the selected image with its neighbour in "tabs" (and on the advert). The
    ''' thumbnails and labels swap in place, the moved image stays selected, and SaveChanges
    ''' uploads in the new order. Nothing happens with no selection or at either end of the list.
    ''' </summary>
    Private Sub UP_Click(sender As Object, e As EventArgs)
        MoveSelectedImage(-1)
    End Sub

    Private Sub DOWN_Click(sender As Object, e As EventArgs)
        MoveSelectedImage(1)
    End Sub

    ''' <summary>
    ''' offset is -1 for UP and +1 for DOWN. For example, with _selNum "3", UP swaps positions 3 and
    ''' 2.
    ''' </summary>
    Private Sub MoveSelectedImage(offset As Integer)
        If (_selNum = "") Then Exit Sub
        Try
            Dim oldPosition As Integer = CInt(_selNum)
            Dim newPosition As Integer = oldPosition + offset
            ' Moving past either end of the list, e.g. to position 0 or to Dcount+1, does nothing.
            If newPosition < 1 OrElse newPosition > dms.get_Dcount("tabs", 0, 0) Then Exit Sub

            ' Only the file paths (value 2) are swapped. The control names in value 1 stay with
            ' their slots, so each thumbnail keeps its place on screen and only its picture
            ' changes.
            Dim movedPath As String = dms.get_data("tabs", oldPosition, 2, 0)
            dms.set_data("tabs", oldPosition, 2, 0, dms.get_data("tabs", newPosition, 2, 0))
            dms.set_data("tabs", newPosition, 2, 0, movedPath)
            MoveImageFromAutoTraderAdvert(newPosition, oldPosition)

            ' Looks up the two thumbnails by the control names stored in "tabs", using the tab
            ' page's Controls collection keyed by Name.
            Dim oldPic As Control = TabPane1.Pages(_tabsel).Controls(dms.get_data("tabs", oldPosition, 1, 0))
            Dim newPic As Control = TabPane1.Pages(_tabsel).Controls(dms.get_data("tabs", newPosition, 1, 0))
            Dim movedImage As Image = oldPic.BackgroundImage
            oldPic.BackgroundImage = newPic.BackgroundImage
            newPic.BackgroundImage = movedImage
            _lab(oldPosition - 1).Text = Path.GetFileName(dms.get_data("tabs", oldPosition, 2, 0))
            _lab(newPosition - 1).Text = Path.GetFileName(movedPath)
            ' Re-selecting the other slot moves the highlight and sets _selNum to the new
            ' position, so repeated UP presses keep moving the same picture.
            pic_Click(newPic, EventArgs.Empty)

            DateOfchanges = True
            ImageListUpdated = True
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.MoveSelectedImage - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The id is a file name of the form prefix_n.jpg; the call is skipped unless
    ''' IsAdvertisedOnAutoTrader is True.
    ''' </summary>
    Private Sub RemoveImageFromAutoTraderAdvert(imageId As String)
        If IsAdvertisedOnAutoTrader Then
            _autoTraderApi.RemovePicture(imageId)
        End If
    End Sub

    Private Sub AddImageToAutoTraderAdvert(pictureId As String)
        If IsAdvertisedOnAutoTrader Then
            _autoTraderApi.AddPicture(pictureId)
        End If
    End Sub

    ''' <summary>
    ''' Deleting renumbers everything after the removed entry, so the tab is cleared and rebuilt
    ''' from "tabs". Deleting entry 2 of 4 leaves pic0 to pic2 with the old third and fourth files
    ''' moved up one slot.
    ''' </summary>
    Private Sub DELETEPic_Click(sender As Object, e As EventArgs) Handles DELETEPic.Click
        If (_selNum <> "") Then
            Try
                Dim cr As Control
                ' All controls on the current tab are removed here and re-created by addpicturebox
                ' below.
                For Each cr In TabPane1.Pages(_tabsel).Controls
                    TabPane1.Pages(_tabsel).Controls.Remove(cr)
                Next
                For k1 = 0 To 100
                    _lab(k1).Dispose()
                    _lab(k1) = New Label
                Next

                ' Position p maps to the advert id prefix_(p-1).jpg, e.g. selection 2 removes
                ' 1234_1.jpg.
                Dim imgName As String = String.Format("{0}_{1}.jpg", Me._stockNo.Split(".")(0), CDbl(_selNum) - 1)
                RemoveImageFromAutoTraderAdvert(imgName)
                ' The temp copy is deleted first, then its attribute is removed from "tabs", which
                ' closes the gap in the list.
                File.Delete(dms.get_data("tabs", _selNum, 2, 0))
                dms.Delete("tabs", _selNum, 0, 0)  'delete temp image

                '************** Loading tmp tabs with a new order of images*****************************************************************
                dms.CreateRecordOnly("tmptabs")
                ' "tabs" is copied to tmptabs and then recreated empty, because addpicturebox
                ' appends to "tabs" and would otherwise add the entries twice.
                dms.set_record("tmptabs", dms.get_record("tabs"))
                dms.DeleteRecord("tabs")
                dms.CreateRecordOnly("tabs")

                ' Re-adding in order gives consecutive control names and slots starting at 0
                ' again.
                For k = 1 To dms.get_Dcount("tmptabs", 0, 0)
                    addpicturebox(dms.get_data("tmptabs", k, 2, 0))
                Next
                '**************************************************************************************************
                _selNum = ""
                DateOfchanges = True
                ImageListUpdated = True
            Catch ex As Exception
                WriteDiagnostics("QualaVel.frmManageImage.DELETEPic_Click - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the current tab, the temp pictures and the server files for this stock after
    ''' confirmation, and records the change in the audit trail with the logged-in user.
    ''' </summary>
    Private Sub deleteAll_Click(sender As Object, e As EventArgs) Handles deleteAll.Click
        If DorleVo.clsDmsData.DmsMsgbox("Do you want to delete all images??", MsgBoxStyle.YesNo, "Delete Images") = MsgBoxResult.Yes Then

            Try
                ' Logo files are PNG and are kept in the temp folder by ClearAllTemporaryImages.
                ClearAllTemporaryImages()

                Dim cr As Control
                For Each cr In TabPane1.Pages(_tabsel).Controls
                    TabPane1.Pages(_tabsel).Controls.Remove(cr)
                Next
                For k1 = 0 To 100
                    _lab(k1).Dispose()
                    _lab(k1) = New Label
                Next

                ' Empties "tabs" so the next add starts again at position 1 and prefix_0.jpg.
                dms.resetrecord("tabs")
                dms.CreateRecordOnly("del")
                dms.set_data("del", 1, 0, 0, _stockNo.Split(".")(0))
                dms.CallProg("WIN.DELETE.SERVER.FILE", dms.get_record("del"))

                ' Audit record: value 1 stock number, value 2 area "Images", value 3 user, value 5
                ' text naming the status tab that was cleared.
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, _stockNo)
                dms.set_data("tmp", 2, 0, 0, "Images")
                dms.set_data("tmp", 3, 0, 0, dms.navUser)
                dms.set_data("tmp", 5, 0, 0, "Delete all pictures from " & (dms.get_data("status", 1, _tabsel + 1, 0)))
                dms.set_record("tmp", dms.CallProg("WIN.VEHICLE.AUDIT.CHANGE", dms.get_record("tmp")))

                ' Only DateOfchanges is set here, not ImageListUpdated.
                DateOfchanges = True
            Catch ex As Exception
                WriteDiagnostics("QualaVel.frmManageImage.deleteAll_Click - Error: " & ex.Message, Nothing)
            End Try

        End If
    End Sub

    Private Sub frmManageImages_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Deletes every file in the temp image folder except .png files, which keeps the logo copies
    ''' made at load and by LogoSave. Failures are logged, and the remaining files are left in
    ''' place.
    ''' </summary>
    Private Sub ClearAllTemporaryImages()
        Try
            For Each fileName In My.Computer.FileSystem.GetFiles(FolderHelper.TempImageDirectory)
                If (Path.GetExtension(fileName) <> ".png") Then
                    File.Delete(fileName)
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics($"frmManageImages.ClearAllTemporaryImages - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the editor without writing the edited canvas back to the temp file.
    ''' </summary>
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        picEdit.BackgroundImage = Nothing
        tmpPic.BackgroundImage = Nothing
        FName.Text = ""
        EditImageGroup.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps _tabsel in step with the visible page, so new thumbnails go onto the page the user is
    ''' looking at.
    ''' </summary>
    Private Sub TabPane1_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles TabPane1.SelectedPageChanged
        Tabselval = TabPane1.SelectedPageIndex
    End Sub

    ''' <summary>
    ''' Brightness is always applied to tmpPic's untouched source, so moving the bar back and forth
    ''' does not stack changes.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs)
        Dim track As Single = TrackBar2.Value
        picEdit.BackgroundImage = CBrightness(tmpPic.BackgroundImage, track)
        tmpPic2.Image = CBrightness(tmpPic.Image, track)
    End Sub

    ''' <summary>
    ''' Returns a new bitmap and leaves the input as it is. A Brightness of 0 returns a plain clone.
    ''' </summary>
    Private Function CBrightness(ByVal CurrentImage As Image, ByVal Brightness As Integer) As Bitmap
        Dim Scale As Integer = 0

        If Brightness > 0 Then
            Scale = 1
        ElseIf Brightness < 0 Then
            Scale = -1
            ' Turns a negative value into its size with Scale set to -1, e.g. -30 becomes 30.
            Brightness = 100 - (100 + Brightness)
        End If

        If Scale = 0 Then
            Return CType(CurrentImage.Clone(), Bitmap)
        End If
        Dim bmp As Bitmap = CType(CurrentImage.Clone(), Bitmap)
        Dim rect As New Rectangle(0, 0, bmp.Width, bmp.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            Dim imAttr As New ImageAttributes()

            ' Only the fourth row is filled, with Scale for red, green and blue and Brightness/100
            ' in the alpha column. For 30 that is 0.3.
            imAttr.SetColorMatrix(New ColorMatrix(New Single()() {
                                                        New Single(4) {},
                                                        New Single(4) {},
                                                        New Single(4) {},
                                                        New Single() {Scale, Scale, Scale, CSng(Brightness / 100.0), 0},
                                                        New Single(4) {}
                                                        }))
            ' The clone is drawn onto itself through the colour matrix, so the adjusted pixels
            ' replace the copied ones.
            g.DrawImage(bmp, rect, 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel, imAttr)

        End Using

        Return bmp
    End Function

    ''' <summary>
    ''' Also runs for the logo position spinners. Redrawing here uses tmpPic2 only, so a logo
    ''' preview is not redrawn.
    ''' </summary>
    Private Sub Xposi_ValueChanged(sender As Object, e As EventArgs) Handles Xposi.ValueChanged, Yposi.ValueChanged, XlogPos.ValueChanged, YlogPos.ValueChanged
        Try
            ' The spinners and the track bars mirror each other through this handler and
            ' YTrackBar_ValueChanged.
            XTrackBar.Value = Convert.ToInt32(Xposi.Value)
            YTrackBar.Value = Convert.ToInt32(Yposi.Value)

            Dim bmpTemp = New Bitmap(tmpPic2.Image)
            Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            ' Draws the working image at the chosen offset onto a blank canvas the size of
            ' picEdit; anything past the canvas edges is cut off.
            g.DrawImage(bmpTemp, Convert.ToSingle(Xposi.Value), Convert.ToSingle(Yposi.Value), tmpPic2.Width, tmpPic2.Height)
            picEdit.BackgroundImage = bmp
        Catch ex As Exception
            WriteDiagnostics("QualaVel.manageimages.Xposi_ValueChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Preview only: the logo is drawn on a copy of tmpPic2's image, which is left unchanged.
    ''' LogoOK draws the same result and keeps it.
    ''' </summary>
    Private Sub logoPreview_Click(sender As Object, e As EventArgs) Handles logoPreview.Click
        Try
            ' logoPath is either the file picked in LogoLoad or the temp copy of the logo selected
            ' in LogoList.
            Dim bmpTemp = New Bitmap(logoPath)

            picEdit.BackgroundImage = tmpPic2.Image

            Dim bmp1 As Bitmap = New Bitmap(picEdit.BackgroundImage)
            Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
            Dim g As Graphics = Graphics.FromImage(bmp1)
            ' The logo is drawn at its own pixel size at XlogPos/YlogPos relative to the picture,
            ' before the picture is offset.
            g.DrawImage(bmpTemp, Convert.ToSingle(XlogPos.Value), Convert.ToSingle(YlogPos.Value), bmpTemp.Width, bmpTemp.Height)
            g = Graphics.FromImage(bmp)
            ' The composite is then placed at Xposi/Yposi on a canvas of picEdit's size, as the
            ' position handler does.
            g.DrawImage(bmp1, Convert.ToSingle(Xposi.Value), Convert.ToSingle(Yposi.Value), tmpPic2.Width, tmpPic2.Height)
            picEdit.BackgroundImage = bmp
            bmpTemp.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.manageimages.logopreview - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current logo file to the server and its settings to "picsettings". Nothing happens
    ''' if no logo has been picked (logoPath "").
    ''' </summary>
    Private Sub LogoSave_Click(sender As Object, e As EventArgs) Handles LogoSave.Click
        If logoPath <> "" Then

            Dim settingsNo As Integer
            Dim mode As Boolean
            ' With no list selection the logo becomes a new attribute at Dcount+1. Otherwise the
            ' selected entry at index+2 is overwritten.
            If LogoList.SelectedIndex = -1 Then
                mode = True
                settingsNo = dms.get_Dcount("picsettings", 0, 0) + 1
            Else
                settingsNo = LogoList.SelectedIndex + 2
                mode = False
            End If
            ' A new logo needs a display name typed into LogoList first; an existing entry keeps
            ' the name in the box.
            If LogoList.Text = "" And (mode = True) Then
                DorleVo.clsDmsData.DmsMsgbox("Logo mast have name before saveing.", MsgBoxStyle.YesNo, "Logo name")
                LogoList.Select()
                Exit Sub
            Else
                Dim imgName As String = Path.GetFileName(logoPath)
                Try
                    ' The file bytes are written to the server image folder under the logo's own
                    ' file name.
                    Dim ms As New MemoryStream
                    Dim FS As FileStream = File.Open(logoPath, FileMode.Open)
                    Dim FSlen As Integer = CInt(FS.Length)
                    Dim BytesArray(CInt(FS.Length - 1)) As Byte    'Here you declare the array size.
                    FS.Read(BytesArray, 0, FSlen)
                    FS.Close()

                    dms.WriteFile(Path.Combine(FolderHelper.ServerImagesDirectory, imgName), BytesArray)

                    Dim picStream = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, imgName))
                    ms.Write(picStream, 0, picStream.GetLongLength(0))
                    ms.Dispose()
                    ' Values 1 to 4: file name, X, Y, display name, the layout that Load and
                    ' LogoList_SelectedIndexChanged read back.
                    dms.set_data("picsettings", settingsNo, 1, 0, imgName)
                    dms.set_data("picsettings", settingsNo, 2, 0, XlogPos.Value)
                    dms.set_data("picsettings", settingsNo, 3, 0, YlogPos.Value)
                    dms.set_data("picsettings", settingsNo, 4, 0, LogoList.Text)
                    dms.WriteRecord("picsettings")
                    If mode Then
                        LogoList.Items.Add(LogoList.Text)
                    End If
                    ' The temp copy is what LogoList_SelectedIndexChanged loads. File.Copy does
                    ' not overwrite, so an existing temp copy ends in the catch, after the record
                    ' has already been written.
                    File.Copy(logoPath, FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, dms.get_data("picsettings", settingsNo, 1, 0)))
                Catch ex As Exception
                    WriteDiagnostics("QualaVel.manageimages.logosave - Error: " & ex.Message, Nothing)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the selected logo from its temp copy and restores its saved position. An entry without
    ''' a file name can be removed from picsettings and the list.
    ''' </summary>
    Private Sub LogoList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LogoList.SelectedIndexChanged
        Try
            Dim index As Integer = LogoList.SelectedIndex
            ' Entry index i lives at attribute i+2, because attribute 1 holds the canvas size.
            If dms.get_data("picsettings", index + 2, 1, 0) <> "" Then
                logoPath = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, dms.get_data("picsettings", index + 2, 1, 0))
                XlogPos.Value = dms.get_data("picsettings", index + 2, 2, 0)
                YlogPos.Value = dms.get_data("picsettings", index + 2, 3, 0)
                Dim bmp As New Bitmap(SafeImageFromFile(logoPath))
                logopic.Image = bmp
            Else
                If DorleVo.clsDmsData.DmsMsgbox("The image do not exist. Do you want me to delete this entry?", MsgBoxStyle.YesNo, "Delete Logo") = MsgBoxResult.Yes Then

                    dms.Delete("picsettings", index + 2, 0, 0)
                    dms.WriteRecord("picsettings")
                    LogoList.Items.RemoveAt(index)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.manageimages.LogoList_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the logo by redrawing only the working image, then puts both logo spinners back to 0.
    ''' </summary>
    Private Sub LogoCancel_Click(sender As Object, e As EventArgs) Handles LogoCancel.Click

        Dim bmpTemp = New Bitmap(tmpPic2.Image)
        Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.DrawImage(bmpTemp, Convert.ToSingle(Xposi.Value), Convert.ToSingle(Yposi.Value), tmpPic2.Width, tmpPic2.Height)
        picEdit.BackgroundImage = bmp
        XlogPos.Value = 0
        YlogPos.Value = 0

    End Sub

    ''' <summary>
    ''' Copies the track bar positions into the offset spinners, whose own handler redraws the
    ''' canvas.
    ''' </summary>
    Private Sub YTrackBar_ValueChanged(sender As Object, e As EventArgs) Handles YTrackBar.ValueChanged, XTrackBar.ValueChanged
        Xposi.Value = XTrackBar.Value
        Yposi.Value = YTrackBar.Value


    End Sub

    ''' <summary>
    ''' Only the first chosen file is used, through FileName. A cancelled dialog leaves logoPath as
    ''' "", and LogoSave then does nothing.
    ''' </summary>
    Private Sub LogoLoad_Click(sender As Object, e As EventArgs) Handles LogoLoad.Click

        Dim ofd As New OpenFileDialog()
        With ofd
            .Reset()
            .Multiselect = False
            .Filter = "Portable Network Graphics(*.png)|*.png"
            .Multiselect = True
            .Title = "Add logo"
            .ShowHelp = True
            .ShowDialog()
            .Dispose()

        End With
        ' Clearing the name means LogoSave asks for a new name unless an existing entry is still
        ' selected.
        LogoList.Text = ""
        logoPath = ofd.FileName

    End Sub

    ''' <summary>
    ''' Copies the canvas image at its own size onto a canvas-sized bitmap and shows it in a modal
    ''' preview form.
    ''' </summary>
    Private Sub PreviewPic_Click(sender As Object, e As EventArgs) Handles PreviewPic.Click

        Dim bmpTemp = New Bitmap(picEdit.BackgroundImage)
        Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.DrawImage(bmpTemp, 0, 0, picEdit.BackgroundImage.Width, picEdit.BackgroundImage.Height)
        Dim imPreview As frmImagePreview
        imPreview = New frmImagePreview(bmp, picEdit.Width, picEdit.Height)
        imPreview.ShowDialog()
        imPreview.Dispose()
    End Sub

    ''' <summary>
    ''' Like logoPreview_Click, but the result also replaces tmpPic2's image, so later position
    ''' changes start from the image with the logo drawn on.
    ''' </summary>
    Private Sub LogoOK_Click(sender As Object, e As EventArgs) Handles LogoOK.Click
        Dim bmpTemp = New Bitmap(logoPath)

        picEdit.BackgroundImage = tmpPic2.Image

        Dim bmp1 As Bitmap = New Bitmap(picEdit.BackgroundImage)
        Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
        Dim g As Graphics = Graphics.FromImage(bmp1)
        g.DrawImage(bmpTemp, Convert.ToSingle(XlogPos.Value), Convert.ToSingle(YlogPos.Value), bmpTemp.Width, bmpTemp.Height)
        g = Graphics.FromImage(bmp)
        g.DrawImage(bmp1, Convert.ToSingle(Xposi.Value), Convert.ToSingle(Yposi.Value), tmpPic2.Width, tmpPic2.Height)
        picEdit.BackgroundImage = bmp
        tmpPic2.Image = bmp
        bmpTemp.Dispose()

    End Sub

    ''' <summary>
    ''' Scales from tmpPic's untouched source by ZoomBar percent, so zoom steps do not compound.
    ''' Nothing happens when no image is open (FName empty).
    ''' </summary>
    Private Sub ZoomBar_Scroll(sender As Object, e As EventArgs) Handles ZoomBar.Scroll
        Try
            If FName.Text = "" Then
                Exit Sub
            End If

            Dim track As Integer = ZoomBar.Value
            Dim newSize As Size
            newSize = New Size()
            ' Both branches use the same formula: size + Round(size * track / 100). A 1024-pixel
            ' width gives 1280 at +25 and 512 at -50.
            If track > 0 Then
                newSize.Width = tmpPic.BackgroundImage.Width + Math.Round(tmpPic.BackgroundImage.Width * (track / 100))
                newSize.Height = (tmpPic.BackgroundImage.Height) + Math.Round(tmpPic.BackgroundImage.Height * (track / 100))

            Else
                newSize.Width = tmpPic.BackgroundImage.Width + Math.Round(tmpPic.BackgroundImage.Width * (track / 100))
                newSize.Height = (tmpPic.BackgroundImage.Height) + Math.Round(tmpPic.BackgroundImage.Height * (track / 100))
            End If

            ' The scaled image is drawn at the current offset onto a canvas-sized bitmap for
            ' display.
            Dim bmpTemp = New Bitmap(tmpPic.BackgroundImage)
            Dim bmp As Bitmap = New Bitmap(picEdit.Width, picEdit.Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.DrawImage(bmpTemp, Convert.ToSingle(Xposi.Value), Convert.ToSingle(Yposi.Value), newSize.Width, newSize.Height)
            picEdit.BackgroundImage = bmp

            ' The zoomed copy becomes the working image that the position, logo and brightness
            ' handlers draw from.
            Dim bitmapTemp = New Bitmap(bmpTemp, newSize)
            tmpPic2.Image = bitmapTemp

        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.TrackBar1_Scroll - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the selected logo: the server file through WIN.DELETE.SERVER.FILE, the temp copy,
    ''' the picsettings attribute (index+2) and the list item.
    ''' </summary>
    Private Sub logoDel_Click(sender As Object, e As EventArgs) Handles logoDel.Click
        Dim index As Integer = LogoList.SelectedIndex
        If DorleVo.clsDmsData.DmsMsgbox("Do you want to delete this entry?", MsgBoxStyle.YesNo, "Delete Logo") = MsgBoxResult.Yes Then
            dms.CreateRecordOnly("del")
            ' The server delete is given the logo's file name from value 1.
            dms.set_data("del", 1, 0, 0, dms.get_data("picsettings", index + 2, 1, 0))
            dms.CallProg("WIN.DELETE.SERVER.FILE", dms.get_record("del"))

            File.Delete(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, dms.get_data("picsettings", index + 2, 1, 0)))
            dms.Delete("picsettings", index + 2, 0, 0)
            dms.WriteRecord("picsettings")
            LogoList.Items.Remove(LogoList.SelectedItem)
            logopic.Image = Nothing
        End If
    End Sub

    Dim press As Boolean = False
    Dim xpos As Integer
    Dim ypos As Integer
    Dim difx As Integer
    Dim dify As Integer
    ''' <summary>
    ''' Current logo file, set by LogoLoad or LogoList and read by preview, OK and save.
    ''' </summary>
    Dim logoPath As String

    ''' <summary>
    ''' With canc True, only the temp pictures are removed and the server is not touched. Otherwise
    ''' the server set is replaced by the "tabs" list in order, then the audit change, image count
    ''' and audit mark calls follow. Nothing in it is awaited, so it runs to the end before the
    ''' caller's Await returns.
    ''' </summary>
    Public Async Function SaveChanges() As Task
        If canc Then
            ClearAllTemporaryImages()
        Else

            Dim tabUpper As Integer = dms.get_Dcount("tabs", 0, 0)

            ' The server-side delete for the stock prefix runs before the upload. Load reads
            ' prefix_0, prefix_1 and so on until the first missing file, so a file left beyond the
            ' new count would show up again.
            dms.CreateRecordOnly("del")
            dms.set_data("del", 1, 0, 0, _stockNo.Split(".")(0))
            dms.CallProg("WIN.DELETE.SERVER.FILE", dms.get_record("del"))

            Dim sname As String = ""
            Dim namepart As String = Me._stockNo
            ' Same prefix rule as Load: a stock number with no dot is used whole.
            If Me._stockNo.IndexOf(".") >= 0 Then
                namepart = Me._stockNo.Split(".")(0)
            End If
            Dim x As Integer
            For x = 1 To tabUpper
                Dim ms As New MemoryStream()
                ' Files are renumbered from 0 in list order, so "tabs" position x becomes
                ' prefix_(x-1).jpg whatever its temp name was.
                sname = namepart & "_" & x - 1 & ".jpg"

                ' An entry with no path is skipped for upload.
                If (dms.get_data("tabs", x, 2, 0) <> "") Then
                    Dim FS As FileStream = File.Open(dms.get_data("tabs", x, 2, 0), FileMode.Open)
                    Dim FSlen As Integer = CInt(FS.Length)
                    Dim BytesArray(CInt(FS.Length) - 1) As Byte

                    FS.Read(BytesArray, 0, FSlen)
                    FS.Close()
                    dms.WriteFile(Path.Combine(FolderHelper.ServerImagesDirectory, sname), BytesArray)
                End If
                ' The temp copy is deleted after upload, and the remaining non-PNG temp files go
                ' with ClearAllTemporaryImages below.
                File.Delete(dms.get_data("tabs", x, 2, 0))

            Next
            ClearAllTemporaryImages()

            ' Audit change for the area "Images" with _mas as the text; value 3 is passed as "1".
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _stockNo)
            dms.set_data("tmp", 2, 0, 0, "Images")
            dms.set_data("tmp", 3, 0, 0, "1")
            dms.set_data("tmp", 5, 0, 0, _mas)
            dms.CallProg("WIN.VEHICLE.AUDIT.CHANGE", dms.get_record("tmp"))

            dms.CreateRecordOnly("tmpImageUpdater")
            dms.set_data("tmpImageUpdater", 1, 0, 0, _stockNo)
            ' After the For loop x is tabUpper+1, so x-1 is the number of pictures: 3 for three
            ' entries, 0 when "tabs" is empty.
            dms.set_data("tmpImageUpdater", 2, 0, 0, x - 1)
            dms.CallProg("VEHICLE.UPDATE.IMAGE.COUNT", dms.get_record("tmpImageUpdater"))

            ' Value 2 of the mark record is "2".
            dms.CreateRecordOnly("mark")
            dms.set_data("mark", 1, 0, 0, _stockNo)
            dms.set_data("mark", 2, 0, 0, "2")
            dms.CallProg("WIN.VEHICLE.AUDIT.MARK.ENQUIRY", dms.get_record("mark"))
        End If
    End Function

    Private Async Function PostAdvert() As Task

    End Function


    ''' <summary>
    ''' Writes the edited canvas over the selected picture's temp file, rebuilds the thumbnails from
    ''' "tabs", then saves everything and closes. It all runs in one Try, so a failure, such as no
    ''' image being open in the editor, skips SaveChanges and leaves the form open.
    ''' </summary>
    Private Async Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click

        Try
            ' Path of the temp file for the selected position; the JPEG written below replaces it
            ' under the same name.
            Dim sNo As String = dms.get_data("tabs", _selNum, 2, 0)
            Dim bmpTemp = New Bitmap(picEdit.BackgroundImage)

            Dim bmp = New Bitmap(picEdit.Width, picEdit.Height)
            Dim g = Graphics.FromImage(bmp)
            ' The image is drawn 1 pixel in from the top left onto a canvas of picEdit's size, so
            ' the saved file has the canvas dimensions.
            g.DrawImage(bmpTemp, 1, 1, bmpTemp.Width, bmpTemp.Height)
            bmp.Save(sNo, ImageFormat.Jpeg)
            picEdit.BackgroundImage = Nothing
            tmpPic.BackgroundImage = Nothing

            FName.Text = ""
            bmp.Dispose()

            ' The thumbnails are rebuilt from "tabs" so the edited picture shows before saving,
            ' using the same tmptabs copy as in DELETEPic_Click.
            Dim cr As Control
            For Each cr In TabPane1.Pages(_tabsel).Controls
                TabPane1.Pages(_tabsel).Controls.Remove(cr)
            Next
            For k1 = 0 To 100
                _lab(k1).Dispose()
                _lab(k1) = New Label
            Next
            ' Loading tmp tabs with a new order of images*****************************************************************
            dms.CreateRecordOnly("tmptabs")
            ' "tabs" is copied aside and recreated empty, because addpicturebox appends.
            dms.set_record("tmptabs", dms.get_record("tabs"))
            dms.DeleteRecord("tabs")

            dms.CreateRecordOnly("tabs")

            For i As Integer = 1 To dms.get_Dcount("tmptabs", 0, 0)
                addpicturebox(dms.get_data("tmptabs", i, 2, 0))
            Next
            '**************************************************************************************************
            _selNum = ""

            EditImageGroup.Visible = False

            ' canc False makes SaveChanges upload rather than just clear the temp folder.
            canc = False
            Await SaveChanges()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.Save_Click - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Closes without saving: with canc True, SaveChanges only deletes the temp pictures.
    ''' </summary>
    Private Async Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click

        canc = True

        Await SaveChanges()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Decides whether SaveChanges uploads (False) or only clears the temp pictures (True). It
    ''' starts as True, so any call not going through a save button discards.
    ''' </summary>
    Dim canc As Boolean = True

    ''' <summary>
    ''' Saves the list as it stands, without writing back an editor canvas, and closes.
    ''' </summary>
    Private Async Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click

        canc = False

        Await SaveChanges()
        Me.Close()
    End Sub
End Class
