' Maintains parts kits. A kit search form embedded in the search tab lets the user pick or create
' a kit. The edit tab then shows the kit's parts, models, job codes and sub-kits in grids, all
' built from the single "Kit" record held by dms. Each add, edit or delete changes that record in
' memory and then calls populate to rebuild every grid. Edits reach the back end only when Save
' passes the record to WIN.PARTS.KITS.SAVE, and Print and Duplicate both run Save first. When the
' form is opened with a kit number, it loads that kit at once and closes itself after a successful
' save.
Imports DorleVo.DmsTextBox
Imports DorleVo.DmsMessages
Imports DorleVo
Imports DmsObjects
Public Class frmPartsKitsMaintenance
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Kit number given to the second constructor. When it is non-empty, Load opens that kit
    ''' directly and a successful save closes the form instead of returning to the search tab.
    ''' </summary>
    Private _Kit As String

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Opens with no kit preselected, so _Kit stays Nothing, which compares equal to "" and leaves
    ''' the form on the search tab.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal KitNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        _Kit = KitNo

    End Sub

#End Region

    Private WithEvents frmSearch As New frmPartsSearchKit

    ''' <summary>
    ''' Hosts the search form inside tabSearch before any kit is selected, so its CreateNew,
    ''' KitSelected and Closed events can drive this form.
    ''' </summary>
    Private Sub frmPartsKitsMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            frmSearch.MakeContained(Me.tabSearch)
            frmSearch.Show()

            ' A kit number passed in skips the search step entirely.
            If _Kit <> "" Then Selectkit(_Kit)


        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "frmPartsKitsMaintenance_Load" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles tabSearch.Click

    End Sub

    ''' <summary>
    ''' Starts an empty Kit record, and only field 1 is filled, with the next number from the
    ''' PARTS.KIT sequence; the kit is not stored until Save succeeds.
    ''' </summary>
    Private Sub frmSearch_CreateNew() Handles frmSearch.CreateNew
        Try
            dms.CreateRecordOnly("Kit")

            dms.data("Kit", 1, 0, 0) = dms.GetNextNumber("PARTS.KIT")

            TabControl1.SelectedTabPage = tabEdit

            populate()


        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "frmSearch_CreateNew" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub


    Private Sub frmSearch_KitSelected(KitNo As String) Handles frmSearch.KitSelected
        Try
            Selectkit(KitNo)
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "frmSearch_KitSelected" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the kit number into field 1 of a scratch "tmp" record and sends it to
    ''' WIN.PARTS.GET.KIT. The returned record replaces "Kit" wholesale before the grids are
    ''' rebuilt.
    ''' </summary>
    Private Sub Selectkit(ByVal KitNo As String)
        Try
            dms.CreateRecordOnly("Kit")
            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1, 0, 0) = KitNo
            dms.record("Kit") = dms.CallProg("WIN.PARTS.GET.KIT", dms.record("tmp"))

            TabControl1.SelectedTabPage = tabEdit
            'populate textboxes etc here
            populate()


        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "Selectkit" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a successful save, the Kit record is reset and the user is sent back to search. A
    ''' failed save leaves both the record and the edit tab as they were, so nothing is lost.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            If Not Save() Then Exit Sub

            dms.resetrecord("Kit")
            dms.RefreshControls()
            TabControl1.SelectedTabPage = tabSearch
            If _Kit <> "" Then Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnSave_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stamps fields 11 and 12 with staff number and date only while field 11 is still empty, so
    ''' they keep the first saver. Fields 13, 14 and 33 are overwritten on every save. Returns True
    ''' only when field 1 of the result is "1"; otherwise field 2 of the result is shown as the
    ''' error text.
    ''' </summary>
    Private Function Save() As Boolean
        Try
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
            WriteDiagnostics("frmPartsKitsMaintenance_" & "Save" &
                             " - " & "Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each grid call takes the field numbers that make its columns, then matching header and width
    ''' strings, so all three arrays must be the same length and in the same order. For example,
    ''' rptModels shows fields 7 and 8 as Model Code and Description.
    ''' </summary>
    Private Sub populate()

        Try
            rptParts.PopulateToDynArray(dms.record("kit"), New Integer() {2, 4, 3, 17, 18, 19}, New String() {"Part No", "Description", "Qty", "Price", "Franchise", "Note"}, New String() {"100", "100", "R80", "R80", "80", "80"})
            rptParts.PopulateToDynArray(dms.record("kit"), New Integer() {2, 4, 3, 17, 18, 19}, New String() {"Part No", "Description", "Qty", "Price", "Franchise", "Note"}, New String() {"100", "100", "R80", "R80", "80", "80"})
            rptModels.PopulateToDynArray(dms.record("kit"), New Integer() {7, 8}, New String() {"Model Code", "Description"}, New String() {"100", "100"})
            rptJobCodes.PopulateToDynArray(dms.record("kit"), New Integer() {5, 6}, New String() {"Job Code", "Description"}, New String() {"100", "100"})
            rptSubKits.PopulateToDynArray(dms.record("kit"), New Integer() {22, 23, 24}, New String() {"No", "Ref", "Description"}, New String() {"100", "100", "100"})

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "populate" &
                             " - " & "Error: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Appends the new part after the last existing value of field 2. If Dcount returns 3, the new
    ''' part goes to position 4 of fields 2, 3, 4, 17, 18 and 19, keeping the six columns aligned.
    ''' </summary>
    Private Sub btnAddPart_Click(sender As Object, e As EventArgs) Handles btnAddPart.Click
        Try
            Dim newPart As New frmAddPartToKit()
            If newPart.ShowDialog() = DialogResult.OK Then

                Dim nextLine As Integer = dms.Dcount("Kit", 2) + 1

                dms.data("Kit", 2, nextLine) = newPart.PartNo
                dms.data("Kit", 3, nextLine) = newPart.Qty
                dms.data("Kit", 4, nextLine) = newPart.Description
                dms.data("Kit", 17, nextLine) = newPart.Price
                dms.data("Kit", 18, nextLine) = newPart.Franchise
                dms.data("Kit", 19, nextLine) = newPart.Note
                dms.RefreshControls()
                populate()

            End If
            newPart.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnAddPart_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Grid rows are counted from zero, while record values are counted from one, hence RowNo + 1.
    ''' Only part number, quantity and note are loaded into the dialog before it opens.
    ''' </summary>
    Private Sub rptParts_RowSelected(RowNo As Integer) Handles rptParts.RowSelected
        Try
            Dim editpart As New frmAddPartToKit()
            editpart.PartNo = dms.data("Kit", 2, RowNo + 1)
            editpart.Qty = dms.data("Kit", 3, RowNo + 1)
            editpart.Note = dms.data("Kit", 19, RowNo + 1)


            ' Yes means remove the part, and all six columns are deleted at the same position so
            ' later rows stay aligned. Any other result writes all six columns back from the
            ' dialog's properties.
            If editpart.ShowDialog = DialogResult.Yes Then
                dms.Delete("Kit", 2, RowNo + 1)
                dms.Delete("Kit", 3, RowNo + 1)
                dms.Delete("Kit", 4, RowNo + 1)
                dms.Delete("Kit", 17, RowNo + 1)
                dms.Delete("Kit", 18, RowNo + 1)
                dms.Delete("Kit", 19, RowNo + 1)
            Else
                dms.data("Kit", 2, RowNo + 1) = editpart.PartNo
                dms.data("Kit", 3, RowNo + 1) = editpart.Qty
                dms.data("Kit", 4, RowNo + 1) = editpart.Description
                dms.data("Kit", 17, RowNo + 1) = editpart.Price
                dms.data("Kit", 18, RowNo + 1) = editpart.Franchise
                dms.data("Kit", 19, RowNo + 1) = editpart.Note

            End If
            editpart.Dispose()
            editpart = Nothing
            dms.RefreshControls()

            populate()
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "rptParts_RowSelected" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tabEdit_Click(sender As Object, e As EventArgs) Handles tabEdit.Click

    End Sub

    ''' <summary>
    ''' Adds a model at the next position after the existing values of field 7, storing code and
    ''' description side by side.
    ''' </summary>
    Private Sub btnAddModel_Click(sender As Object, e As EventArgs) Handles btnAddModel.Click
        Try
            Dim newModel As New frmAddModelToKit()
            If newModel.ShowDialog() = DialogResult.OK Then

                Dim nextLine As Integer = dms.Dcount("Kit", 7) + 1

                dms.data("Kit", 7, nextLine) = newModel.ModelCode
                dms.data("Kit", 8, nextLine) = newModel.Description

                dms.RefreshControls()
                populate()

            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnAddModel_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a model row offers only deletion. Fields 7 and 8 are both removed at the same
    ''' position so codes and descriptions stay paired.
    ''' </summary>
    Private Sub rptModels_RowSelected(RowNo As Integer) Handles rptModels.RowSelected
        Try
            Dim Response = clsDmsData.DmsMsgbox("Delete Model from Kit?", MsgBoxStyle.YesNo, "Kit Maintenance")
            If Response = vbYes Then
                dms.Delete("Kit", 7, RowNo + 1)
                dms.Delete("Kit", 8, RowNo + 1)

                dms.RefreshControls()
                populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "rptModels_RowSelected" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a job code the same way as a model, using fields 5 and 6 with the position taken from
    ''' the count of field 5.
    ''' </summary>
    Private Sub btnAddJob_Click(sender As Object, e As EventArgs) Handles btnAddJob.Click
        Try
            Dim newJob As New frmAddJobToKit()
            If newJob.ShowDialog() = DialogResult.OK Then

                Dim nextLine As Integer = dms.Dcount("Kit", 5) + 1

                dms.data("Kit", 5, nextLine) = newJob.JobCode
                dms.data("Kit", 6, nextLine) = newJob.Description

                dms.RefreshControls()
                populate()

            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnAddJob_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the embedded search form also closes this host form.
    ''' </summary>
    Private Sub frmSearch_Close() Handles frmSearch.Closed
        Me.Close()
    End Sub

    ''' <summary>
    ''' The current kit is saved first. Field 1 then gets a fresh number, so the record in memory
    ''' becomes the copy, which is not stored until the next Save.
    ''' </summary>
    Private Sub btnDuplicate_Click(sender As Object, e As EventArgs) Handles btnDuplicate.Click
        Try
            If clsDmsData.DmsMsgbox("Create a duplicate of this kit?", MsgBoxStyle.YesNo, "Duplicate Kit") = vbNo Then Exit Sub

            If Not Save() Then Exit Sub
            dms.data("Kit", 1) = dms.GetNextNumber("PARTS.KIT")

            dms.RefreshControls()

            dms.RefreshControls()
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnDuplicate_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptJobCodes_RowSelected(RowNo As Integer) Handles rptJobCodes.RowSelected

    End Sub

    ''' <summary>
    ''' Opens a second, separate search form as a dialog. Its KitSelected event calls AddKit, and
    ''' CloseOnSelect is set so that a choice can close the dialog.
    ''' </summary>
    Private Sub btnAddSubKit_Click(sender As Object, e As EventArgs) Handles btnAddSubKit.Click
        Try
            Dim frmSelect As New frmPartsSearchKit
            AddHandler frmSelect.KitSelected, AddressOf AddKit
            frmSelect.CloseOnSelect = True
            frmSelect.ShowDialog()
            frmSelect.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnAddSubKit_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the chosen kit number in field 22 at the next position, then fetches that kit
    ''' through WIN.PARTS.GET.KIT into a separate "Subkit" record to fill the reference and
    ''' description columns.
    ''' </summary>
    Private Sub AddKit(ByVal KitNo As String)
        Try
            Dim Nline = dms.Dcount("Kit", 22) + 1
            dms.data("Kit", 22, Nline) = KitNo

            dms.CreateRecordOnly("Subkit")
            dms.data("Subkit", 1) = KitNo
            dms.record("Subkit") = dms.CallProg("WIN.PARTS.GET.KIT", dms.record("Subkit"))


            ' The reference joins sub-kit fields 20 and 21 with a slash, so "A" and "12" become
            ' "A/12".
            dms.data("Kit", 23, Nline) = dms.data("Subkit", 20) & "/" & dms.data("Subkit", 21)
            dms.data("Kit", 24, Nline) = dms.data("Subkit", 9) 'Description

            populate()

        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "AddKit" &
                             " - " & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves first so the printed document is produced from the stored kit. If the save fails,
    ''' nothing is printed.
    ''' </summary>
    Private Sub btnPrintKit_Click(sender As Object, e As EventArgs) Handles btnPrintKit.Click
        Try
            If Not Save() Then Exit Sub
            Dim Tgetdoc As New Functions
            Tgetdoc.GetDocument("KIT", dms.data("Kit", 1), True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnPrintKit_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes fields 22, 23 and 24 at the same position so the sub-kit number, reference and
    ''' description stay in line.
    ''' </summary>
    Private Sub rptSubKits_RowSelected(RowNo As Integer) Handles rptSubKits.RowSelected
        Try
            Dim response = clsDmsData.DmsMsgbox("Remove Sub Kit?", MsgBoxStyle.YesNo, "Remove Sub Kit?")
            If response = vbYes Then
                dms.Delete("Kit", 22, RowNo + 1)
                dms.Delete("Kit", 23, RowNo + 1)
                dms.Delete("Kit", 24, RowNo + 1)
                populate()
            End If


        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "rptSubKits_RowSelected" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub


    Private Sub btnViewProduct_Click(sender As Object, e As EventArgs) Handles btnViewProduct.Click
        Try
            ' Does nothing when field 26 is empty.
            If dms.data("Kit", 26) = "" Then Exit Sub

            Dim ViewParts As New Parts
            Parts.ViewPart(dms.data("Kit", 26))
        Catch ex As Exception
            WriteDiagnostics("frmPartsKitsMaintenance_" & "btnViewProduct_Click" &
                             " - " & "Error: " & ex.Message)
        End Try
    End Sub
End Class
