' Maintains a list of additional invoice pages, each with a page name and description, held as
' parallel multi-valued fields of one record and shown in a two-column table. On load the record
' is read, the table filled, and the local .MRT files are collected as master forms, whose names
' the edit handlers reject. Two text boxes edit the value position chosen by a row click or by
' New. On close, each listed page without a non-empty branch-specific form gets a copy of the
' branch's VehicleInvoice form, and the record is written back.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects


Public Class frmAdditionalInvoicePages
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Server folder that branch-specific report forms are read from and copied into.
    ''' </summary>
    Private _REMOTEFORMSDIR = Navigator.Core.Common.Helpers.FolderHelper.ServerFormsDirectory
    ''' <summary>
    ''' Keys are upper-cased file names without extension, values upper-cased full paths, so lookups
    ''' must upper-case the typed name.
    ''' </summary>
    Private masterForms As New Hashtable()
    Private _rowNo As Integer = 0


    Private Sub getMasterFiles()
        For Each masterForm As String In IO.Directory.GetFiles(System.Windows.Forms.Application.StartupPath & "\Forms")
            ' Any exception from Add, such as a duplicate key, is swallowed so the remaining files
            ' are still collected.
            Try
                If masterForm.ToUpper.EndsWith(".MRT") Then
                    Me.masterForms.Add(IO.Path.GetFileNameWithoutExtension(masterForm).ToUpper, masterForm.ToUpper)
                End If
            Catch
            End Try
        Next
    End Sub
    Private Sub frmAdditionalInvoicePages_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.createrecord("Pages", "FL80", "VEHICLE.INVOICE.PAGES", clsDmsData.ReadAction.Load)
            With tblPages
                .Cols = 2
                .ColHeaderDesc(1) = "PageName"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 150
                .resizeTable()
            End With
            ' The master list is only consulted when a field is edited, so it can be built after
            ' the table is filled.
            populateData()
            getMasterFiles()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.frmMaintUsedCarSpecs_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateData()
        Try
            ' The row count comes from field 1, so page names decide how many rows appear.
            Dim cnt = dms.Dcount("Pages", 1)
            tblPages.ClearTable()
            For i As Integer = 1 To cnt
                tblPages.AddRow(New String() {dms.data("Pages", 1, i), dms.data("Pages", 2, i)}, False, False)
            Next
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.populateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            ' Points both editors one past the last name so entry appends: with 3 names they edit
            ' position 4.
            Dim rowno = dms.Dcount("Pages", 1) + 1
            DmsTextBox1.Vmc = rowno
            DmsTextBox2.Vmc = rowno
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.btnNew_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the branch template under the bare page name, then stores the record through a
    ''' freshly loaded Pages2 handle assigned the Pages record.
    ''' </summary>
    Private Sub save(cnt)
        Try
            Dim newForm = dms.data("Pages", 1, cnt) & ".mrt"
            WriteDefaultForm(newForm)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.save() - Error: " & ex.Message)
            DmsMsgbox("Error Writing Form")
            Exit Sub
        End Try
        dms.createrecord("Pages2", "FL80", "VEHICLE.INVOICE.PAGES", clsDmsData.ReadAction.Load)
        dms.record("Pages2") = dms.record("Pages")
        dms.WriteRecord("Pages2")
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            For loopCnt As Integer = 1 To dms.Dcount("Pages", 1)
                ' FormExists appends .mrt, so page EXTRA at branch 2 checks for EXTRA2.mrt.
                If Not FormExists(dms.data("Pages", 1, loopCnt) & dmsuser.BranchNo) Then
                    Dim newForm = dms.data("Pages", 1, loopCnt) & dmsuser.BranchNo & ".mrt"
                    WriteDefaultForm(newForm)
                End If
            Next loopCnt
            ' The record is only stored here on close; edits and deletions stay in memory until
            ' then.
            dms.createrecord("Pages2", "FL80", "VEHICLE.INVOICE.PAGES", clsDmsData.ReadAction.Load)
            dms.record("Pages2") = dms.record("Pages")
            dms.WriteRecord("Pages2")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves both editors to the clicked value position and redisplays them.
    ''' </summary>
    Private Sub tblPages_RowClick(RowNo As Integer)
        Try
            DmsTextBox1.Vmc = RowNo
            DmsTextBox2.Vmc = RowNo
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUsedCarSpecs.tblSpecs_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            ' A name matching a master form is refused and the table is not refreshed.
            If Me.masterForms.Contains(DmsTextBox1.Text.ToUpper) Then
                DmsMsgbox("This is a master form and cannot be used as an additonal invoice page")
                Exit Sub
            End If
            populateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            ' An empty description is refused; otherwise the name is checked against master forms
            ' as in the name handler.
            If DmsTextBox2.Text <> "" Then
                If Me.masterForms.Contains(DmsTextBox1.Text.ToUpper) Then
                    DmsMsgbox("This is a master form and cannot be used as an additonal invoice page")
                    Exit Sub
                End If
                populateData()
            Else
                DmsMsgbox("Must enter a document description")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.DmsTextBox2_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteDefaultForm(ByVal NewForm As String)
        Try
            ' Empty names produce no file.
            If NewForm.Length = 0 Then Exit Sub

            ' A missing or zero-size branch template leaves the new form unwritten.
            If Not dms.GetFileSize(IO.Path.Combine(_REMOTEFORMSDIR, $"VehicleInvoice{dmsuser.BranchNo}.mrt")) <= 0 Then
                Dim bytArray As Byte() = dms.ReadFile(IO.Path.Combine(_REMOTEFORMSDIR, $"VehicleInvoice{dmsuser.BranchNo}.mrt"))
                If bytArray.Length > 0 Then
                    dms.WriteFile(_REMOTEFORMSDIR & "\" & NewForm, bytArray)
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.WriteDefaultForm - Error: " & ex.Message)
        End Try
    End Sub

    Private Function FormExists(ByVal FormName As String) As Boolean
        Dim newForm = FormName & ".mrt"
        ' Starts false so any error reading the size reports the form as absent, which leads close
        ' to copy the template.
        FormExists = False
        Try
            FormExists = dms.GetFileSize(IO.Path.Combine(_REMOTEFORMSDIR, newForm)) > 0
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAdditionalInvoicePages.FormExists - Error: " & ex.Message)
        End Try
    End Function

    Private Sub tblPages_RowSelected(RowNo As Integer) Handles tblPages.RowSelected
        Dim msgbox As MsgBoxResult = DmsMsgbox("Are you sure you want to delete?", MsgBoxStyle.YesNo)
        ' Any answer but Yes leaves the row in place.
        If msgbox <> vbYes Then Exit Sub
        tblPages.DeleteRow(RowNo)
        ' Both fields are removed at the same position so names and descriptions stay paired.
        dms.Delete("Pages", 1, RowNo)
        dms.Delete("Pages", 2, RowNo)
    End Sub
End Class
