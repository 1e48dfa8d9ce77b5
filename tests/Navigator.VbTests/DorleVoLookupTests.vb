Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' DorleVo: picking from a lookup and typing into a text box, both bound to a record
' through the form's clsDmsData; the lookup's entries come from WIN.GET.LOOKUP (answered here).
<Collection("DmsServer")>
Public Class DorleVoLookupTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub PicksALookupEntryAndTypesIntoARecord()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Enquiry")
        dms.data("Enquiry", 1) = "Mr Smith"
        dms.data("Enquiry", 2) = "4"
        Using form As New Form,
              source As New DMSLookup With {.Name = "lkpSource", .DmsRecordName = "Enquiry", .Amc = 2, .LookupItemName = "ENQUIRY.SOURCE", .LookupAmc = "1"},
              customer As New DmsTextBox With {.Name = "txtCustomer", .RecordName = "Enquiry", .Amc = 1, .Top = 40}
            form.Controls.AddRange({source, customer})
            form.Show()
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.GET.LOOKUP", "Walk inýPhoneý*OldýWebsite"}})
                source.DmsDataControl = dms
                customer.DmsDataControl = dms
                Assert.Equal("PROFILE.TABLESþENQUIRY.SOURCEþ1", answers.Calls.First(Function(c) c.Key = "WIN.GET.LOOKUP").Value.TrimEnd("þ"c))
            End Using
            Assert.Equal("Website", source.SelectedItem)
            Assert.Equal("Mr Smith", customer.Text)

            Dim edit = CType(source.Controls.Find("txtLookup", True)(0), DevExpress.XtraEditors.LookUpEdit)
            edit.ItemIndex = 1
            Assert.Equal("2", dms.data("Enquiry", 2))
            customer.Text = "Mrs Jones"
            customer.Focus()
            source.Focus()
            Assert.Equal("Mrs Jones", dms.data("Enquiry", 1))
        End Using
    End Sub
    ' Clearing a text box bound to a record, and leaving it, blanks its field.
    <Fact>
    Public Sub ClearsTheFieldOfATextBoxEmptiedByTheUser()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Vehicle")
        dms.data("Vehicle", 1) = "AB12 CDE"
        Using form As New Form,
              reg As New DmsXtraTextEdit With {.Name = "txtReg", .RecordName = "Vehicle", .Amc = 1},
              other As New TextBox With {.Top = 40}
            form.Controls.AddRange({reg, other})
            form.Show()
            reg.DmsDataControl = dms
            Assert.Equal("AB12 CDE", reg.QmData)
            reg.Focus()
            reg.Text = ""
            other.Focus()
            Assert.Equal("", dms.data("Vehicle", 1))
        End Using
    End Sub
    ' A nominal code refused on a tablet memo box leaves the record's other boxes showing later
    ' changes.
    <Fact>
    Public Sub KeepsShowingChangesAfterANominalCodeIsRefused()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Posting")
        Using form As New Form,
              nominal As New DmsTextBoxMultilineTablet With {.Name = "txtNominal", .RecordName = "Posting", .Amc = 1, .Type = DmsTextBoxMultilineTablet.DataType.NominalCode},
              reference As New DmsXtraTextEdit With {.Name = "txtReference", .RecordName = "Posting", .Amc = 2, .Top = 60},
              dialogs = ModalDialogs.Handle(Sub(f) f.Close())
            form.Controls.AddRange({nominal, reference})
            form.Show()
            nominal.DmsDataControl = dms
            reference.DmsDataControl = dms
            nominal.Text = "1.0"
            Assert.Single(dialogs.Seen)
            dms.data("Posting", 2) = "INV1"
            Assert.Equal("INV1", reference.Text)
        End Using
    End Sub
    ' An account number typed short is padded ("12" -> "0012"), stored in the bound field and shown
    ' with the name from the ledger record (SALES.LEDGER, keyed company & account).
    <Fact>
    Public Sub PicksAnAccountByItsNumber()
        Dim dms As New clsDmsData
        dms.createrecord("sl", "SALES.LEDGER", Extensions.Global.DmsUser.CompanyNo & "0012", clsDmsData.ReadAction.ReadRecord)
        dms.data("sl", 1) = "SMITH MOTORS"
        dms.WriteRecord("sl")
        dms.CreateRecordOnly("Invoice")
        Using form As New Form, account As New DmsAccountList With {.Name = "accCustomer", .Type = DmsAccountList.AccountType.SalesLedger, .RecordName = "Invoice", .Amc = 3}
            form.Controls.Add(account)
            form.Show()
            account.DmsDataControl = dms
            Dim selected = 0
            AddHandler account.AccountSelected, Sub() selected += 1
            account.AssignText("12")
            account.ButtonSearch()
            Assert.Equal("0012", dms.data("Invoice", 3))
            Assert.Equal("0012-SMITH MOTORS", account.Controls.Find("TextBox1", True)(0).Text)
            Assert.Equal(1, selected)
        End Using
    End Sub
    ' Chosen staff are given by their numbers in the staff list (PROFILE.TABLES 6), however the
    ' list of those still to choose has shrunk: BOB, then CAT, then All Staff give 2, 3 and 1.
    <Fact>
    Public Sub ChoosesStaffByTheirNumbers()
        TestItems.Put("PROFILE.TABLES", "6", "ANNýBOBýCAT")
        Try
            Using chooser As New ChooseStaff
                chooser.Show()
                Dim staff = CType(chooser.Controls.Find("txtStaff", True)(0), DevExpress.XtraEditors.ListBoxControl)
                Dim add = CType(chooser.Controls.Find("btnAdd", True)(0), Button)
                staff.SelectedIndex = 1
                add.PerformClick()
                Assert.Equal("2", chooser.StaffList)
                staff.SelectedIndex = 1
                add.PerformClick()
                Assert.Equal("2ý3", chooser.StaffList)
                CType(chooser.Controls.Find("btnAll", True)(0), Button).PerformClick()
                Assert.Equal("2ý3ý1", chooser.StaffList)
                Assert.Equal(0, staff.Items.Count)
            End Using
        Finally
            TestItems.Put("PROFILE.TABLES", "6", "")
        End Try
    End Sub
    ' Closing a lookup table's editor keeps an entry that another user added while it was open.
    <Fact>
    Public Sub KeepsAnEntryAddedElsewhereWhileTheListIsEdited()
        TestItems.Put("PROFILE.TABLES", "CLOSE.TYPES", "SOLD")
        Try
            Using dialogs = ModalDialogs.Handle(Sub(f)
                                                    TestItems.Put("PROFILE.TABLES", "CLOSE.TYPES", "SOLDýLOST")
                                                    CType(f.Controls.Find("btnClose", True)(0), Button).PerformClick()
                                                End Sub)
                Call New clsDmsData().EditProfileTable("CLOSE.TYPES", "Close types")
            End Using
            Dim dms As New clsDmsData
            dms.createrecord("List", "PROFILE.TABLES", "CLOSE.TYPES", clsDmsData.ReadAction.ReadRecord)
            Assert.Equal("SOLDýLOST", dms.data("List", 1))
        Finally
            TestItems.Put("PROFILE.TABLES", "CLOSE.TYPES", "")
        End Try
    End Sub
    ' A mobile number typed into a tablet box is saved though the number check service can't be
    ' reached (WIN.MOBILE.VALIDATE lets the check run; the service's address has nothing behind it).
    <Fact>
    Public Sub SavesAMobileNumberWhenItsCheckCannotBeMade()
        Dim saved = Extensions.Global.DmsUser.Licence
        Dim settingName = "DorleVo_uk_co_data8_webservices_mobilevalidation_MobileValidation"
        Dim url = TestSettings.Of("DorleVo")(settingName)
        NavigatorMainWindowTests.LogInStaff7()
        Extensions.Global.DmsUser.Licence = "MobileValidation"
        TestSettings.Of("DorleVo")(settingName) = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/mobilevalidation.asmx"
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Customer")
        Try
            Using form As New Form,
                  mobile As New DmsTextBoxTablet With {.Name = "txtMobile", .RecordName = "Customer", .Amc = 1, .Type = DmsTextBoxTablet.DataType.MobileNumber},
                  answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.MOBILE.VALIDATE", "0þ1"}})
                form.Controls.Add(mobile)
                form.Show()
                mobile.DmsDataControl = dms
                mobile.Text = "07700 900123"
                Assert.Equal("07700900123", dms.data("Customer", 1))
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            TestSettings.Of("DorleVo")(settingName) = url
        End Try
    End Sub

    ' A nominal code of three parts (branch.department.type, no code) is refused with a message,
    ' and the record's other boxes go on showing later changes.
    <Fact>
    Public Sub RefusesANominalCodeWithoutItsCodePart()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Posting")
        Using form As New Form,
              nominal As New DmsTextBox With {.Name = "txtNominal", .RecordName = "Posting", .Amc = 1, .Type = DmsTextBox.DataType.NominalCode},
              reference As New DmsXtraTextEdit With {.Name = "txtReference", .RecordName = "Posting", .Amc = 2, .Top = 60},
              dialogs = ModalDialogs.Handle(Sub(f) f.Close())
            form.Controls.AddRange({nominal, reference})
            form.Show()
            nominal.DmsDataControl = dms
            reference.DmsDataControl = dms
            nominal.Text = "0.0.200"
            Assert.Single(dialogs.Seen)
            dms.data("Posting", 2) = "INV1"
            Assert.Equal("INV1", reference.Text)
        End Using
    End Sub

    ' The same on a tablet memo box.
    <Fact>
    Public Sub RefusesANominalCodeWithoutItsCodePartOnATablet()
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Posting")
        Using form As New Form,
              nominal As New DmsTextBoxMultilineTablet With {.Name = "txtNominal", .RecordName = "Posting", .Amc = 1, .Type = DmsTextBoxMultilineTablet.DataType.NominalCode},
              reference As New DmsXtraTextEdit With {.Name = "txtReference", .RecordName = "Posting", .Amc = 2, .Top = 60},
              dialogs = ModalDialogs.Handle(Sub(f) f.Close())
            form.Controls.AddRange({nominal, reference})
            form.Show()
            nominal.DmsDataControl = dms
            reference.DmsDataControl = dms
            nominal.Text = "0.0.200"
            Assert.Single(dialogs.Seen)
            dms.data("Posting", 2) = "INV1"
            Assert.Equal("INV1", reference.Text)
        End Using
    End Sub
End Class
