' Loads a part by its number into the "Part" record through a server program, fills the form from
' it, and writes it back on save. btnUpdate toggles on _PartLoaded: the first press calls readPart
' and switches to Save; the second press syncs the online product, calls UpdatePart, resets both
' records and returns to Load. Several change handlers call UpdatePart at once, so those edits are
' written without pressing Save. Image upload writes a JPEG to the server, shrinking files over
' 4.5 MB first, and records its path in field 110 position 9. The link buttons append entries to
' fields 72–74, which PopulateLinks redraws.
Imports System.IO
Imports System.Drawing.Imaging
Imports Navigator.Core.Common.Helpers
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase

#Region "p_PartNo"


    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
    End Sub

#End Region

#Region "p_PartNo"
    ''' <summary>
    ''' The getter returns the current PartNo key, which readPart upper-cases, so after a load it
    ''' reads back in upper case.
    ''' </summary>
    Public Property PartNo() As String
        Get
            Return dms.data("PartNo")
        End Get
        Set(ByVal Value As String)
            ' Setting the part number loads the part and, if it loads, puts the form into Save mode,
            ' the same state btnUpdateclick reaches after a successful Load.
            dms.data("PartNo") = Value
            ' If readPart fails, PartNo keeps the value but the form stays in Load mode; unlike
            ' btnUpdateclick, the setter leaves AcceptButton and btnSearch as they are.
            If readPart() Then
                _PartLoaded = True
                btnUpdate.Text = "Save"
            End If
        End Set
    End Property
#End Region

#Region "p_Price"
    Public ReadOnly Property Price() As String
        Get
            ' _Price is set only in btnUpdateclick after a save, from field 6 of the Part record,
            ' so it reflects the last saved part rather than the one on screen.
            Return _Price
        End Get
    End Property
#End Region

#Region "f_ReadPart"
    ''' <summary>
    ''' Returns True once the Part record is fetched and shown, and False when the user declines to
    ''' create an unknown part or any step throws (the error is logged). Position 2 of the PartNo
    ''' key carries the branch number and position 3 is "1", so every lookup is branch-specific.
    ''' </summary>
    Private Function readPart() As Boolean
        Try
            ' The key is upper-cased before it goes to the server program, so "ab12" and "AB12"
            ' fetch the same part.
            dms.data("PartNo") = dms.data("PartNo").ToUpper()

            Dim iRow As Integer
            dms.data("PartNo", 2) = dmsuser.BranchNo
            dms.data("PartNo", 3) = "1"

            'Get part to global part view
            dms.CreateRecordOnly("Part")

            Dim recdat() As String
            recdat = dms.record("PartNo").StringVal.Split(AM)

            ' The server program returns the whole Part record; a record of "0" marks a part
            ' number it does not know.
            dms.record("Part") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.record("PartNo"))
            If dms.data("Part") = "0" Then
                ' Declining clears both records and puts focus back on the part number so another
                ' can be typed.
                If DmsMsgbox("Create New Part?", MsgBoxStyle.YesNo, "Unknown Part No!") = MsgBoxResult.No Then
                    dms.resetrecord("PartNo")
                    dms.resetrecord("Part")
                    dms.RefreshControls()
                    txtPartNo.Focus()
                    Return False
                Else
                    ' Field 1 set to "1" makes the later field-1 check in btnUpdateclick treat
                    ' this as a part to save.
                    dms.data("Part", 1) = "1"
                End If
            End If

            ' An empty field 110 position 1 marks a part with no online product data, so
            ' newProduct makes btnUpdateclick call CreateProduct.
            If dms.data("Part", 110, 1) = "" Then
                newProduct = True

                If txtRetail.Text = "" Then
                    dms.data("Part", 110, 8) = "0"
                Else
                    ' The retail price is stored in hundredths, e.g. "12.50" becomes 1250; a
                    ' non-numeric entry throws and readPart returns False through the outer
                    ' handler.
                    dms.data("Part", 110, 8) = CDbl(txtRetail.Text) * 100
                    dms.data("Part", 110, 2) = dms.data("Part", 4)
                End If

            End If
            Dim value As String
            value = dms.data("Part", 112)
            If dms.data("Part", 110, 9) <> "" Then
                Dim imagearray() = dms.data("Part", 110, 9).Split("\")
                Dim imagefile As String = imagearray.Last

                ' Image bytes come from the server path held in field 110 position 9.
                Dim ByteImage = dms.ReadFile(dms.data("Part", 110, 9))

                Using strm As New MemoryStream(ByteImage)
                    Dim imageBytes As Byte()
                    imageBytes = ByteImage

                    Using loaded As Image = Image.FromStream(strm)
                        ' Copying into a new Bitmap detaches the picture from the stream, which
                        ' GDI+ otherwise needs kept open; the stream can then be disposed.
                        pbImage.Image = New Bitmap(loaded)
                    End Using
                    pbImage.SizeMode = PictureBoxSizeMode.StretchImage

                End Using

            End If

            ' Field 86 holds the user-defined data; UpdatePart copies it back from the same form
            ' before writing.
            frmUserDefined.UserDefinedData = dms.data("Part", 86)

            txtPartNo.ReadOnly = True
            btnUpdate.Enabled = True
            ' The discount-code list name is the fixed prefix with field 4 appended, e.g. field 4
            ' "X" gives "PARTS.DISCOUNT.CODESX".
            txtDiscountCode.LookupItemName = "PARTS.DISCOUNT.CODES" & dms.data("Part", 4)

            'Show History
            Dim iMonth As Integer
            Dim iSMonth As Integer
            ' The history starts at the month after the current one, so in March the bars run
            ' April to March with the current month last; in December 13 wraps to January.
            iSMonth = Now.Month + 1
            If iSMonth = 13 Then iSMonth = 1

            iMonth = Now.Month
            Dim value1(11) As Long
            For iRow = 1 To 12
                Try
                    ' Field 66 holds one value per month; a value that cannot be read leaves that
                    ' bar at 0.
                    value1(iRow - 1) = dms.data("Part", 66, iSMonth, 0)
                Catch ex As Exception
                End Try
                iSMonth = iSMonth + 1
                If iSMonth > 12 Then iSMonth = 1
            Next iRow

            Try
                ' A chart failure is ignored so the history cannot stop the part from loading.
                BarHistory.Data = value1
            Catch ex As Exception
            End Try

            'tbOrders link setup
            PopulateLinks()

            PopulateAlternates()
            With tblOrders
                .Cols = 3
                .ColHeaderDesc(1) = "Order Ref"
                .ColWidth(1) = 10
                .ColHeaderDesc(2) = "Qty on Order"
                .ColWidth(2) = 10
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Reference"
                .ColWidth(3) = 20

                ' Fields 68, 69 and 70 are parallel lists; the count of field 68 sets the row
                ' count, so 69 and 70 are read at the same positions.
                For iRow = 1 To dms.Dcount("Part", 68)
                    .AddRow(New String() {dms.data("Part", 68, iRow), dms.data("Part", 69, iRow), dms.data("Part", 70, iRow)})
                Next
                .resizeTable()
            End With

            Return True
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_readPart - Error: " & ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "s_btnUpdate_Click"
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        btnUpdateclick()
    End Sub

    ''' <summary>
    ''' Acts as Load while _PartLoaded is False and as Save after that.
    ''' </summary>
    Private Sub btnUpdateclick()
        Try
            If _PartLoaded = False Then
                newProduct = False
                ' An empty part number does nothing and leaves the form in Load mode.
                If dms.data("PartNo") = "" Then Exit Sub

                If readPart() Then
                    _PartLoaded = True
                    btnUpdate.Text = "Save"
                    Me.AcceptButton = Nothing
                    btnSearch.Enabled = False
                End If


                Exit Sub
            End If

            ' An empty field 1 means the Part record holds no part, so Save does nothing.
            If dms.data("Part", 1) = "" Then Exit Sub

            _isAuditPopulated = False
            btnSearch.Enabled = True
            _isKitPopulated = False
            TabControl1.SelectedTabPage = tbGlobal

            ' Field 112 = 1 keeps the part online: a loaded part with field 111 position 1 = 1 is
            ' updated, otherwise it is created; a new product is always created. Any other field
            ' 112 value goes to DeleteProduct.
            If dms.datanumeric("Part", 112) = 1 Then
                If Not newProduct Then ' New product Doesnt have a part_id until saved
                    If dms.datanumeric("Part", 111, 1) = 1 Then
                        'Update Product
                        UpdateProduct()

                    Else
                        'Create Product
                        CreateProduct()
                    End If
                Else
                    CreateProduct()
                End If
            Else
                'Remove from Shopify
                DeleteProduct()
            End If

            'update the Part
            UpdatePart()

            ' Values needed after the save are read here because resetrecord below clears the Part
            ' record.
            _Price = dms.datamr2("Part", 6, 0)
            dms.data("PartNo") = dms.data("Part", 2)

            btnUpdate.Enabled = True

            txtPartNo.ReadOnly = False
            ' After this reset field 1 is empty, so ClearShopifyDetails below does clear the
            ' online fields.
            dms.resetrecord("Part")
            dms.resetrecord("PartNo")
            dms.RefreshControls()

            'reset shopify fields
            DmsTextBox15.ClearText()
            ClearShopifyDetails()
            btnUpdate.Text = "Load"
            Me.AcceptButton = btnUpdate

            _SelectedLink = 0
            btnDeleteLink.Enabled = False
            txtPartNo.Focus()
            _PartLoaded = False

            ' When the form was opened for a single part, it closes after the first save.
            If _OnePartOnly Then
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnUpdate_Click - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub DeleteProduct()
        ' Deletion is requested only when field 111 position 3 is filled, so a part that was never
        ' online sends nothing.
        If dms.data("Part", 111, 3) <> "" Then

            dms.CreateRecordOnly("result")
            dms.CreateRecordOnly("params")
            dms.data("params", 1) = txtPartNo.Text ' OR PROD ID
            dms.data("params", 2) = dmsuser.BranchNo

            dms.record("Shopify") = dms.CallProg("WIN.RETAIL.DELETE.PRODUCT", dms.record("params"))

        End If

    End Sub
#End Region
    ''' <summary>
    ''' Lets the user pick one JPEG, writes it to the server under a name built from the part
    ''' number, shows it, and points field 110 position 9 at it.
    ''' </summary>
    Private Sub DmsImageUploadButton_Click(sender As Object, e As EventArgs) Handles DmsImageUploadButton.Click
        Try

            Dim fileDialog As New OpenFileDialog

            With fileDialog
                .Reset()
                .Filter = "JPEG Files (*.jpg)|*.jpg"
                .Multiselect = False
                .Title = "Select Image"
            End With
            If fileDialog.ShowDialog = DialogResult.OK Then
                Dim selectedFile = fileDialog.FileName
                Dim partNumber = dms.data("PartNo")
                'resize if the file is > 4.5MB
                Dim fileInfo As New FileInfo(selectedFile)
                ' The limit is 4.5 MB, i.e. 4,718,592 bytes; larger files are replaced by a shrunk
                ' temporary copy.
                If fileInfo.Length > (1024 * 1024 * 4.5) Then
                    selectedFile = ResizeImage(selectedFile)
                End If
                'Create filename and write file to Navigator)
                Dim filename = String.Format("{0}_Image.jpg", partNumber)
                ' There is one file name per part, e.g. part "AB12" gives "AB12_Image.jpg" under
                ' webs\images.
                Dim navFilename = FolderHelper.ServerRootFolder & "\webs\images\" & filename
                Dim fileBytes = IO.File.ReadAllBytes(selectedFile)
                ' Only the file is written here; the new path in field 110 position 9 stays in
                ' memory until UpdatePart or Save writes the Part record.
                dms.WriteFile(navFilename, fileBytes)
                'read image to dmpics
                Using strm As New MemoryStream(fileBytes)
                    Using loaded As Image = Image.FromStream(strm)
                        pbImage.Image = New Bitmap(loaded)
                    End Using
                    pbImage.SizeMode = PictureBoxSizeMode.StretchImage
                End Using
                'Update part filenumber 110 Shopify Image Filepath with image filepath from navigator server

                dms.data("Part", 110, 9) = navFilename


            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_DmsImageUploadButton_Click - Error: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Shrinks both sides by 10% per pass, up to ten passes, saving each pass as a JPEG at quality
    ''' 90 to one temporary file; it returns that path on the first pass under 4.5 MB and "" if ten
    ''' passes are not enough. Example: 4000×3000 becomes 3600×2700, then 3240×2430; after ten
    ''' passes each side is about 35% of the original.
    ''' </summary>
    Private Function ResizeImage(fileName As String) As String
        Try
            Using bmp As New Bitmap(fileName)
                Dim newWidth As Integer = bmp.Width
                Dim newHeight As Integer = bmp.Height

                'loop ten times resizing the image until the resized image is under the threshold
                For i As Integer = 1 To 10
                    ' Assigning to an Integer rounds the product, e.g. 1001 × 0.9 = 900.9 becomes
                    ' 901.
                    newWidth = newWidth * 0.9
                    newHeight = newHeight * 0.9

                    Using resized As Bitmap = New Bitmap(newWidth, newHeight, PixelFormat.Format24bppRgb)
                        Using g As Graphics = Graphics.FromImage(resized)
                            g.DrawImage(bmp, 0, 0, resized.Width + 1, resized.Height + 1)
                        End Using

                        Dim myEncoderParameters As New EncoderParameters(1)
                        myEncoderParameters.Param(0) = New EncoderParameter(System.Drawing.Imaging.Encoder.Quality, 90)
                        Dim myImageCodecInfo As ImageCodecInfo
                        myImageCodecInfo = GetEncoderInfo("image/jpeg")
                        ' The same temporary name is reused on every pass, so an oversized result
                        ' is deleted before the next try.
                        resized.Save(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"), myImageCodecInfo, myEncoderParameters)
                        Dim fileinfo As New IO.FileInfo(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"))
                        If fileinfo.Length < (1024 * 1024 * 4.5) Then
                            Return FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg")
                        Else
                            'if the file is still larger than the threshold delete it and try again
                            IO.File.Delete(FolderHelper.CombinedPath(FolderHelper.TempImageDirectory, "tmpImg.jpg"))
                        End If
                    End Using
                Next
            End Using
            Return ""
        Catch ex As Exception
            MsgBox("Error uploading image " & fileName, MsgBoxStyle.Exclamation, "Image Upload Error")
        End Try
    End Function

    ''' <summary>
    ''' Returns the first installed encoder whose MimeType matches the given type; ResizeImage uses
    ''' it to pick the JPEG encoder.
    ''' </summary>
    Private Function GetEncoderInfo(mimeType As String) As ImageCodecInfo
        Dim j As Integer
        Dim encoders As ImageCodecInfo()
        encoders = ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length
            If encoders(j).MimeType = mimeType Then Return encoders(j)
        Next
        Return Nothing

    End Function


    ''' <summary>
    ''' Fetches the online product for the typed part number and copies its positions 2–6, 8, 10 and
    ''' 11 into the online fields. An empty position 1 marks newProduct, so the next save creates
    ''' the product rather than updating it.
    ''' </summary>
    Private Sub ReloadShopifyDetails()

        Try

            If dms.data("Part", 1) = "" Then Exit Sub

            'Get product details from shopify
            dms.CreateRecordOnly("ShopifyDetails")

            dms.data("ShopifyDetails", 1) = txtPartNo.Text

            dms.record("ShopifyDetails") = dms.CallProg("WIN.RETAIL.ONLINE.LOAD.PRODUCT.DETAILS.SHOPIFY", dms.record("ShopifyDetails"))

            If dms.data("ShopifyDetails", 1) = "" Then
                newProduct = True
            End If
            txtProductTitle.Text = dms.data("ShopifyDetails", 2)
            DmstxtmDescription.Text = dms.data("ShopifyDetails", 3)
            txtVendor.Text = dms.data("ShopifyDetails", 4)
            txtCategory.Text = dms.data("ShopifyDetails", 5)
            DmsLkpProductStatus.Text = dms.data("ShopifyDetails", 6)
            dmstxtImageUrl.Text = dms.data("ShopifyDetails", 8)
            DmsTxtPrice.Text = dms.data("ShopifyDetails", 10)

            ' The picture is loaded from the returned image URL, not from the server file path
            ' held in field 110.
            pbImage.Load(dmstxtImageUrl.Text)

            pbImage.SizeMode = PictureBoxSizeMode.StretchImage
            dmstxtProductTags.Text = dms.data("ShopifyDetails", 11)

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_ReloadShopifyDetails - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Clears the online fields and picture only when the Part record is empty; while a part is
    ''' loaded the call leaves them unchanged.
    ''' </summary>
    Private Sub ClearShopifyDetails()
        Try
            If dms.data("Part", 1) = "" Then
                txtProductTitle.Text = ""
                DmstxtmDescription.Text = ""
                txtVendor.Text = ""
                txtCategory.Text = ""
                dmstxtImageUrl.Text = ""
                DmsTxtPrice.Text = ""
                dmstxtProductTags.Text = ""
                DmsLkpProductStatus.Text = ""
                pbImage.Image = Nothing
                pbImage.Refresh()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_ClearShopifyDetails - Error: " & ex.Message)
        End Try
    End Sub


    Public Sub DmsShowDialog()
        ' Opens the form modally, so the caller waits until it closes.
        Me.ShowDialog()
    End Sub

#Region "s_frmViewPart_Load"
    Private Sub frmViewPart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Dealer-group lookups are scoped to the user's branch.
            txtDealerGroup.LookupItemName = "DEALER.GROUPS." & dmsuser.BranchNo

            ' The awning group shows only when the user's "Awnings" parameter is exactly "1".
            If dmsuser.Parameter("Awnings") = "1" Then
                grpAwning.Visible = True
            Else
                grpAwning.Visible = False
            End If

            ' Embeds the user-defined data form in its tab, so readPart and UpdatePart can
            ' exchange field 86 with it.
            frmUserDefined.MakeContained(tbUserDefined)
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_frmViewPart_Load - Error: " & ex.Message)
        End Try

    End Sub
#End Region

#Region "s_UpdatePart"

    Private Sub UpdatePart()
        Try
            ' Does nothing when no part is loaded, so the change handlers are harmless before a
            ' load.
            If dms.data("Part") = "" Then Exit Sub
            dms.data("Part", 93) = dmsuser.StaffNo
            dms.data("Part", 49) = dmsuser.BranchNo

            dms.data("Part", 86) = frmUserDefined.UserDefinedData
            ' Stamps the staff and branch numbers, writes through the server program and replaces
            ' the Part record with what it returns.
            dms.record("Part") = dms.CallProg("WIN.PARTS.WRITE.DETAIL", dms.record("Part"))

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_UpdatePart - Error: " & ex.Message)
        End Try

    End Sub

#End Region

    Private Sub txtFranchise_DmsChanged() Handles txtFranchise.DmsChanged
        Try
            ' The discount list depends on field 4, so it is rebuilt before the change is saved.
            txtDiscountCode.LookupItemName = "PARTS.DISCOUNT.CODES" & dms.data("Part", 4)
            UpdatePart()
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_txtFranchise_DmsChanged - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub tbGlobal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbGlobal.Click
    End Sub

    Private Sub txtDiscountCode_DmsChanged() Handles txtDiscountCode.DmsChanged
        ' Discount-code and retail edits are written at once rather than waiting for Save.
        UpdatePart()
    End Sub

    Private Sub txtRetail_DmsUpdated() Handles txtRetail.DmsUpdated
        UpdatePart()
    End Sub

#Region "TAB AUDIT - Including Item Movements"

    Private Sub rptAudit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rptAudit.Click
    End Sub
    Private Sub rptAudit_RowSelected(ByVal RowNo As Integer) Handles rptAudit.RowSelected
        Try
            ' Column 10 holds the movement type: "3" opens the invoice and "2" the goods-in
            ' document, both numbered from column 0; other types do nothing.
            Dim item = rptAudit.Item(RowNo, 10)
            Select Case item
                Case "3"
                    Dim dmso = New DmsObjects.Functions
                    dmso.GetDocument("INVOICE", rptAudit.Item(RowNo, 0), True, dmsuser.BranchNo)
                Case "2"
                    Dim dmso = New DmsObjects.Functions
                    dmso.GetDocument("GOODSIN", rptAudit.Item(RowNo, 0), True, dmsuser.BranchNo)
                    ' With the archive licence, the user may also view archived purchase invoices
                    ' listed under the file number in column 12.
                    If dms.hasLicence("DmsDocArchive") Then
                        Dim FileNo = rptAudit.Item(RowNo, 12)
                        If DmsMsgbox("view purchase invoice?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim archiveFiles As New DmsNewFileLibrary()
                            archiveFiles.FileContext = DmsNewFileLibrary.NavigatorFile.POInvoice
                            archiveFiles.refershList(FileNo)
                            Dim pdfArgs As New DevExpress.XtraEditors.XtraDialogArgs(Nothing, archiveFiles, "Archive Documents", {DialogResult.OK})
                            AddHandler pdfArgs.Showing, AddressOf OnShowing ' Hide OK Button
                            DevExpress.XtraEditors.XtraDialog.Show(pdfArgs)
                        End If
                    End If
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_rptAudit_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub OnShowing(sender As Object, e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        ' Hides the OK button on the archive dialog opened above.
        e.Buttons(DialogResult.OK).Visible = False
    End Sub


#End Region

#Region "butn_Update - Update part supercesion"


    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' Current edits are written and reloaded before the supercession form opens, so it
            ' receives the current part number.
            UpdatePart()
            readPart()

            Dim frmSupercede As New frmPartsSupercede(dms.data("PartNo"))

            If frmSupercede.ShowDialog = DialogResult.OK Then
                ' After a confirmed supercession the part is read again so the form shows the
                ' server's changes before stock is updated.
                readPart()
                ClearShopifyDetails()
                updateSupercededStock()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

#Region "LINKS/Images - File Upload"

    Private Sub btnUploadFile_Click(sender As Object, e As EventArgs) Handles btnUploadFile.Click
        Try
            Dim frmUploadFile As New frmUploadFile
            If frmUploadFile.ShowDialog() = DialogResult.OK Then
                'Insert Document Reference
                Dim Link = dms.Dcount("Part", 72) + 1
                dms.data("Part", 72, Link) = frmUploadFile.FileName
                dms.data("Part", 73, Link) = frmUploadFile.Description
                dms.data("Part", 74, Link) = 1 'Internal Client File
                ' The link lives only in the in-memory Part record until UpdatePart or Save writes
                ' it.
                PopulateLinks()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnUploadFile_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateLinks()
        Try

            ' Shows description (field 73) and file name (field 72) side by side, each with width
            ' "100".
            rptLinks.PopulateToDynArray(dms.record("Part"), New Integer() {73, 72}, New String() {"Description", "Filename"}, New String() {"100", "100"})

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_PopulateLinks - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub rptLinks_RowSelected(RowNo As Integer) Handles rptLinks.RowSelected
        Try
            ' Grid rows start at 0 and list positions at 1, hence RowNo + 1; type 1 is opened from
            ' the server files folder, any other type as a linked path.
            If dms.data("Part", 74, RowNo + 1) = "1" Then
                Dim Loc As String = IO.Path.Combine(FolderHelper.ServerRootFolder, "files\" & dms.data("Part", 72, RowNo + 1))
                EvlaTo.ExternalFiles.ViewServerFile(Loc)
            Else
                EvlaTo.ExternalFiles.ViewLinkedFile(dms.data("Part", 72, RowNo + 1))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_rptLinks_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddExternalLink_Click(sender As Object, e As EventArgs) Handles btnAddExternalLink.Click
        Try
            Dim frmCreateLink As New frmCreateLink
            If frmCreateLink.ShowDialog() = DialogResult.OK Then
                Dim Link = dms.Dcount("Part", 72) + 1
                dms.data("Part", 72, Link) = frmCreateLink.Link
                dms.data("Part", 73, Link) = frmCreateLink.Description
                ' Type 2 marks an external link, which rptLinks_RowSelected opens as given rather
                ' than under the server files folder.
                dms.data("Part", 74, Link) = 2 ' Linked File
                PopulateLinks()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnAddExternalLink_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub DmsLookup5_DmsChanged() Handles DmsLookup5.DmsChanged

    End Sub

    Private Sub grpAwning_Enter(sender As Object, e As EventArgs) Handles grpAwning.Enter

    End Sub
End Class
