' Loads a vehicle's photographs from a server folder into memory and serves them as images, saved
' files and an email text. The constructor asks the DMS program WIN.VEHICLE.IMAGES.INIT for the
' folder and splits field 126 of the vehicle record into file names on the VM mark. LoadBytes then
' reads each file into a memory stream. The name array is 0-based while the stream Collection is
' 1-based, and each image accessor takes a 1-based number. The two stay paired because a failed
' read of a named file still fills its slot. Customer is used only for the greeting in
' MakeEmailBody.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports Navigator.Core.Common.Helpers
Imports System.Text

Public Class VehicleImages

#Region "Events"
    ''' <summary>
    ''' Raised by LoadBytes with category Err, once for each file that fails to read and once if the
    ''' loop itself fails.
    ''' </summary>
    Public Event ProcessError(Message As String, ErrorCategory As ErrorCat)
#End Region

#Region "Enumerations"
    Public Enum ErrorCat
        Information
        Warning
        Err
    End Enum
#End Region

#Region "Member Variables"
    Private _vehRec() As String
    ''' <summary>
    ''' File names split from field 126, indexed from 0, in the same order as _images.
    ''' </summary>
    Private _imageslist() As String
    Private _serverFolder As String = String.Empty
    Private _stockno As String = String.Empty
    Private _enqFlag As Boolean = False
    Private _customer As Customer
    Private _dms As New clsDmsData
    ''' <summary>
    ''' MemoryStreams indexed from 1, as Visual Basic Collections are, so image number n pairs with
    ''' _imageslist(n - 1).
    ''' </summary>
    Private _images As New Collection
#End Region

#Region "Public Properties / Methods"

    Public Property AsEnquiry As Boolean
        Get
            Return _enqFlag
        End Get
        Set(value As Boolean)
            _enqFlag = value
        End Set
    End Property

    Public Property Customer As Customer
        Get
            Return _customer
        End Get
        Set(value As Customer)
            _customer = value
        End Set
    End Property

    Public ReadOnly Property VehicleRecordArray As String()
        Get
            Return _vehRec
        End Get
    End Property

    Public ReadOnly Property VehicleRecord As String
        Get
            ' Rebuilds the delimited record by joining the fields with the AM mark.
            Return String.Join(AM, _vehRec)
        End Get
    End Property

    Default Public ReadOnly Property PictureFromFilename(Filename As String) As Image
        Get
            Dim thisimage As String
            Dim id As Integer = 0
            If Not IsNothing(_imageslist) Then
                ' id is raised before the compare, so the first name matches Collection index 1.
                ' The compare ignores case, and the first of any duplicate names wins. Nothing is
                ' returned when no name matches or no list was loaded.
                For Each thisimage In _imageslist
                    id += 1
                    If thisimage.ToUpper.Equals(Filename.ToUpper) Then
                        Return Image.FromStream(_images(id))
                    End If
                Next
            End If
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Picture(ImageNumber As Integer) As Image
        Get
            Try
                ' An out-of-range number, or a stream that can't be decoded, ends in the Catch and
                ' gives Nothing.
                Return Image.FromStream(_images(ImageNumber))
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property ImageCollection() As Collection
        Get
            Return _images
        End Get
    End Property

    Public ReadOnly Property Filename(ImageNumber As Integer) As String
        Get
            Try
                ' ImageNumber is 1-based, so 1 reads element 0; a number out of range gives an
                ' empty string.
                Return _imageslist(ImageNumber - 1)
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            If Not IsNothing(_images) Then Return _images.Count
            Return 0
        End Get
    End Property

    Public ReadOnly Property ServerFolder As String
        Get
            Return _serverFolder
        End Get
    End Property

    Public ReadOnly Property StockNumber
        Get
            Return _stockno
        End Get
    End Property

    Public ReadOnly Property HasImages As Boolean
        Get
            ' A record whose field 126 is empty still splits into one empty name, so this gives
            ' True while Count is 0.
            If Not IsNothing(_imageslist) Then
                Return _imageslist.Length > 0
            End If
            Return False
        End Get
    End Property

    Public Function PictureBoxZoom(ImageNumber As Integer, size As Size) As Image
        Try
            Dim img As Image = Image.FromStream(_images(ImageNumber))
            ' The Size fields act as multipliers, not as a target size. A 640x480 image with
            ' Size(2, 2) becomes a 1280x960 bitmap, and Size(1, 1) keeps the original size.
            Dim bmp As New Bitmap(img, Convert.ToInt32(img.Width * size.Width), Convert.ToInt32(img.Height * size.Height))
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.Dispose()
            img.Dispose()
            Return bmp
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.PictureBoxZoom - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Function SaveImageJpgLocally(ImageNumber As Integer) As Boolean
        Dim Pix As New PictureBox
        Try
            Pix.Image = Image.FromStream(_images(ImageNumber))
            ' The name comes from ImageNumber - 1 in the 0-based list, prefixed with "Vehicle_".
            ' The data is written as JPEG whatever the original extension, and success is judged
            ' by the file existing afterwards.
            Dim Fn As String = FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, $"Vehicle_{_imageslist(ImageNumber - 1)}")
            Pix.Image.Save(Fn, System.Drawing.Imaging.ImageFormat.Jpeg)
            Return IO.File.Exists(Fn)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.SaveImageJpgLocally - Error: " & ex.Message)
            Return False
        Finally
            ' Frees the decoded image and the PictureBox whether or not the save worked.
            If Pix.Image IsNot Nothing Then Pix.Image.Dispose()
            Pix.Dispose()
            Pix = Nothing
        End Try
    End Function

    Public Sub New(VehicleRec() As String, StockNumber As String)
        Try
            _dms.CreateRecordOnly("pars")
            _dms.CreateRecordOnly("args")
            ' Sets the first field of args to DIR as the request to the init program; the first
            ' field of its reply becomes the server folder.
            _dms.set_data("args", 1, 0, 0, "DIR")
            _dms.set_record("pars", _dms.CallProg("WIN.VEHICLE.IMAGES.INIT", _dms.get_record("args")))
            _serverFolder = _dms.get_data("pars", 1, 0, 0)

            _vehRec = VehicleRec
            ' Field 126 holds the image names joined by the VM mark. _imageslist must be assigned
            ' before LoadBytes runs, since LoadBytes walks it.
            _imageslist = VehicleRec(126).Split(CChar(VM))
            _stockno = StockNumber
            LoadBytes()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.New - Error: " & ex.Message)
            TerminateObj(_imageslist)
        End Try
    End Sub

    Public Function MakeEmailBody(FromWhom As String, EndOfLineChar As String) As String
        Try
            Dim sb As New StringBuilder
            If Not IsNothing(_customer) Then
                ' The greeting and its blank line are added only for a customer whose name is not
                ' empty; otherwise the text starts with the stock item line.
                If _customer.CustomerName.Length > 0 Then
                    sb.Append("Dear " & _customer.CustomerName & EndOfLineChar & EndOfLineChar)
                End If
            End If
            ' Field 5 gives the registration and field 1 the item text. A record too short for
            ' these ends in the Catch, which returns Nothing.
            sb.Append("Please find attached, a sample of photographs for our stock item: [Reg No " & _vehRec(5) & "] " & _vehRec(1) & "." & EndOfLineChar & EndOfLineChar &
                           "Kind Regards" & EndOfLineChar & EndOfLineChar &
                           FromWhom)
            Return sb.ToString()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.MakeEmailBody - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Sub DisposeMe()
        Try
            TerminateObj(_dms)
            TerminateObj(_images)
            TerminateObj(_imageslist)
            TerminateObj(_customer)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.DisposeMe - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Private Methods"
    Private Sub LoadBytes()
        Try
            For Each imgf In _imageslist
                Try
                    Dim ms As New IO.MemoryStream()
                    ' The folder and name are joined with no separator, so any separator has to be
                    ' part of the folder value.
                    Dim bin() As Byte = _dms.ReadFile(_serverFolder & imgf)
                    ms.Write(bin, 0, CInt(bin.GetLongLength(0)))
                    ' Rewinds after writing so image decoding starts at the first byte instead of
                    ' the end.
                    ms.Position = 0
                    _images.Add(ms)
                Catch ex As Exception
                    ' A named file keeps its place with an empty stream. The empty name of a
                    ' vehicle without images adds none, so Count stays 0.
                    If imgf <> "" Then _images.Add(New IO.MemoryStream())
                    RaiseEvent ProcessError(ex.Message, ErrorCat.Err)
                    WriteDiagnostics("JalriTo.CustomerVehicleImages.LoadBytes - Error: " & ex.Message)
                End Try
            Next
        Catch ex As Exception
            RaiseEvent ProcessError(ex.Message, ErrorCat.Err)
            WriteDiagnostics("JalriTo.CustomerVehicleImages.LoadBytes - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TerminateObj(O As Object)
        Try
            If Not IsNothing(O) Then
                O = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.CustomerVehicleImages.TerminateObj - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteDiagnostics(Msg As String)
    End Sub
#End Region

End Class
