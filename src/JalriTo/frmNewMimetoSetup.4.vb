' Supports part of a setup form: it adds manual print templates, previews SMS merge fields, sends
' a test SMS built from a made-up sample record, and reorders tacho list entries. A test send
' starts from the selected SMS type. RawDataItem then builds a delimited sample record,
' MimetoDataItem wraps it, CreateSmsMessage fills the bookmarks of the template held in
' dms.data("smstemplate"), and a late-bound object loaded from DMSDiary.dll sends the result.
' Template files are copied into the branch template folder and are offered in the combo boxes
' only once the copy reads back non-empty. Each handler logs its exceptions through
' WriteDiagnostics and does not rethrow.
Imports DorleVo
Imports DevExpress.XtraEditors
Imports TalvoTia

Partial Public Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

#Region " "

#End Region

#Region " SMS Template Menu "

    ''' <summary>
    ''' Copies a file the user picks into the branch template folder and then registers its bare
    ''' name with the manual print combo boxes.
    ''' </summary>
    Private Sub btnAddManualTemplate_Click(sender As Object, e As EventArgs) Handles btnAddManualTemplate.Click
        Try
            Dim Filename As String = String.Empty
            With Me.OpenFileDialog
                .InitialDirectory = Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory

                ' A cancelled dialog ends here; the File.Exists test below stops an empty
                ' selection.
                If .ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                Filename = .FileName
            End With

            ' An empty or vanished path fails this test, so nothing is copied or registered.
            If System.IO.File.Exists(Filename) Then
                Dim ShortFileName As String = System.IO.Path.GetFileName(Filename)

                Dim oFile As New System.IO.FileInfo(Filename)
                Dim oFileStream As System.IO.FileStream = New System.IO.FileStream(Filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Dim oBinaryReader As New System.IO.BinaryReader(oFileStream)
                Dim Contents As Byte()
                Try
                    ' Reads the whole file into memory in one call. CInt throws OverflowException
                    ' for files larger than Integer.MaxValue bytes, and the outer Catch logs it.
                    Contents = oBinaryReader.ReadBytes(CInt(oFile.Length))
                Finally
                    ' Closing the reader also closes the FileStream it wraps. The Finally releases
                    ' the file handle even when the read fails.
                    oBinaryReader.Close()
                End Try

                ' The path is built by plain concatenation, so the folder value must already end
                ' with a path separator for the file to land inside it.
                Dim TheFile As String = _setup.BranchActionList.LocalPrintingServerTemplateFolder & ShortFileName
                dms.WriteFile(TheFile, Contents)
                ' Reading the copy back guards registration: a copy that fails or comes back empty
                ' is never listed, and neither is an empty source file.
                If dms.ReadFile(TheFile).Length > 0 Then
                    AddNewManualTemplate(ShortFileName)
                End If
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnAddManualTemplate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Walks only the direct children of boxManualPrint. It handles controls whose name starts with
    ''' "CBO" in any case and appends FileName unless it is already listed; "Invoice.DOC" and
    ''' "invoice.doc" count as the same entry.
    ''' </summary>
    Private Sub AddNewManualTemplate(ByVal FileName As String)
        Try
            For Each ctl As Control In boxManualPrint.Controls
                If ctl.Name.ToUpper.StartsWith("CBO") Then
                    ' Relies on every control named this way being a ComboBox. Otherwise the
                    ' conversion throws, and the outer Catch ends the loop for the remaining
                    ' controls.
                    Dim cbo As ComboBox = ctl
                    Dim bFound As Boolean = False
                    ' Typing the loop variable as String requires every item already in the combo
                    ' to be a string.
                    For Each t As String In cbo.Items
                        If t.ToUpper = FileName.ToUpper Then
                            bFound = True
                            Exit For
                        End If
                    Next
                    If Not bFound Then cbo.Items.Add(FileName)
                End If
            Next

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.AddNewManualTemplate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the clicked field's Tag in bookmark form. A Tag of "VehicleReg" displays "
    ''' &lt;&lt;VehicleReg&gt;&gt;", and clicking off an item clears the label.
    ''' </summary>
    Private Sub lvwSmsFields_Click(sender As Object, e As EventArgs) Handles lvwSmsFields.Click
        Try
            Dim itm As ListViewItem = GetListViewItem(Me.lvwSmsFields)
            If Not IsNothing(itm) Then
                Me.lblSmsField.Text = " <<" & itm.Tag & ">>"
            Else
                Me.lblSmsField.Text = String.Empty
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwSmsFields_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a test SMS to the number in dms.data("mobile"). It stops quietly when no SMS type is
    ''' selected, no mobile number is entered or the template is empty.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Dim lvwItem As ListViewItem = GetListViewItem(Me.lvwSmsTypes)
            If IsNothing(lvwItem) Then Exit Sub

            If dms.data("mobile") = String.Empty Then Exit Sub

            Dim TheseFields As New SmsTextFields
            ' CreateSmsMessage uses only the number of entries here (sixteen), as loop bounds. The
            ' text it replaces comes from TextOpts.SmsBookmark, not from these strings.
            Dim SmsFieldList As String = "<<CustomerName>>,<<VehicleReg>>,<<VehicleMakeModel>>,<<ReminderType>>,<<StaffName>>,<<StaffEmail>>,<<bookurl>>,<<brname>>,<<brtel>>,<<CustomerTitle>>,<<CustomerForename>>,<<CustomerSurname>>,<<LastInvoiceDate>>,<<VehicleMake>>,<<VehicleModel>>,<<VehicleDerivative>>"
            Dim jobType As String = String.Empty
            ' Matching ignores case, so "mot" gives "MOT". Any other type text, such as "Tyres",
            ' falls back to "Service".
            Select Case lvwItem.Text.ToUpper
                Case "MOT"
                    jobType = "MOT"
                Case "VHC"
                    jobType = "VHC"
                Case "PMI"
                    jobType = "PMI"
                Case "VOSA"
                    jobType = "VOSA"
                Case Else
                    jobType = "Service"
            End Select

            Dim strRawData As String = Me.RawDataItem(jobType)

            If dms.data("smstemplate").Length > 0 Then
                Dim TestMimetoItem As New MimetoDataItem(strRawData, _currentBranchNumber)
                ' The returned Object is late bound, so the sendsms call below is resolved only at
                ' run time.
                Dim TextFromSmsTextOptions As Object = CObj(New DmsObjects.Functions()).LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)

                Me.CreateSmsMessage(TestMimetoItem, TheseFields, SmsFieldList)

                TextFromSmsTextOptions.sendsms(Trim(dms.data("mobile")), TestMimetoItem.CustomerNumber, TestMimetoItem.SmsMsgText, True)
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds MimetoItem.SmsMsgText by replacing each bookmark in the template with a value taken
    ''' from the sample item, branch setup or current user.
    ''' </summary>
    Private Sub CreateSmsMessage(ByRef MimetoItem As MimetoDataItem, ByVal TextOpts As SmsTextFields, ByVal SmsFieldList As String)
        Dim Message As String = String.Empty
        Try
            Dim MyNewField As String = String.Empty

            ' Index i selects both the value in the Select below and the bookmark enum member cast
            ' from i. The case order must therefore match the order of SmsTextFields.SmsBookmarks.
            Dim Fields() As String = SmsFieldList.Split(","c)
            Message = dms.data("smstemplate")
            For i As Integer = 0 To Fields.Length - 1
                ' Each field has its own Try: a failing value, such as a StaffNo that CDbl cannot
                ' convert, blanks only that bookmark, and the loop continues.
                Try
                    Select Case i
                        Case 0
                            MyNewField = MimetoItem.CustomerFullName
                        Case 1
                            MyNewField = MimetoItem.VehicleRegistrationMark
                        Case 2
                            MyNewField = MimetoItem.VehicleMake & " " & MimetoItem.VehicleModel
                        Case 3
                            MyNewField = MimetoItem.FollowUpType
                        Case 4
                            If CDbl(TalvoTia.frmDmsBase.dmsuser.StaffNo) = 1 Then
                                MyNewField = TalvoTia.frmDmsBase.dmsuser.StaffName
                            Else
                                MyNewField = TalvoTia.frmDmsBase.dmsuser.StaffName
                            End If
                        Case 5
                            If CDbl(TalvoTia.frmDmsBase.dmsuser.StaffNo) = 1 Then
                                MyNewField = TalvoTia.frmDmsBase.dmsuser.Email
                            Else
                                MyNewField = TalvoTia.frmDmsBase.dmsuser.Email
                            End If
                        Case 6
                            Dim dlrid As String = String.Empty
                            ' For an ID such as "1234.5", the part before the first dot goes
                            ' through Encrypt's EncryptedKey, and ".5" is appended unchanged. With
                            ' "1.2.3", the third part is dropped. An ID that starts with a dot or
                            ' has no dot is passed through Encrypt whole.
                            If MimetoItem.VehicleID.IndexOf(".") > 0 Then
                                Dim vSplit As String = MimetoItem.VehicleID.Split("."c)(0)
                                Dim cSplit As String = MimetoItem.VehicleID.Split("."c)(1)
                                dlrid = New Encrypt(vSplit).EncryptedKey & "." & (cSplit)
                            Else
                                dlrid = New Encrypt(MimetoItem.VehicleID).EncryptedKey
                            End If
                            ' The link carries the encoded ID as custNo, and jobNo holds the
                            ' follow-up type rather than a job number.
                            MyNewField = _setup.BranchActionList.BranchOnlineBookingURL & "?custNo=" & dlrid
                            MyNewField &= "&jobNo=" & MimetoItem.FollowUpType
                        Case 7
                            MyNewField = _setup.BranchActionList.SmsBranchDepartmentName
                        Case 8
                            MyNewField = _setup.BranchActionList.SmsBranchDepartmentTelephoneNumber
                        Case 9
                            MyNewField = MimetoItem.CustomerTitle
                        Case 10
                            MyNewField = MimetoItem.CustomerFirstName   ' ForeName
                        Case 11
                            MyNewField = MimetoItem.CustomerSurname
                        Case 12
                            MyNewField = MimetoItem.LastInvoiceDate
                        Case 13
                            MyNewField = MimetoItem.VehicleMake
                        Case 14
                            MyNewField = MimetoItem.VehicleModel
                        Case 15
                            MyNewField = MimetoItem.VehicleDerivative
                        Case Else
                            MyNewField = String.Empty
                    End Select
                Catch
                    MyNewField = String.Empty
                End Try

                Message = Message.Replace(TextOpts.SmsBookmark(CType(i, SmsTextFields.SmsBookmarks)), MyNewField)
            Next

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.CreateSmsMessage - Error: " & ex.Message, Nothing)
            ' On an outer failure the message is cleared, and the Finally always stores the
            ' result. A failed build therefore leaves SmsMsgText empty rather than holding the
            ' unfilled template.
            Message = String.Empty
        Finally
            MimetoItem.SmsMsgText = Message
        End Try

    End Sub

    ''' <summary>
    ''' Returns a sample record for the given job type so a template can be tested without a real
    ''' customer. It mixes fixed sample values with values from the form's data and returns Nothing
    ''' if building fails.
    ''' </summary>
    Private Function RawDataItem(ByVal JobType As String) As String
        Try
            Dim cRawData As String = String.Empty
            Dim vm As String = clsDmsData.VM
            Dim SVM As String = clsDmsData.SVM
            Dim include As String = JobType

            ' The two lists are turned into subvalue-mark lists and pair up by position: E with 0,
            ' S with 3, L with 5, T with 7 and A with 0.
            Dim FollowUpTypes As String = "E,S,L,T,A".Replace(",", clsDmsData.SVM)
            Dim FollowUpOffsets As String = "0,3,5,7,0".Replace(",", clsDmsData.SVM)

            ' The record is positional and value-mark delimited. The order of fields is what
            ' MimetoDataItem reads, so inserting or dropping a field shifts every later one. Relative
            ' dates keep the sample current.
            cRawData = "12345" & vm & include & vm
            ' Dates use the current culture's short format, so the parser reading this record must
            ' expect the same format.
            cRawData = cRawData & Date.Now.ToShortDateString() & vm
            cRawData = cRawData & FollowUpTypes & vm
            cRawData = cRawData & FollowUpOffsets & vm
            ' The procedure comes from the form's data and is followed by yesterday's date.
            cRawData = cRawData & dms.data("procedure") & vm & Date.Now.AddDays(-1).ToShortDateString & vm
            cRawData = cRawData & String.Empty & vm & String.Empty & vm  ' Ignore Bookmark
            cRawData = cRawData & String.Empty & vm & "12345" & vm  ' Ignore Notes, CustomerNumber
            cRawData = cRawData & "Mr" & vm
            cRawData = cRawData & "Nikola" & vm
            cRawData = cRawData & "Tesla" & vm
            cRawData = cRawData & "test.customer@mail.example" & vm  'Email
            cRawData = cRawData & "5661 Fifth Avenue" & vm
            cRawData = cRawData & "New York" & vm   'Town
            cRawData = cRawData & "NY" & vm     ' County
            cRawData = cRawData & "USA" & vm
            cRawData = cRawData & "622335" & vm   ' post code
            cRawData = cRawData & "01632960999" & vm   ' work tele
            cRawData = cRawData & vm           ' home tele
            cRawData = cRawData & "07700900133" & vm   ' mobile
            cRawData = cRawData & "MU53 RR" & vm   ' Vehicle Reg Mark
            cRawData = cRawData & "21/12/2014" & vm      ' SaleDate
            cRawData = cRawData & "TESLA" & vm      ' make
            cRawData = cRawData & "Model S 70D" & vm      ' model
            cRawData = cRawData & "XZ1234567890987654321" & vm      ' Reg Mark
            cRawData = cRawData & "01/06/2013" & vm      ' Reg Date
            cRawData = cRawData & "18500" & vm      ' Odometer
            cRawData = cRawData & "1.1.5.12.1.12" & vm
            ' These vehicle values come from the form's data, while the surrounding vehicle fields
            ' are fixed sample text.
            cRawData = cRawData & dms.data("vehicle", 4) & vm
            cRawData = cRawData & Date.Now.AddDays(-1).ToShortDateString & vm      '   date created
            cRawData = cRawData & Date.Now.AddDays(12).ToShortDateString & vm      '   available collection date/time
            cRawData = cRawData & Date.Now.AddDays(6).ToShortDateString & vm      '   available delivery date/time
            cRawData = cRawData & "XZ1234567890987654321" & vm      '   Vin
            cRawData = cRawData & "996633" & vm      '   Transmission
            cRawData = cRawData & dms.data("vehicle", 5) & vm      '   Vehicle Derivative
            cRawData = cRawData & "Sports" & vm      '   Body Style
            cRawData = cRawData & "1598" & vm      '   Engine Size
            cRawData = cRawData & "Petrol" & vm      '   Fuel Type
            cRawData = cRawData & "Manual" & vm      '   Transmission Style
            cRawData = cRawData & "5 Door" & vm      '   Doors
            cRawData = cRawData & "2012" & vm      '   VehicleYear
            cRawData = cRawData & Date.Now.AddDays(-60).ToShortDateString & vm     '  Last invoice date
            cRawData = cRawData & Date.Now.AddDays(-30).ToShortDateString & vm      '   Last PresenttedDate
            ' The last field takes no trailing value mark. Appending a field after it needs a mark
            ' added here first.
            cRawData = cRawData & Date.Now.AddDays(-10).ToShortDateString   'Actually delivered date
            Return cRawData
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMimetoSetup.RawDataItem - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try

    End Function

#End Region

#Region " Tacho Setup Menu "

    ''' <summary>
    ''' False moves the selected tacho entry up one place, and True, in the handler below, moves it
    ''' down.
    ''' </summary>
    Private Sub btnTachoUp_Click(sender As System.Object, e As System.EventArgs) Handles btnTachoUp.Click
        MoveListViewItem(Me.lvwTacho, False)
    End Sub

    Private Sub btnTachoDown_Click(sender As System.Object, e As System.EventArgs) Handles btnTachoDown.Click
        MoveListViewItem(Me.lvwTacho, True)
    End Sub

#End Region


End Class
