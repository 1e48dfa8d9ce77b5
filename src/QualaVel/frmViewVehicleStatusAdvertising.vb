' Shows and edits advertising data for one stock number, held in the shared dms record "vehicle".
' Load switches on licensed controls, stages some fields into "tmp" and calls populateData.
' populateData fills the labels, ownership options and report list, then starts loading photos.
' Edits change "vehicle" locally. Saving calls updateVehicle to send the whole record to the
' server, then returnVehicle to reload it, then redraws the screen.
Imports TalvoTia
Imports DorleVo
Imports System.IO
Imports Navigator.Core.Common.Helpers

Partial Public Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

    Public Sub New(stock As String, ByRef dmss As clsDmsData)
        dms = dmss
        stockNo = stock
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("tmp")
    End Sub

    ''' <summary>
    ''' Set while the slider is cleared, so the index-change handler does not start loading images
    ''' in the middle of the clear.
    ''' </summary>
    Private _imagesPopulating As Boolean = False

    ''' <summary>
    ''' Loads photos named "&lt;stock&gt;_&lt;n&gt;.jpg" from the server images folder into the
    ''' slider. With 0 it tries indexes 0 and 1; with any other value it tries only that index. For
    ''' stock "1234.5" and ImageNo 2 it reads "1234_2.jpg". Reading and decoding run synchronously
    ''' on the caller's thread.
    ''' </summary>
    Public Sub PopulateImagesAsync(Optional ByVal ImageNo As Integer = 0)
        Dim loopstart As Integer = 0
        Dim loopEnd As Integer = 1

        If (ImageNo <> 0) Then
            loopstart = ImageNo
            loopEnd = ImageNo
        End If

        For i As Integer = loopstart To loopEnd
            Dim s = $"{stockNo.Split(".")(0)}_{i}.jpg"
            Using memoryStream As New MemoryStream
                Dim readFileBuffer As Byte() = Nothing
                ' A failed read is swallowed and leaves the buffer Nothing, which ends the loop;
                ' an empty file only skips that index.
                Try
                    readFileBuffer = dms.ReadFile(Path.Combine(FolderHelper.ServerImagesDirectory, s))
                Catch
                End Try

                If (IsNothing(readFileBuffer)) Then
                    Exit For
                End If

                If (readFileBuffer.Length = 0) Then Continue For
                memoryStream.Write(readFileBuffer, 0, readFileBuffer.GetLongLength(0))
                ' The write leaves the position at the end; the bitmap reads from the start.
                memoryStream.Position = 0
                ' The copy gives a bitmap that does not depend on the stream, which is disposed at
                ' the end of this iteration.
                Dim bmp As Bitmap
                Using loadedBmp As New Bitmap(memoryStream)
                    bmp = New Bitmap(loadedBmp)
                End Using
                ' Off the UI thread the add is marshalled to it, and Continue For skips the direct
                ' add below so the image is not added twice.
                If ImageSlider1.InvokeRequired Then
                    ImageSlider1.Invoke(Sub() AddImageToSlider(bmp))
                    Continue For
                End If

                ImageSlider1.Images.Add(bmp)
            End Using
        Next
    End Sub

    Private Sub AddImageToSlider(sl As Bitmap)
        ImageSlider1.Images.Add(sl)
    End Sub
    ''' <summary>
    ''' Each licence check only switches its controls on; nothing here switches them off. Staging
    ''' runs before populateData.
    ''' </summary>
    Private Sub frmViewVehicleStatusAdvertising_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DmsTextBox3.WordWrap = True

        If dms.hasLicence("MODIX") Then
            tbModix.PageEnabled = True
            tbModix.PageVisible = True
            PopulateModix()
        End If

        If dms.hasLicence("AUTOTRADER") Then
            btnATGenerateDescription.Visible = True
            btnATGenerateDescription.Enabled = True
        End If

        Call populateData()
    End Sub
    ''' <summary>
    ''' Refreshes the screen from the "vehicle" record. Every step sits in one Try, so the first
    ''' failure silently skips the rest, including the image reload.
    ''' </summary>
    Function populateData() As Task
        If dms.hasLicence("AUTOTRADER") Then
            GroupControl1.Visible = True
            DmsCheckBoxModified1.enabled = True
            DmsCheckBoxModified2.enabled = True
            DmsCheckBoxModified3.enabled = True
            DmsButton4.Enabled = True
            DmsButton1.Enabled = True

        End If


        If dms.hasLicence("MOTOM") Then
            DmsCheckBoxModified8.enabled = True
            DmsCheckBoxModified8.Visible = True
            XtraTabPage8.PageEnabled = True
            XtraTabPage8.PageVisible = True
        End If


        Try
            makeLb.Text = dms.Data("vehicle", 231, 8)
            modellb.Text = dms.Data("vehicle", 231, 9)
            speclb.Text = dms.Data("vehicle", 231, 10)
            longSpeclb.Text = dms.Data("vehicle", 231, 11)
            DmsLabel3.Text = "£" + dms.datamr2("vehicle", 30)
            DmsLabel5.Text = dms.Data("vehicle", 49) + " Miles"


            ' The ownership options are rebuilt from the values of attribute 237 only when its
            ' first entry is non-empty; otherwise the existing items stay.
            If dms.Data("vehicle", 237, 0) <> "" Then
                RgVehicleOwnership.Properties.Items.Clear()
                For i As Integer = 1 To dms.Dcount("vehicle", 237)
                    Dim radioGroupItem As New DevExpress.XtraEditors.Controls.RadioGroupItem
                    radioGroupItem.Description = dms.Data("vehicle", 237, i)
                    RgVehicleOwnership.Properties.Items.Add(radioGroupItem)
                Next
            End If

            ' Setting SelectedIndex raises RgVehicleOwnership_SelectedIndexChanged, which writes
            ' the index back to 231/35. A stored value that cannot be applied is ignored by the
            ' inner Try.
            If dms.Data("vehicle", 231, 35) <> "" Then
                Try
                    RgVehicleOwnership.SelectedIndex = dms.Data("vehicle", 231, 35)
                Catch ex As Exception

                End Try
            Else
                RgVehicleOwnership.SelectedIndex = 0
            End If
            If dms.Data("vehicle", 231, 33) <> "" Then

                DmsLabel6.Text = dms.Data("vehicle", 231, 33)
            Else
                DmsLabel6.Text() = ""
            End If

            If dms.Data("vehicle", 231, 42) <> "" Then

                DmsLabel4.Text = dms.Data("vehicle", 231, 42)
            Else
                DmsLabel4.Text() = ""
            End If

            ' Report names (attribute 233) and their routines (attribute 234) are paired by
            ' position, so combo index 0 maps to value 1 of each. A change of SelectedIndex raises
            ' the handler that loads that report.
            DmsComboBox1.Items.Clear()
            For i As Integer = 1 To dms.Dcount("vehicle", 233)
                DmsComboBox1.Items.Add(dms.Data("vehicle", 233, i))
            Next

            DmsComboBox1.SelectedIndex = 0

            _imagesPopulating = True
            Try
                ImageSlider1.Images.Clear()
            Finally
                _imagesPopulating = False
            End Try
            ' Passing 0 loads the first two photos; later ones are fetched one at a time as the
            ' user moves through the slider.
            PopulateImagesAsync(0)
        Catch ex As Exception

        End Try


    End Function


    ''' <summary>
    ''' Copies attributes 244–255 to tmp 1–12 and 258 to tmp 13. UpdateModix applies the reverse
    ''' mapping, so the two lists must change together.
    ''' </summary>
    Sub PopulateModix()
        dms.Data("tmp", 1) = dms.Data("vehicle", 244)
        dms.Data("tmp", 2) = dms.Data("vehicle", 245)
        dms.Data("tmp", 3) = dms.Data("vehicle", 246)
        dms.Data("tmp", 4) = dms.Data("vehicle", 247)
        dms.Data("tmp", 5) = dms.Data("vehicle", 248)
        dms.Data("tmp", 6) = dms.Data("vehicle", 249)
        dms.Data("tmp", 7) = dms.Data("vehicle", 250)
        dms.Data("tmp", 8) = dms.Data("vehicle", 251)
        dms.Data("tmp", 9) = dms.Data("vehicle", 252)
        dms.Data("tmp", 10) = dms.Data("vehicle", 253)
        dms.Data("tmp", 11) = dms.Data("vehicle", 254)
        dms.Data("tmp", 12) = dms.Data("vehicle", 255)
        dms.Data("tmp", 13) = dms.Data("vehicle", 258)
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs)
        Try
            updateVehicle("0")
            returnVehicle()
            populateData()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds "vehicleup" with the stock number in attribute 1, followed by the whole vehicle
    ''' record, so vehicle attribute n lands at n+1 (vehicle 30 becomes vehicleup 31). Attributes
    ''' 210 and 231 are then overwritten with the staff number and the patch flag. Deleting first
    ''' clears anything left from a previous call. The reply goes to "resp" and is not read here.
    ''' </summary>
    Private Sub updateVehicle(patch As String)

        dms.CreateRecordOnly("resp")
        dms.DeleteRecordOnly("vehicleup") 'delete the old record part
        dms.CreateRecordOnly("vehicleup")  ' create new record
        dms.Data("vehicleup", 1) = stockNo
        dms.record("vehicleup").StringVal = dms.record("vehicleup").StringVal + clsDmsData.AM + dms.record("vehicle").StringVal
        dms.Data("vehicleup", 210) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.Data("vehicleup", 231) = patch
        dms.record("resp") = dms.CallProg("WIN.VEHICLE.UPDATE", dms.record("vehicleup"))
    End Sub
    ''' <summary>
    ''' Replaces the local vehicle record with the server's copy, discarding any unsaved local
    ''' edits.
    ''' </summary>
    Private Sub returnVehicle()
        dms.CreateRecordOnly("param")
        dms.Data("param", 1) = stockNo
        dms.record("vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.Record("param"))
    End Sub
    ''' <summary>
    ''' Writes the staged values back, saves with an empty patch flag, reloads, then re-stages from
    ''' the reloaded record.
    ''' </summary>
    Private Sub UpdateModix()
        dms.Data("vehicle", 244) = dms.Data("tmp", 1)
        dms.Data("vehicle", 245) = dms.Data("tmp", 2)
        dms.Data("vehicle", 246) = dms.Data("tmp", 3)
        dms.Data("vehicle", 247) = dms.Data("tmp", 4)
        dms.Data("vehicle", 248) = dms.Data("tmp", 5)
        dms.Data("vehicle", 249) = dms.Data("tmp", 6)
        dms.Data("vehicle", 250) = dms.Data("tmp", 7)
        dms.Data("vehicle", 251) = dms.Data("tmp", 8)
        dms.Data("vehicle", 252) = dms.Data("tmp", 9)
        dms.Data("vehicle", 253) = dms.Data("tmp", 10)
        dms.Data("vehicle", 254) = dms.Data("tmp", 11)
        dms.Data("vehicle", 255) = dms.Data("tmp", 12)
        dms.Data("vehicle", 258) = dms.Data("tmp", 13)
        updateVehicle("")
        returnVehicle()
        PopulateModix()
    End Sub
    Private Sub DmsComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DmsComboBox1.SelectedIndexChanged
        Call populateReport(dms.Data("vehicle", 234, DmsComboBox1.SelectedIndex + 1))
    End Sub

    ''' <summary>
    ''' Keeps 231/35 in step with the chosen option; it reaches the server only when updateVehicle
    ''' next sends the record.
    ''' </summary>
    Private Sub RgVehicleOwnership_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RgVehicleOwnership.SelectedIndexChanged
        Try
            dms.Data("vehicle", 231, 35) = RgVehicleOwnership.SelectedIndex
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the features report reacts. The row's first column is sent as a feature change for this
    ''' stock, then the report is reloaded to show the result.
    ''' </summary>
    Private Sub advertisingResport_RowSelected2(rowNo As Integer) Handles advertisingResport.RowSelected2
        Try
            If dms.Data("vehicle", 233, DmsComboBox1.SelectedIndex + 1) = "FEATURES REPORT" Then
                dms.CreateRecordOnly("param")
                dms.CreateRecordOnly("resp") 'create response record
                Dim value As String
                value = advertisingResport.Item(rowNo, 0)
                dms.Data("param", 1) = stockNo
                dms.Data("param", 2) = value
                dms.record("resp") = dms.CallProg("WIN.VEHICLE.ADVERT.FEATURES.CHANGE", dms.record("param"))
                Call populateReport(dms.Data("vehicle", 234, DmsComboBox1.SelectedIndex + 1))  'populate report
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The page address is built from the identifier in 231/1; failures are only written to
    ''' diagnostics.
    ''' </summary>
    Private Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            dms.DisplayWebBrowser($"https://www.autotrader.co.uk/car-details/{dms.Data("Vehicle", 231, 1)}")


        Catch ex As Exception
            WriteDiagnostics($"FrmAutoTraderStockManagement.vb_ViewAdvertOnline() - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Saves with patch flag "1" and requests features data for this stock. It then reloads and
    ''' redraws, so the screen shows the server's result. Errors are shown to the user.
    ''' </summary>
    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            updateVehicle("1")
            dms.Data("param", 1) = stockNo
            dms.record("resp") = dms.CallProg("GET.FEATURES.DATA", dms.record("param"))
            returnVehicle()
            populateData()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The loaded advert record is handed, with the stock number, to a separate form that is shown
    ''' without blocking this one.
    ''' </summary>
    Private Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click
        Try
            dms.Data("param", 1) = stockNo
            dms.Record("at") = dms.CallProg("WIN.VEHICLE.AUTOTRADER.ADVERT.LOAD", dms.Record("param"))


            Dim frm As New FrmAutoTraderBaseVehicleData(dms.Record("at"), stockNo)
            frm.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DmsButton3_Click_1(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Try
            Dim frmCreateAvdvertisingVideo = New frmVehicleStatusAdvertisingVideo(dms.data("vehicle", 184))
            frmCreateAvdvertisingVideo.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only warns; the text is left as entered.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        If dms.hasLicence("AUTOTRADER") Then

            If DmsTextBox1.Text.Length > 30 Then
                clsDmsData.DmsMsgbox("Autotrader Attention Grabber is a maximum of 30 characters")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saving before the modal taxonomy form lets it work on current values, and reloading
    ''' afterwards picks up what it changed on the server.
    ''' </summary>
    Private Sub DmsButton5_Click(sender As Object, e As EventArgs) Handles DmsButton5.Click
        updateVehicle("1")
        Dim frm As New frmAutoTradeTaxonomy(stockNo)
        frm.ShowDialog()
        returnVehicle()
        populateData()
    End Sub


    Private Function ChangeValue(subjext, body) As String
        Return dms.InputBox(subjext, body)
    End Function
    ''' <summary>
    ''' An empty answer keeps the old make. The new value is set only locally and is sent with the
    ''' next update.
    ''' </summary>
    Private Sub makeLb_Click(sender As Object, e As EventArgs) Handles makeLb.Click
        Dim value As String

        value = ChangeValue("New Make", "Enter Value")
        If value <> "" Then
            dms.Data("vehicle", 231, 8) = value
        End If

        Call populateData()
    End Sub

    Private Sub longSpeclb_Click(sender As Object, e As EventArgs) Handles longSpeclb.Click
        Dim value As String
        value = ChangeValue("New Spec", "Enter Value")
        If value <> "" Then
            dms.Data("vehicle", 231, 11) = value
        End If

        Call populateData()
    End Sub

    Private Sub DmsButton6_Click(sender As Object, e As EventArgs)
        Dim frm As New ReactForm(dms, stockNo)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Staged fields are saved and reloaded before the equipment editor opens with the same data
    ''' object.
    ''' </summary>
    Private Sub btnEditEquipment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditEquipment.Click
        UpdateModix()
        Using efr As New frmEditEquipment(stockNo, dms)
            efr.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnSaveModix_Click(sender As Object, e As EventArgs) Handles btnSaveModix.Click
        UpdateModix()
    End Sub

    ''' <summary>
    ''' Images.Count is the next index to fetch. After photos 0 and 1 load, the count is 2, so
    ''' moving the slider fetches photo 2. With no photos the count is 0, which restarts the initial
    ''' two-photo range.
    ''' </summary>
    Private Sub ImageSlider1_CurrentImageIndexChanged(sender As Object, e As DevExpress.XtraEditors.Controls.ImageSliderCurrentImageIndexChangedEventArgs) Handles ImageSlider1.CurrentImageIndexChanged
        If _imagesPopulating Then Return
        Call PopulateImagesAsync(ImageSlider1.Images.Count)
    End Sub

    ''' <summary>
    ''' Requires 231/34 to be set first. The reply reuses "ATDesc": attribute 1 is "1" on success
    ''' and attribute 2 holds the text, which is copied to vehicle 189 locally. Otherwise attribute
    ''' 2 carries the error.
    ''' </summary>
    Private Sub btnATGenerateDescription_Click(sender As Object, e As EventArgs) Handles btnATGenerateDescription.Click
        If dms.Data("vehicle", 231, 34) = "" Then
            MsgBox("PLEASE CREATE AN ADVERT ON AUTOTRADER BEFORE GENERATING A DESCRIPTION!", MsgBoxStyle.Exclamation, "")
            Return
        End If

        dms.CreateRecordOnly("ATDesc")
        dms.Data("ATDesc", 1) = stockNo
        dms.Data("ATDesc", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.record("ATDesc") = dms.CallProg("WIN.AUTOTRADER.CODRIVER.GENERATE.DESCRIPTION", dms.record("ATDesc"))

        If dms.Data("ATDesc", 1, 0, 0) = "1" Then
            dms.Data("vehicle", 189) = dms.Data("ATDesc", 2, 0, 0)
        Else
            MsgBox("ERROR GENERATING DESCRIPTION FROM AUTOTRADER! ERROR MESSAGE: " & dms.Data("ATDesc", 2, 0, 0), MsgBoxStyle.Exclamation, "")
        End If

    End Sub

    ''' <summary>
    ''' As an Async Sub, callers do not wait for it and any failure is swallowed. The report control
    ''' fetches rows for the named routine with the stock number as its parameter.
    ''' </summary>
    Private Async Sub populateReport(reportRoutine As String)
        Try
            dms.CreateRecordOnly("param")
            dms.Data("param", 1) = stockNo
            Await advertisingResport.PopulateCallAsync(reportRoutine, dms.Record("param"), False)
        Catch ex As Exception

        End Try
    End Sub

End Class
