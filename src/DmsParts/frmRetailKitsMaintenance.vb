''' <summary>
''' Maintains retail kits: a kit search form sits inside the search tab, and choosing or creating a
''' kit loads its record into the "Kit" record held by dms and switches to the edit tab. That record
''' is addressed by field number and value position. Field 1 is the kit number; fields 2, 3, 4, 17,
''' 18 and 19 are parallel lists of part lines; 5/6 hold job lines, 7/8 model lines and 22 to 24
''' sub-kit lines. Each edit writes straight into the record, then populate redraws the parts grid
''' and the category lookups. Save stamps staff and branch fields and sends the record to
''' WIN.PARTS.KITS.SAVE, whose result carries a flag in field 1 and a message in field 2.
''' </summary>
Public Class frmRetailKitsMaintenance
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Kit number from the second constructor. When it is not empty, Load opens that kit directly
    ''' and a successful save closes the form. With the parameterless constructor it stays Nothing,
    ''' which VB compares as equal to "".
    ''' </summary>
    Private _Kit As String
    
    Public Sub New(ByVal KitNo As String)
        InitializeComponent()
        _Kit = KitNo
    End Sub
    ''' <summary>
    ''' Embedded search form. Its CreateNew, KitSelected and Closed events drive this form.
    ''' </summary>
    Private WithEvents frmSearch As New frmPartsSearchKit

    Private Sub frmPartsKitsMaintenance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmSearch.MakeContained(tabSearch)
            frmSearch.Show()
            ' Runs after the search form is shown, so the search tab is ready even when the form
            ' opens straight onto one kit.
            If _Kit <> "" Then Selectkit(_Kit)
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_frmPartsKitsMaintenance_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSearch.Click

    End Sub

    Private Sub frmSearch_CreateNew() Handles frmSearch.CreateNew
        Try
            dms.CreateRecordOnly("Kit")
            ' A new kit is only a blank record with the next PARTS.KIT number. Nothing reaches the
            ' server until it is saved.
            dms.data("Kit", 1) = dms.GetNextNumber("PARTS.KIT")
            TabControl1.SelectedTabPage = tabEdit
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_frmSearch_CreateNew - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub frmSearch_KitSelected(ByVal KitNo As String) Handles frmSearch.KitSelected
        Try
            Selectkit(KitNo)
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_frmSearch_KitSelected - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the kit number in field 1 of a one-field "tmp" record and sends it to
    ''' WIN.PARTS.GET.KIT. The returned record replaces Kit. If the call throws, Kit stays as the
    ''' blank record just created and the tab does not change.
    ''' </summary>
    Private Sub Selectkit(ByVal KitNo As String)
        Try
            dms.CreateRecordOnly("Kit")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = KitNo
            dms.record("Kit") = dms.CallProg("WIN.PARTS.GET.KIT", dms.record("tmp"))
            TabControl1.SelectedTabPage = tabEdit
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_Selectkit - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Save has already shown its own message on failure, so the record and tab are left as
            ' they are for the user to correct.
            If Save() = False Then Exit Sub
            dms.resetrecord("Kit")
            dms.RefreshControls()
            TabControl1.SelectedTabPage = tabSearch
            ' A form opened for a single kit ends after one successful save.
            If _Kit <> "" Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when field 1 of the server result is "1". Any other value shows field 2 in
    ''' a message box and returns False, and an exception is logged and also returns False. Save,
    ''' duplicate and print all stop on False.
    ''' </summary>
    Private Function Save() As Boolean
        Try
            ' Created-by staff (11) and date (12) are set only while field 11 is empty, that is,
            ' on the first save. Modified-by (13, 14) and branch (33) are refreshed on every save.
            If dms.data("Kit", 11) = "" Then
                dms.data("Kit", 11) = dmsuser.StaffNo
                dms.data("Kit", 12) = clsDmsData.Date
            End If
            dms.data("Kit", 13) = dmsuser.StaffNo
            dms.data("Kit", 14) = clsDmsData.Date
            dms.data("Kit", 33) = dmsuser.BranchNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.PARTS.KITS.SAVE", dms.record("Kit"))
            If dms.data("Result", 1) = "1" Then
                Return True
            Else
                clsDmsData.DmsMsgbox("Error : " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Save Kit")
                Return False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_Save - Error: " & ex.Message)
            Return False
        End Try
    End Function
    Private Sub populate()
        ' Field numbers pair with headers in order, so the grid shows 2 Part No, 4 Description, 3
        ' Qty, 17 Price, 18 Franchise and 19 Note. The third array holds one setting string per
        ' column.
        rptParts.PopulateToDynArray(dms.record("Kit"), New Integer() {2, 4, 3, 17, 18, 19}, New String() {"Part No", "Description", "Qty", "Price", "Franchise", "Note"}, New String() {"100", "100", "R80", "R80", "80", "80"})
        PopulateLookups()
    End Sub
    Private Sub btnAddPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPart.Click
        Try
            Dim frmPart As New frmAddPartToKit
            If frmPart.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Appends after the last line. With three part lines, Dcount on field 2 returns 3,
                ' and the new values all go to position 4 of the six part fields so the lists stay
                ' aligned.
                Dim LineNo As Integer = dms.Dcount("Kit", 2) + 1
                dms.data("Kit", 2, LineNo) = frmPart.PartNo
                dms.data("Kit", 3, LineNo) = frmPart.Qty
                dms.data("Kit", 4, LineNo) = frmPart.Description
                dms.data("Kit", 17, LineNo) = frmPart.Price
                dms.data("Kit", 18, LineNo) = frmPart.Franchise
                dms.data("Kit", 19, LineNo) = frmPart.Note
                dms.RefreshControls()
                populate()
            End If
            frmPart.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnAddPart_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Grid rows count from zero and record positions from one, so row 0 is position 1. A Yes
    ''' result from the dialog deletes the line; any other result writes the dialog's values back
    ''' over it.
    ''' </summary>
    Private Sub rptParts_RowSelected(ByVal RowNo As Integer) Handles rptParts.RowSelected
        Try
            Dim frmAddPart As New frmAddPartToKit
            frmAddPart.PartNo = dms.data("Kit", 2, RowNo + 1)
            frmAddPart.Qty = dms.data("Kit", 3, RowNo + 1)
            frmAddPart.Note = dms.data("Kit", 19, RowNo + 1)
            If frmAddPart.ShowDialog = System.Windows.Forms.DialogResult.Yes Then
                ' All six part fields lose the same position so the lines after it stay aligned.
                dms.Delete("Kit", 2, RowNo + 1)
                dms.Delete("Kit", 3, RowNo + 1)
                dms.Delete("Kit", 4, RowNo + 1)
                dms.Delete("Kit", 17, RowNo + 1)
                dms.Delete("Kit", 18, RowNo + 1)
                dms.Delete("Kit", 19, RowNo + 1)
            Else
                dms.data("Kit", 2, RowNo + 1) = frmAddPart.PartNo
                dms.data("Kit", 3, RowNo + 1) = frmAddPart.Qty
                dms.data("Kit", 4, RowNo + 1) = frmAddPart.Description
                dms.data("Kit", 17, RowNo + 1) = frmAddPart.Price
                dms.data("Kit", 18, RowNo + 1) = frmAddPart.Franchise
                dms.data("Kit", 19, RowNo + 1) = frmAddPart.Note
            End If
            frmAddPart.Dispose()
            dms.RefreshControls()
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_rptParts_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim frmModel As New frmAddModelToKit
            If frmModel.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Model lines keep the code in field 7 and the description in field 8, appended at
                ' the count of field 7 plus one.
                Dim LineNo As Integer = dms.Dcount("Kit", 7) + 1
                dms.data("Kit", 7, LineNo) = frmModel.ModelCode
                dms.data("Kit", 8, LineNo) = frmModel.Description
                dms.RefreshControls()
                populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnAddModel_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the model at position RowNo + 1 from fields 7 and 8 after confirmation.
    ''' </summary>
    Private Sub rptModels_RowSelected(ByVal RowNo As Integer)
        Try
            If clsDmsData.DmsMsgbox("Delete Model from Kit?", MsgBoxStyle.YesNo, "Kit Maintenance") = MsgBoxResult.Yes Then
                dms.Delete("Kit", 7, RowNo + 1)
                dms.Delete("Kit", 8, RowNo + 1)
                dms.RefreshControls()
                populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_rptModels_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim frmJob As New frmAddJobToKit
            If frmJob.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Job lines keep the code in field 5 and the description in field 6, appended at
                ' the count of field 5 plus one.
                Dim LineNo As Integer = dms.Dcount("Kit", 5) + 1
                dms.data("Kit", 5, LineNo) = frmJob.JobCode
                dms.data("Kit", 6, LineNo) = frmJob.Description
                dms.RefreshControls()
                populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnAddJob_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the embedded search form closes this form as well.
    ''' </summary>
    Private Sub frmSearch_Close() Handles frmSearch.Closed
        Me.Close()
    End Sub

    Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Saves the current kit under its existing number, then gives the in-memory record a
            ' new PARTS.KIT number. The copy exists only until it is saved, and a failed save
            ' leaves the number unchanged.
            If clsDmsData.DmsMsgbox("Create a duplicate of this kit?", MsgBoxStyle.YesNo, "Duplicate Kit") = MsgBoxResult.No Then Exit Sub
            If Not Save() Then Exit Sub
            dms.data("Kit", 1) = dms.GetNextNumber("PARTS.KIT")
            dms.RefreshControls()
            dms.RefreshControls()
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnDuplicate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptJobCodes_RowSelected(ByVal RowNo As Integer)

    End Sub

    Private Sub btnAddSubKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' A separate search dialog whose KitSelected event feeds AddKit, with CloseOnSelect
            ' set so it returns once a kit is picked.
            Dim frmSubKit As New frmPartsSearchKit
            AddHandler frmSubKit.KitSelected, AddressOf AddKit
            frmSubKit.CloseOnSelect = True
            frmSubKit.ShowDialog()
            frmSubKit.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnAddSubKit_Click - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Appends the chosen kit number to field 22 and fetches that kit through WIN.PARTS.GET.KIT. At
    ''' the same position it stores the sub-kit's fields 20 and 21 joined by "/" in field 23, and
    ''' its field 9 in field 24. With no sub-kits yet, Ndx is 1.
    ''' </summary>
    Private Sub AddKit(ByVal KitNo As String)
        Try
            Dim Ndx As Integer = dms.Dcount("Kit", 22) + 1
            dms.data("Kit", 22, Ndx) = KitNo
            dms.CreateRecordOnly("Subkit")
            dms.data("Subkit", 1) = KitNo
            dms.record("Subkit") = dms.CallProg("WIN.PARTS.GET.KIT", dms.record("Subkit"))
            dms.data("Kit", 23, Ndx) = dms.data("Subkit", 20) & "/" & dms.data("Subkit", 21)
            dms.data("Kit", 24, Ndx) = dms.data("Subkit", 9)
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_AddKit - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintKit.Click
        Try
            ' The kit is saved first, so the document is built for the stored kit number in field
            ' 1; a failed save prints nothing.
            If Not Save() Then Exit Sub
            Dim Func As New DmsObjects.Functions
            Func.GetDocument("KIT", dms.data("Kit", 1), True, dmsuser.BranchNo)
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnPrintKit_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes position RowNo + 1 from fields 22 to 24 together, keeping the sub-kit lists aligned.
    ''' </summary>
    Private Sub rptSubKits_RowSelected(ByVal RowNo As Integer)
        Try
            If clsDmsData.DmsMsgbox("Remove Sub Kit?", MsgBoxStyle.YesNo, "Remove Sub Kit?") = MsgBoxResult.Yes Then
                dms.Delete("Kit", 22, RowNo + 1)
                dms.Delete("Kit", 23, RowNo + 1)
                dms.Delete("Kit", 24, RowNo + 1)
                populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_rptSubKits_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Field 26 holds the part number to open; when it is empty the button does nothing.
            If dms.data("Kit", 26) = "" Then Exit Sub
            Dim Parts As New Parts
            Parts.ViewPart(dms.data("Kit", 26))
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_btnViewProduct_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the department changes which category list applies, so the lookup names are
    ''' rebuilt.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles txtDepartment.DmsChanged
        Try
            PopulateLookups()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds lookup names from department (28) and category (29). With 28 = "A" and 29 = "B" the
    ''' names become "RETAIL.CATEGORY.A" and "RETAIL.SUB.CATEGOR.A.B". An empty field leaves that
    ''' control's previous lookup name in place. Called from populate and whenever the department or
    ''' category changes.
    ''' </summary>
    Private Sub PopulateLookups()
        Try
            If dms.data("Kit", 28) <> "" Then txtCategory.LookupItemName = "RETAIL.CATEGORY." & dms.data("Kit", 28)
            If dms.data("Kit", 29) <> "" Then txtSubCategory.LookupItemName = "RETAIL.SUB.CATEGOR." & dms.data("Kit", 28) & "." & dms.data("Kit", 29)
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_PopulateLookups - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new category changes the sub-category lookup name, which depends on both fields 28 and 29.
    ''' </summary>
    Private Sub txtCategory_DmsChanged() Handles txtCategory.DmsChanged
        Try
            PopulateLookups()
        Catch ex As Exception
            WriteDiagnostics("frmRetailKitsMaintenance_txtCategory_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

End Class
