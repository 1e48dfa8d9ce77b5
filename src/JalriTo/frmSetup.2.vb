' Handles the setup form's events: editing customer and vehicle user-defined field definitions,
' follow-up entries, profile tables that load when their tab is first opened, a portal image, and
' a default email template. Field definitions live in the multivalued "UserDefined" and
' "VehicleUserDefined" records, addressed as dms.data(record, attribute, value). Attribute 1 holds
' the name, 2 a type code, 3 a lookup name, 4 the number on group, 5 the group and 6 a deleted
' flag, with one value per field. Adding or editing a definition only changes the in-memory record
' and then calls PopulateTables to rebuild both grids. FrmSetup_Closing is where those records,
' plus GDPR, Mandatory and DefEmail, are written. The follow-up handlers share _selrow and
' _addNewItem to track which entry is bound to the editing controls and whether it is a new one.
Imports System.ComponentModel
Imports System.IO


Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports EvlaTo
Imports Navigator.Core.Common

Imports Navigator.Core.Common.Helpers

Partial Public Class frmSetup
    Inherits TalvoTia.frmDmsBase

    Private Sub MnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Try
            ' Closing the form raises Closing, so the record writes in FrmSetup_Closing still run
            ' when the user leaves through the menu.
            Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.mnuExit_Click - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds both definition grids from scratch. Grid row n is filled from value n of each
    ''' attribute, and the RowSelected handlers pass their row number straight back to dms.data as
    ''' the value index.
    ''' </summary>
    Private Sub PopulateTables()
        Try
            ' The row count comes from the values in attribute 1 (the field names), so that
            ' attribute decides how many definitions are listed.
            Dim udCount As Integer = dms.Dcount("UserDefined", 1)
            Dim loop1 As Integer
            Dim fieldType As String = ""
            With tableUserDefined
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Field Name"
                .ColWidth(1) = 120
                .ColHeaderDesc(2) = "Type"
                .ColWidth(2) = 120
                .ColHeaderDesc(3) = "Group"
                .ColWidth(3) = 120
                .ColHeaderDesc(4) = "# on Group"
                .ColWidth(4) = 50
                .ColJustification(4) = HorizontalAlignment.Right

                For loop1 = 1 To udCount
                    ' Turns the stored one-letter type code into a label for the grid. For example
                    ' "M" shows as Currency; an empty or unrecognised code shows as Text.
                    Select Case dms.data("UserDefined", 2, loop1)
                        Case "S" : fieldType = "Text"
                        Case "N" : fieldType = "Numeric"
                        Case "M" : fieldType = "Currency"
                        Case "D" : fieldType = "Date"
                        Case "T" : fieldType = "Time"
                        Case "B" : fieldType = "Check Box"
                        Case "L" : fieldType = "Lookup"
                        Case "X" : fieldType = "Memo"
                        Case Else : fieldType = "Text"
                    End Select

                    ' Columns are name, type label, group, and the number on group converted to a
                    ' string so it can go into the string row.
                    .AddRow({dms.data("UserDefined", 1, loop1), fieldType, dms.data("UserDefined", 5, loop1), CStr(dms.datanumeric("UserDefined", 4, loop1))}, False, False)
                Next
            End With

            ' The vehicle grid uses the same column layout and type mapping, but reads from
            ' "VehicleUserDefined".
            Dim udCount_Veh As Integer = dms.Dcount("VehicleUserDefined", 1)
            With tableVehicleUserDefined
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Field Name"
                .ColWidth(1) = 120
                .ColHeaderDesc(2) = "Type"
                .ColWidth(2) = 120
                .ColHeaderDesc(3) = "Group"
                .ColWidth(3) = 120
                .ColHeaderDesc(4) = "# on Group"
                .ColWidth(4) = 50
                .ColJustification(4) = HorizontalAlignment.Right

                For loop1 = 1 To udCount_Veh
                    Select Case dms.data("VehicleUserDefined", 2, loop1)
                        Case "S" : fieldType = "Text"
                        Case "N" : fieldType = "Numeric"
                        Case "M" : fieldType = "Currency"
                        Case "D" : fieldType = "Date"
                        Case "T" : fieldType = "Time"
                        Case "B" : fieldType = "Check Box"
                        Case "L" : fieldType = "Lookup"
                        Case "X" : fieldType = "Memo"
                        Case Else : fieldType = "Text"
                    End Select

                    .AddRow({dms.data("VehicleUserDefined", 1, loop1), fieldType, dms.data("VehicleUserDefined", 5, loop1), CStr(dms.datanumeric("VehicleUserDefined", 4, loop1))}, False, False)

                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.PopulateTables - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub FrmSetup_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' do stuff when we close. The TalvoTia will have commited the data records.
            ' we do any extra stuff here.
            dms.WriteRecord("UserDefined")

            ' GDPR attributes 8 and 9 store the two check boxes as "1" or "0".
            If iNclCus.Checked = True Then
                dms.data("GDPR", 8) = "1"
            Else
                dms.data("GDPR", 8) = "0"
            End If
            If InclVe.Checked = True Then
                dms.data("GDPR", 9) = "1"
            Else
                dms.data("GDPR", 9) = "0"
            End If

            ' Values 1 and 2 of GDPR attribute 12 stamp who saved the settings (staff number) and
            ' when (today, converted by Iconv with the "D" conversion).
            dms.data("GDPR", 12, 1) = dmsuser.StaffNo
            dms.data("GDPR", 12, 2) = dms.Iconv(Today.Date, "D")
            dms.WriteRecord("GDPR")

            dms.WriteRecord("VehicleUserDefined")
            dms.WriteRecord("Mandatory")

            ' The editor's HTML has every CR and LF removed before it goes into DefEmail attribute
            ' 1, so the stored template has no line breaks.
            Dim htmlcontent As String = EmailEditor.Content.GetDocumentHtml()
            htmlcontent = htmlcontent.Replace(vbCr, "")
            htmlcontent = htmlcontent.Replace(vbLf, "")
            dms.data("DefEmail", 1) = htmlcontent
            dms.WriteRecord("DefEmail")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.frmSetup_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim fieldNo As Integer
            ' A new definition is appended after the last one. With 3 definitions, fieldNo is 4
            ' and the dialog's values go into value 4 of each attribute.
            fieldNo = dms.Dcount("UserDefined", 1) + 1
            Using frmAddUDF As New frmAddUserDefinedField
                ' FieldNo is preset to the new position, but attribute 4 takes whatever FieldNo
                ' the dialog returns, so the user may change it.
                frmAddUDF.FieldNo = fieldNo
                If frmAddUDF.ShowDialog() = DialogResult.OK Then
                    dms.data("UserDefined", 1, fieldNo) = frmAddUDF.FieldName
                    dms.data("UserDefined", 2, fieldNo) = frmAddUDF.DataType
                    dms.data("UserDefined", 3, fieldNo) = frmAddUDF.LookUpName
                    dms.data("UserDefined", 4, fieldNo) = frmAddUDF.FieldNo
                    dms.data("UserDefined", 5, fieldNo) = frmAddUDF.Group
                End If
            End Using

            ' The grids are rebuilt even when the dialog was cancelled; in that case nothing has
            ' changed.
            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TableUserDefined_RowSelected(RowNo As Integer) Handles tableUserDefined.RowSelected
        Try
            With tableUserDefined
                ' Opens the definition dialog filled from the clicked row. The number on group is
                ' passed as a string and the deleted flag as a number.
                With New frmAddUserDefinedField With {
                                                                 .FieldName = dms.data("UserDefined", 1, RowNo),
                                                                 .DataType = dms.data("UserDefined", 2, RowNo),
                                                                 .Group = dms.data("UserDefined", 5, RowNo),
                                                                 .LookUpName = dms.data("UserDefined", 3, RowNo),
                                                                 .FieldNo = CStr(dms.datanumeric("UserDefined", 4, RowNo)),
                                                                 .Deleted = dms.datanumeric("UserDefined", 6, RowNo)
                                                                     }
                    ' On OK all six attributes are written back, including the deleted flag, and
                    ' the grids are rebuilt. Nothing is saved to storage until the form closes.
                    If .ShowDialog() = DialogResult.OK Then
                        dms.data("UserDefined", 1, RowNo) = .FieldName
                        dms.data("UserDefined", 2, RowNo) = .DataType
                        dms.data("UserDefined", 5, RowNo) = .Group
                        dms.data("UserDefined", 4, RowNo) = .FieldNo
                        dms.data("UserDefined", 3, RowNo) = .LookUpName
                        dms.datanumeric("UserDefined", 6, RowNo) = .Deleted
                        PopulateTables()
                    End If
                    ' The dialog is disposed whether it returned OK or not.
                    .Dispose()
                End With
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.tableUserDefined_RowSelected - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Profile tables are loaded only when their tab is selected, not when the form opens.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GDPR.SelectedPageChanged
        Try
            If GDPR.SelectedTabPage Is tabEnquirySource Then
                PopulateEnquirySource()
            End If
            If GDPR.SelectedTabPage Is tabContactTypes Then
                PopulateContactTypes()
            End If
            If GDPR.SelectedTabPage Is tabLostSaleTypes Then
                PopulateLostSaleTypes()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.TabControl1_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateEnquirySource()
        Try
            ' The flag is set before EditProfileTable runs. If that call throws, the tab is still
            ' marked as shown and is not retried on later visits.
            If _enquirySourceDisplayed Then Return
            _enquirySourceDisplayed = True
            ' The first argument names the profile table to edit and the second is descriptive
            ' text, with the tab page as the host.
            dms.EditProfileTable("FIRST.CONTACT", "This is the table of enquiry sources when creating a customer record", tabEnquirySource)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.populateEnquirySource - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub PopulateContactTypes()
        Try
            If _contactTypesDisplayed Then Return
            _contactTypesDisplayed = True
            dms.EditProfileTable("CUSTOMER.CONTACT.TYPES", "This is the table of contact types used when creating a customer contact", tabContactTypes)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.populateContactTypes - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub PopulateLostSaleTypes()
        Try
            If _lostSaleTypesDisplayed Then Return
            _lostSaleTypesDisplayed = True
            dms.EditProfileTable("CUSTOMER.LOST.SALE.TYPES", "This is the table of Lost Sale types used when creating a customer CONTACT", tabLostSaleTypes)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.populateLostSaleTypes - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAddVehicleUserDefined_Click(sender As Object, e As EventArgs) Handles btnAddVehicleUserDefined.Click
        Try
            Dim lFieldNo As Integer
            ' This is the same append scheme as BtnAdd_Click, applied to the vehicle definitions
            ' record.
            lFieldNo = dms.Dcount("VehicleUserDefined", 1) + 1

            Using frmAddUDF As New frmAddUserDefinedField
                frmAddUDF.FieldNo = lFieldNo
                If frmAddUDF.ShowDialog() = DialogResult.OK Then
                    dms.data("VehicleUserDefined", 1, lFieldNo) = frmAddUDF.FieldName
                    dms.data("VehicleUserDefined", 2, lFieldNo) = frmAddUDF.DataType
                    dms.data("VehicleUserDefined", 3, lFieldNo) = frmAddUDF.LookUpName
                    dms.data("VehicleUserDefined", 4, lFieldNo) = frmAddUDF.FieldNo
                    dms.data("VehicleUserDefined", 5, lFieldNo) = frmAddUDF.Group
                End If
            End Using

            PopulateTables()
            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.btnAddVehicleUserDefined_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateLetter()
        Try
            ' Hosts a letter chooser in edit mode inside the Letters tab rather than as a separate
            ' window.
            Dim editLetter As New frmChooseLetterFile
            editLetter.EditLetter = True
            editLetter.MakeContained(tabLetters)
            editLetter.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.PopulateLetter - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateDocMail()
        Try
            ' Hosts the document mail setup form inside its own tab in the same way.
            Dim editDocM As New frmSetupDocmail
            editDocM.MakeContained(tabDocMail)
            editDocM.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.PopulateDocMail - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub TableVehicleUserDefined_RowSelected(rowNo As Integer) Handles tableVehicleUserDefined.RowSelected
        Try
            With tableVehicleUserDefined
                ' This is the vehicle counterpart of TableUserDefined_RowSelected and uses the
                ' same attribute layout.
                With New frmAddUserDefinedField With {
                                                                 .FieldName = dms.data("VehicleUserDefined", 1, rowNo),
                                                                 .DataType = dms.data("VehicleUserDefined", 2, rowNo),
                                                                 .Group = dms.data("VehicleUserDefined", 5, rowNo),
                                                                 .LookUpName = dms.data("VehicleUserDefined", 3, rowNo),
                                                                 .FieldNo = CStr(dms.datanumeric("VehicleUserDefined", 4, rowNo)),
                                                                 .Deleted = dms.datanumeric("VehicleUserDefined", 6, rowNo)
                                                                     }
                    If .ShowDialog() = DialogResult.OK Then
                        dms.data("VehicleUserDefined", 1, rowNo) = .FieldName
                        dms.data("VehicleUserDefined", 2, rowNo) = .DataType
                        dms.data("VehicleUserDefined", 5, rowNo) = .Group
                        dms.data("VehicleUserDefined", 4, rowNo) = .FieldNo
                        dms.data("VehicleUserDefined", 3, rowNo) = .LookUpName
                        dms.datanumeric("VehicleUserDefined", 6, rowNo) = .Deleted
                        PopulateTables()
                    End If
                    .Dispose()
                End With
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.tableVehicleUserDefined_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The list row number is zero-based, and follow-up entries are attributes of the "followup"
    ''' record. Clicking row 0 binds the controls to attribute 1, whose value 1 is the type and
    ''' value 5 the group.
    ''' </summary>
    Private Sub ListFollowups_RowClicked(rowno As Integer) Handles ListFollowups.RowClicked
        Dim I As Integer
        Dim xRowCount As Integer

        FOLLOWUPtoolbar.Visible = True
        ' Amc points each bound control at the follow-up's attribute; Refresh then redisplays it
        ' from the record.
        Description.Amc = rowno + 1
        Days.Amc = rowno + 1
        Fmessage.Amc = rowno + 1
        TypeFU.SelectedItem = dms.data("followup", rowno + 1, 1)
        Description.Refresh()
        Days.Refresh()
        Fmessage.Refresh()

        ' Focuses the group grid row whose first column equals the follow-up's group (value 5). If
        ' no row matches, the focus is left where it was.
        xRowCount = rptGroups.DataRowCount - 1
        For I = 0 To xRowCount
            If dms.data("followup", rowno + 1, 5) = rptGroups(I, 0) Then
                rptGroups.GridView1.FocusedRowHandle = I
                rptGroups.Refresh()
            End If
        Next
        ' Remembering the row and clearing _addNewItem marks this as an existing entry, so
        ' DmsButton1_Click will not delete it.
        _selrow = rowno
        _addNewItem = False
    End Sub
    ''' <summary>
    ''' Hides the follow-up editor. If the bound entry was one just created by Add_New_Click, that
    ''' entry is deleted and the record written again, so an abandoned blank entry is not kept.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        FOLLOWUPtoolbar.Visible = False
        If _addNewItem Then
            dms.Delete("followup", _selrow + 1)
            dms.WriteRecord("followup")
        End If
        _selrow = -1
        _addNewItem = False
        ' This re-enables Add New, which Add_New_Click disabled.
        add_New.Enabled = True
    End Sub
    Private Sub Add_New_Click(sender As Object, e As EventArgs) Handles add_New.Click
        add_New.Enabled = False
        If Not _addNewItem Then
            ' The new entry goes after the last one. With 4 follow-ups, _selrow becomes 4 and
            ' attribute 5 is used.
            _selrow = dms.Dcount("followup")
            _addNewItem = True
            FOLLOWUPtoolbar.Visible = True
            ' Values 2 to 4 are blanked so the bound controls start empty. The type defaults to
            ' index 0 and the group to the first grid row.
            dms.data("followup", _selrow + 1, 2) = ""
            dms.data("followup", _selrow + 1, 3) = ""
            dms.data("followup", _selrow + 1, 4) = ""
            Description.Amc = _selrow + 1
            Days.Amc = _selrow + 1
            Fmessage.Amc = _selrow + 1
            TypeFU.SelectedIndex = 0
            rptGroups.GridView1.FocusedRowHandle = 0
            ' The blank entry is written immediately, which is why DmsButton1_Click has to delete
            ' and rewrite it if the user abandons it.
            dms.WriteRecord("followup")
            dms.RefreshControls()
        End If
    End Sub
    Private Sub Delete_Click(sender As Object, e As EventArgs) Handles delete.Click
        Dim rowno As Integer
        ' SelectedRowIndex is zero-based, and -1 means no row is selected, so nothing is deleted.
        rowno = ListFollowups.SelectedRowIndex
        If rowno <> -1 Then
            dms.Delete("followup", rowno + 1)
            dms.WriteRecord("followup")
            ' After deleting, the list is reloaded from WIN.FOLLOWUP.LIST, which gets the branch
            ' number in value 1 of a scratch "tmp" record.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dmsuser.BranchNo
            ListFollowups.PopulateCallAsync("WIN.FOLLOWUP.LIST", dms.record("tmp"), False)
        End If
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            Dim FileBrows As New OpenFileDialog

            ' Lets the user pick a single JPEG. The dialog's result is not checked: a cancel
            ' leaves FileName empty, loading the image throws, and the error is only logged.
            With FileBrows
                .Reset()
                'set the filter you want here
                .Filter = "JPEG|*.jpg"
                .Multiselect() = False
                .Title = "Image for Portal"
                .ShowHelp() = True
                .ShowDialog()
                .Dispose()
            End With

            ' The chosen path is kept in _pFname so the save buttons can upload the file later.
            _pFname = FileBrows.FileName()
            ' The loaded image is copied into a second bitmap for display, and the first one is
            ' disposed.
            Dim bitm As New Bitmap(SafeImageFromFile(_pFname))
            Dim bitmTemp As New Bitmap(bitm)
            PortalIMG.BackgroundImage = bitmTemp
            bitm.Dispose()
            bitm = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSetup.DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory first, so the file is not held open by the image
    ''' afterwards; the memory stream stays open with the image, as GDI+ needs.
    ''' </summary>
    Public Shared Function SafeImageFromFile(path As String) As Image

        Dim bytes = File.ReadAllBytes(path)
        Return Image.FromStream(New MemoryStream(bytes))
    End Function
    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Close()
    End Sub

    ''' <summary>
    ''' Saves the portal setup. If an image was chosen, its bytes are copied to portalimage.jpg in
    ''' the server forms directory; then the Portal record is written and the form is closed, which
    ''' also runs the Closing writes.
    ''' </summary>
    Private Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click
        Try
            If _pFname <> "" Then
                Dim preader As FileStream = File.Open(_pFname, FileMode.Open)
                Dim rbuff() As Byte
                ' The buffer is sized to the file length, so a 2,000-byte file gives indices 0 to
                ' 1999, filled by a single Read.
                ReDim rbuff(CInt(preader.Length) - 1)
                preader.Read(rbuff, 0, CInt(preader.Length))
                preader.Close()
                dms.WriteFile(Path.Combine(FolderHelper.ServerFormsDirectory, "portalimage.jpg"), rbuff)
            End If
            dms.WriteRecord("Portal")
            Close()
        Catch ex As Exception
            WriteDiagnostics($"frmSetup.DmsButton4_Click - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same save as DmsButton4_Click, then opens the portal in the browser instead of
    ''' closing the form.
    ''' </summary>
    Private Sub DmsButton5_Click(sender As Object, e As EventArgs) Handles DmsButton5.Click
        Try
            If _pFname <> "" Then
                Dim preader As FileStream = File.Open(_pFname, FileMode.Open)
                Dim rbuff() As Byte
                ReDim rbuff(CInt(preader.Length) - 1)
                preader.Read(rbuff, 0, CInt(preader.Length))
                preader.Close()
                dms.WriteFile(Path.Combine(FolderHelper.ServerFormsDirectory, "portalimage.jpg"), rbuff)
            End If
            dms.WriteRecord("Portal")
            dms.CreateRecordOnly("res")

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dmsuser.BranchNo
            ' WIN.WEBSVC.INIT receives the branch number and its result becomes the "res" record.
            dms.record("res") = dms.CallProg("WIN.WEBSVC.INIT", dms.record("tmp"))

            Dim lres As String = dms.record("res").StringVal
            lres.Split(AM)

            Dim memid As String

            ' The query string is built from "res" attributes 3 and 4 joined by "_", followed by
            ' "!" and a fixed suffix.
            memid = dms.data("res", 3, 1) + "_" + dms.data("res", 4, 1) + "!" + "TEST"

            ' Process.Start with a web address opens it in the default browser.
            Process.Start("https://portal.example/Portal/DMSnavPortal.aspx?" & memid)

        Catch ex As Exception
            WriteDiagnostics($"frmSetup.DmsButton5_Click - Error: {ex.Message}")
        End Try
    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim imgs As New EmailImages
        ' Inserts the HTML returned by EmailImages.AddImage into the template editor. It is stored
        ' along with the rest of the template when the form closes.
        Dim html As String = imgs.AddImage(True)
        EmailEditor.Content.InsertHtml(html, False)
    End Sub

    Private Sub XtraTabPage2_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabPage2.Paint

    End Sub
End Class
