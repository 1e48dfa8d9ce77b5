Imports DorleVo
Imports Xunit

' Rules under DorleVo's jobs: client-side conversions, record access by position, lock waits.
<Collection("DmsServer")>
Public Class DorleVoRulesTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub ConvertsMoneyDatesAndTimesOnTheClient()
        Dim dms As New clsDmsData
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Equal("0.00", dms.Oconv("", "MR2"))
            Assert.Equal("0.05", dms.Oconv("5", "MR2"))
            Assert.Equal("-123.45", dms.Oconv("-12345", "MR2"))
            Assert.Equal("32", dms.Iconv("01/02/1968", "D"))
            Assert.Equal("52200", dms.Iconv("14.30", "MT"))
            Assert.Equal("34200", dms.Iconv("930", "MT"))
            Assert.Equal("", dms.Iconv("25:00", "MT"))
            Assert.Equal("31/12/68", dms.DateOConv("366"))
            Assert.Empty(answers.Calls)
            Assert.Equal("", dms.Oconv("20514", "D4/"))
            Assert.Equal({"WIN.OCONV"}, answers.Calls.Select(Function(c) c.Key))
            Assert.Equal("D4/þ20514", answers.Calls(0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ReadsAndChangesRecordsByPosition()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("rec")
        dms.record("rec").StringVal = "AýBüCþ2þ"
        dms.data("rec", 1, -1) = "D"
        dms.data("rec", -1) = "E"
        dms.datamr2("rec", 2) = "1.5"
        Assert.Equal("AýBüCýDþ150þþE", dms.record("rec").StringVal)
        Assert.Equal(3, dms.Dcount("rec", 1))
        Assert.Equal(2, dms.Dcount("rec", 1, 2))
        Assert.Equal("C", dms.data("rec", 1, 2, 2))
        Assert.Equal("1.50", dms.datamr2("rec", 2))
        Assert.Equal(3, dms.locate("rec", "D", 1))
        Assert.Equal(0, dms.locate("rec", "Z", 1))
        Assert.Equal(0L, dms.datanumeric("rec", 4))
        Assert.Equal("", dms.dataDate("rec", 1))
        Assert.Equal("", dms.data("none", 1))
    End Sub

    <Fact>
    Public Sub WaitsForAnItemLockedByAnotherMachine()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("lock")
        dms.data("lock", 1) = "STOCK"
        dms.data("lock", 2) = "100.1"
        dms.data("lock", 3) = "1"
        dms.data("lock", 4) = "OTHER-PC"
        Assert.Equal("", dms.CallProg("WIN.READ.ITEM", dms.record("lock")).StringVal)
        Dim release = Task.Delay(1500).ContinueWith(Sub(t) Call New clsDmsData().CallProg("WIN.RELEASE.RECORD", New PrideRel.DynamicArray With {.StringVal = "STOCKþ100.1þOTHER-PC"}))
        Dim watch = Stopwatch.StartNew()
        dms.createrecord("Stock", "STOCK", "100.1", clsDmsData.ReadAction.ReadLockRecord)
        Assert.True(release.IsCompleted)
        Assert.InRange(watch.ElapsedMilliseconds, 1400, 6000)
    End Sub
    ' A date picked with a time of day (the tablet picker's afternoon default) is stored as that
    ' day's number and shows as that day.
    <Fact>
    Public Sub StoresADatePickedWithATimeAsItsDay()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Job")
        Using picker As New DmsDateEditTablet With {.RecordName = "Job", .Amc = 4}
            picker.DmsDataControl = dms
            picker.QmData = New Date(2026, 12, 17, 15, 30, 0).ToString()
            Assert.Equal("21536", dms.data("Job", 4))
            Assert.Equal("17/12/2026", picker.QmData)
        End Using
    End Sub

    ' The month's first and last days as internal (Pick) day numbers, as the FGA log purge
    ' defaults its Date From box, turn back into those days.
    <Fact>
    Public Sub GivesTheMonthsFirstAndLastDayAsDayNumbers()
        Assert.Equal(clsDmsData.FirstOfMonth, clsDmsData.DateFromPick(clsDmsData.FirstOfMonthInternal))
        Assert.Equal(clsDmsData.LastOfMonth, clsDmsData.DateFromPick(clsDmsData.LastOfMonthInternal))
    End Sub
    ' A workstation whose setup saved an invoice printer and no receipt printer prints receipts on
    ' the invoice printer.
    <Fact>
    Public Sub PrintsReceiptsOnTheInvoicePrinterWhenNoReceiptPrinterIsSet()
        Dim before As New PersistentSettings
        Try
            Dim setup As New PersistentSettings
            setup.Settings.InvoicePrinter = "Counter Invoice"
            setup.Settings.ReceiptPrinter = ""
            setup.saveSettings()
            Dim print As New EvlaTo.DmsRawPrint
            print.SelectReceiptPrinter()
            Assert.Equal("Counter Invoice", GetType(EvlaTo.DmsRawPrint).GetField("szPrinterName", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(print))
        Finally
            before.saveSettings()
        End Try
    End Sub
    ' A message box opened system-modal offers OK, and OK answers it.
    <Fact>
    Public Sub AnswersASystemModalMessageWithOk()
        Using dialogs = ModalDialogs.Handle(Sub(f)
                                                Dim ok = f.Controls.Find("DmsButton1", True)(0)
                                                If ok.Visible Then CType(ok, Windows.Forms.Button).PerformClick() Else f.Close()
                                            End Sub)
            Assert.Equal(MsgBoxResult.Ok, clsDmsData.DmsMsgbox("Stock updated", MsgBoxStyle.SystemModal, "Stock"))
        End Using
    End Sub

    ' A picture whose upload fails (no upload server is reached here) gives the user the error and
    ' no link to a picture that isn't there, from the email image picker and the HTML email
    ' editor's.
    <Fact>
    Public Sub GivesNoLinkToAPictureWhoseUploadFails()
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png"), errors = 0
        Using b As New Drawing.Bitmap(4, 4) : b.Save(png, Drawing.Imaging.ImageFormat.Png) : End Using
        Using dialogs = ModalDialogs.Handle(Sub(f)
                                                If TypeOf f Is frmDmsMessageBox Then errors += 1
                                                If f.Text <> "Open" Then f.Close() : Return
                                                f.Controls.OfType(Of Windows.Forms.ComboBox)().First(Function(c) c.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown).Text = png
                                                f.Controls.OfType(Of Windows.Forms.Button)().First(Function(b) b.Text = "Open").PerformClick()
                                            End Sub)
            Assert.Equal("", New EmailImages().AddImage(True))
            Assert.Equal("", New UploadFile().AddImage(True))
            Assert.Equal(2, errors)
        End Using
        IO.File.Delete(png)
    End Sub
End Class
