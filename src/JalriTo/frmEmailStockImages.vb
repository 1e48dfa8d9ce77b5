' Lets the user email a chosen set of one vehicle's stock images to a customer. The constructor
' takes a VehicleImages object, sets the table headings and shows the vehicle's row, which also
' empties the image table. The Load handler then lists the images and fills in the customer. The
' customer's email and name are kept in fields 1 and 4 of the "pars" record, where CheckFields and
' SendEmail read them back. Sending checks the address, saves each ticked image locally, and opens
' an email dialog with one attachment per ticked file.
Imports DorleVo
Imports Navigator.Core.Common.Helpers

Public Class frmEmailStockImages

    ''' <summary>
    ''' Row of the image to preview; -1 means no row has been chosen yet, and PreviewImage does
    ''' nothing while it is negative.
    ''' </summary>
    Private _currentImageRow As Integer = -1

    Private _error As String = String.Empty

    Public Images As Collection

    ''' <summary>
    ''' Declared WithEvents so that its ProcessError event reaches the handler at the end of this
    ''' class.
    ''' </summary>
    Private WithEvents _vehImgClass As VehicleImages

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Both steps must run before Load: ListVehicles empties dmsTblImages, so if it ran after
    ''' PopulateImages the image list would be wiped.
    ''' </summary>
    Public Sub New(VehImage As VehicleImages)
        Me.New()
        Try

            WriteDiagnostics("frmEmailStockImages.New()", Nothing)
            _vehImgClass = VehImage
            Me.Images = VehImage.ImageCollection

            DoHeads()
            ListVehicles()

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.New - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub ListVehicles()
        Try
            WriteDiagnostics("Loading vehicle details...", Nothing)
            ' The "Vehicle" record is created on first use and reset on later uses before the raw
            ' record is assigned below.
            If Not dms.RecordExists("Vehicle") Then
                dms.CreateRecordOnly("Vehicle")
            Else
                dms.resetrecord("Vehicle")
            End If

            ' The record is split on the AM delimiter. Fields 5, 1, 9 and 7 fill the Reg No,
            ' Description, Colour and VIN columns in that order. A record with fewer than ten
            ' fields throws here, and the error is logged.
            Dim nr = _vehImgClass.VehicleRecord.Split(clsDmsData.AM)
            With dmsTblStock
                .ClearTable()
                .AddRow({nr(5), nr(1), nr(9), nr(7)}, False, False)
            End With
            dms.record("Vehicle").StringVal = _vehImgClass.VehicleRecord
            dmsTblImages.ClearTable()

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.ListVehicles - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub DoHeads()
        Try
            With dmsTblStock
                .ColHeaderDesc(1) = "Reg No"
                .ColHeaderDesc(2) = "Description"
                .ColHeaderDesc(3) = "Colour"
                .ColHeaderDesc(4) = "VIN"
                .ColWidth(1) = 70
                .ColWidth(2) = 500
                .ColWidth(3) = 120
                .ColWidth(4) = 155
            End With
            dmsTblImages.ColHeaderDesc(1) = "Filename"

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.DoHeads - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The chosen customer's email goes to "pars" field 1 and the name to field 4. The labels are
    ''' read back from those fields, and the customer is stored on _vehImgClass so the send button
    ''' can pass it on.
    ''' </summary>
    Private Sub LookUpCustomerEmail()
        Try
            Dim c As New Customer
            c.SearchCustomer("")
            dms.data("pars", 1, 0, 0) = c.CustomerEmail
            dms.data("pars", 4, 0, 0) = c.CustomerName
            lblEmailAddress.Text = dms.data("pars", 1, 0, 0)
            lblCustomerName.Text = dms.data("pars", 4, 0, 0)
            _vehImgClass.Customer = c
            c = Nothing
        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub SendEmail(Customer As Customer)
        Try
            Dim fileList As String = String.Empty
            Dim emailBody As String = String.Empty
            If CheckFields() Then
                ' Rows are numbered from 1 and match image indexes, because PopulateImages adds
                ' Filename(x) as row x. That is why SaveImageJpgLocally receives the same x.
                ' Ticked file names are joined with AM: rows "a" and "b" give "a" AM "b", which
                ' splits back into two names.
                For x = 1 To dmsTblImages.RowCount
                    If dmsTblImages.RowChecked(x) Then
                        If fileList.Length > 0 Then
                            fileList &= clsDmsData.AM
                        End If
                        fileList &= dmsTblImages.data(x, 1, 1)
                        _vehImgClass.SaveImageJpgLocally(x)
                    End If
                Next
                If fileList.Length > 0 Then
                    Dim nr = _vehImgClass.VehicleRecord.Split(clsDmsData.AM)
                    Dim email As New EvlaTo.frmEmail
                    Dim arr As String() = fileList.Split(clsDmsData.AM)

                    email.AddTo(dms.data("pars", 4, 0, 0), dms.data("pars", 1, 0, 0))
                    email.AddSubject("Vehicle Images From - " & dmsuser.StaffName)
                    email.AddBody(_vehImgClass.MakeEmailBody(dmsuser.StaffName, vbCrLf))

                    For Each f In arr
                        ' Each name becomes an attachment path in the server images folder, for
                        ' example name "a" gives Vehicle_a.htm there.
                        Dim file As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"Vehicle_{f}.htm")
                        email.AddFileAttachment(file)
                    Next

                    email.ShowDialog()
                    ' Dispose is wrapped separately so a failure while releasing the dialog is
                    ' ignored rather than logged by the outer handler.
                    Try
                        email.Dispose()
                        email = Nothing
                    Catch ex As Exception

                    End Try
                Else
                    ' have not selected an image to send
                    clsDmsData.DmsMsgbox("You have not selected any images to send", MsgBoxStyle.Exclamation, "No Images")
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when "pars" field 1 is non-empty and contains "@": "x@y" passes, "xy"
    ''' fails. When it fails, SendEmail sends nothing and shows no message.
    ''' </summary>
    Private Function CheckFields() As Boolean
        Dim message As String = String.Empty
        Dim ret As Boolean = False
        Try
            If dms.data("pars", 1, 0, 0) <> String.Empty Then
                If dms.data("pars", 1, 0, 0).IndexOf("@") >= 0 Then
                    ret = True
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try
        Return ret
    End Function


    Private Sub PreviewImage()
        Try
            If _currentImageRow < 0 Then
                Exit Sub
            End If

            ' Uses the row recorded by the RowClick handler as the image index.
            pbImagePreview.Image = _vehImgClass.PictureBoxZoom(_currentImageRow, New Size(1, 1))

        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub PopulateImages()
        Try
            ' Adds one table row per image in index order, then previews image 1 and selects row
            ' 1.
            If Not IsNothing(_vehImgClass.ImageCollection) Then
                For x = 1 To _vehImgClass.Count
                    Dim image() As String = {_vehImgClass.Filename(x)}
                    dmsTblImages.AddRow(image, False, False)
                Next
                pbImagePreview.Image = _vehImgClass.PictureBoxZoom(1, New Size(1, 1))
                dmsTblImages.RowsSelected(1) = True
            End If
        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try
    End Sub


    Private Sub dmsBtnLookUpCustomer_Click(sender As Object, e As EventArgs) Handles dmsBtnLookUpCustomer.Click
        Try
            LookUpCustomerEmail()
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.dmsBtnLookUpCustomer_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Send button: starts the checks and the email for the current customer.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            SendEmail(_vehImgClass.Customer)
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.DmsButton1_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only records the row; the preview is refreshed by RowClick.
    ''' </summary>
    Private Sub dmsTblImages_RowSelected(RowNo As Integer) Handles dmsTblImages.RowSelected
        Try
            _currentImageRow = RowNo
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.dmsTblImages_RowSelected - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub frmEmailStockImages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' "pars" must exist before the customer lookup or the else branch writes fields 1 and
            ' 4.
            dms.CreateRecordOnly("pars")
            If Not IsNothing(Images) Then
                If Images.Count > 0 Then
                    PopulateImages()
                End If
            End If
            ' Clears both labels before the customer branch fills them, so this must stay ahead of
            ' it.
            InitControls()
            ' With no customer attached, a lookup is run; otherwise the attached customer's email
            ' and name go into "pars" and the labels.
            If IsNothing(_vehImgClass.Customer) Then
                Me.LookUpCustomerEmail()
            Else
                dms.data("pars", 1, 0, 0) = _vehImgClass.Customer.CustomerEmail
                dms.data("pars", 4, 0, 0) = _vehImgClass.Customer.CustomerName
                lblEmailAddress.Text = dms.data("pars", 1, 0, 0)
                lblCustomerName.Text = dms.data("pars", 4, 0, 0)
            End If
            pbImagePreview.SizeMode = PictureBoxSizeMode.Zoom
            ' The lookup button is disabled when the images are sent as an enquiry.
            dmsBtnLookUpCustomer.Enabled = Not _vehImgClass.AsEnquiry
        Catch ex As Exception
            WriteDiagnostics($"Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub dmsTblImages_RowClick(RowNo As Integer) Handles dmsTblImages.RowClick
        Try
            _currentImageRow = RowNo
            PreviewImage()
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.dmsTblImages_RowClick - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub InitControls()
        Try
            lblCustomerName.Text = ""
            lblEmailAddress.Text = ""
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages.InitControls - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Messages in the Err category are logged with an "Error: " prefix; those in any other
    ''' category are logged unchanged.
    ''' </summary>
    Private Sub _vehImgClass_ProcessError(Message As String, ErrorCategory As VehicleImages.ErrorCat) Handles _vehImgClass.ProcessError
        Try
            If ErrorCategory = VehicleImages.ErrorCat.Err Then
                WriteDiagnostics($"Error: {Message}", Nothing)
            Else
                WriteDiagnostics(Message, Nothing)
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmEmailStockImages._vehImgClass_ProcessError - Error: {ex.Message}", Nothing)
        End Try
    End Sub
End Class
