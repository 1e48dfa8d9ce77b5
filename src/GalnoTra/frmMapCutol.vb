' Edits nominal-ledger mapping data in two places. The Summary record holds which franchises,
' sales/service/parts categories, makes, models and job types are ticked. The NominalData record
' holds per-department flags for one nominal code. A background thread opens every record at load,
' and then the UI thread enables the tabs. Each tab fills its checklist when selected, and each
' row select or deselect toggles that row number in its part of Summary. The flag editor runs in
' order: DmsButton1 opens a code on its default row, btnLoad may switch to a department row, and
' DmsButton2 writes the flags back. On closing, Summary is written, and a rebuild program runs if
' Summary differs from the copy taken at load.
Imports DorleVo
Friend Class frmMapCutol
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Value position used in NominalData attributes 3 to 9 for the flags being edited. Position 1
    ''' is the default row, whose department in attribute 9 is "0". Other departments sit at
    ''' position 2 or above.
    ''' </summary>
    Private vmc As Integer = 1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    ''' <summary>
    ''' Position within Summary attribute 3 of the make whose models tblModel shows. The same
    ''' position indexes that make's model list in attribute 4. 0 means no ticked make is current.
    ''' </summary>
    Private CurrentMake As Integer

    Private Sub frmMapCutol_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            ' Tabs stay disabled until loaddata has opened every record the tab handlers read.
            ' Loading runs on its own thread so the form can show meanwhile. If loaddata fails,
            ' EnableTabs is never invoked and the tabs stay disabled.
            Me.TabControl1.Enabled = False

            'Create new thread
            Dim aThread As New System.Threading.Thread(AddressOf loaddata)

            'Launch thread
            aThread.Start()


        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub loaddata()
        Try

            ' Summary is read with a lock because the tab handlers edit it in place and closing
            ' writes it back.
            dms.createrecord("Summary", "PARAMETERS", "NOMINAL.SUMMARY.CONTROLS", clsDmsData.ReadAction.ReadLock)

            ' SummaryBak keeps a copy of Summary as it was at load. Closing compares the two
            ' strings to decide whether a rebuild is needed.
            dms.createrecord("SummaryBak", "PARAMETERS", "JUNK", clsDmsData.ReadAction.WriteLock)
            dms.Set_record("SummaryBak", dms.get_record("Summary"))

            ' In each tab the row number is the position in one of these lists, and that number is
            ' what gets stored in Summary.
            dms.createrecord("FranchiseList", "PROFILE.TABLES", "FRANCHISE", clsDmsData.ReadAction.ReadOnly)
            dms.createrecord("SalesCat", "PROFILE.TABLES", "S1", clsDmsData.ReadAction.ReadOnly)
            dms.createrecord("ServiceCat", "PROFILE.TABLES", "W1", clsDmsData.ReadAction.ReadOnly)
            dms.createrecord("PartsCat", "PROFILE.TABLES", "P1", clsDmsData.ReadAction.ReadOnly)

            ' JobType and DeptLookup are built in memory rather than read. JobType's five fixed
            ' entries give the job-type tab positions 1 to 5, which are stored in Summary
            ' attribute 5.
            dms.createrecord("JobType", "PARAMETERS", "JUNK", clsDmsData.ReadAction.WriteLock)
            dms.createrecord("MakeList", "MODEL.DATA", "MAKES", clsDmsData.ReadAction.ReadOnly)
            dms.createrecord("DeptLookup", "PARAMETERS", "JUNK", clsDmsData.ReadAction.WriteLock)
            ' DeptLookup starts at "0", which btnLoad maps to the default row, vmc 1.
            dms.set_data("DeptLookup", 1, 0, 0, "0")

            dms.set_data("JobType", 1, 1, 0, "Customer")
            dms.set_data("JobType", 1, 2, 0, "Warranty")
            dms.set_data("JobType", 1, 3, 0, "Internal")
            dms.set_data("JobType", 1, 4, 0, "Sales Department")
            dms.set_data("JobType", 1, 5, 0, "Insurance Company")

            ' Controls must be changed on the UI thread, so enabling goes through Invoke. The
            ' worker waits until EnableTabs returns.
            Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf EnableTabs))

        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol.loaddata() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Department selection and btnLoad stay off until a nominal code is opened with DmsButton1.
    ''' </summary>
    Private Sub EnableTabs()
        Me.lstDepartment.Enabled = False
        Me.btnLoad.Enabled = False
        Me.TabControl1.Enabled = True
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            ' Opens the nominal code named by the Nominal field with a write lock. It then resets
            ' to the default row (vmc 1, department "0") so every opened code starts on its
            ' default flags.
            dms.createrecord("NominalData", "NOMINAL.CODE", dms.get_data("Nominal", 1, 0, 0), DorleVo.clsDmsData.ReadAction.WriteLock)
            Me.vmc = 1
            dms.set_data("DeptLookup", 1, 0, 0, "0")
            ' Boxes are loaded before btnLoad and lstDepartment are enabled below, because
            ' changing a box can fire cbFran_CheckedChanged, which disables them again.
            Me.SetCheckBoxes()

            ' Enters edit mode. The code list and DmsButton1 are locked so the opened code cannot
            ' change under unsaved edits.
            cbFran.enabled = True
            cbCategory.enabled = True
            cbMake.enabled = True
            cbModel.enabled = True
            cbJobType.enabled = True
            cbStats.enabled = True
            Me.DmsButton1.Enabled = False
            Me.DmsButton2.Enabled = True
            Me.DmsItemList1.Enabled = False
            Me.btnLoad.Enabled = True
            Me.lstDepartment.Enabled = True

        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol.DmsButton1_Click() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Maps NominalData attributes 3 to 8 at position vmc to the six boxes: 3 franchise, 4
    ''' category, 5 make, 6 model, 7 job type, 8 stats. Only a stored 1 ticks a box; 0, blank or any
    ''' other number leaves it clear. For example, with vmc 2 and attribute 5 holding 1 at position
    ''' 2, cbMake is ticked.
    ''' </summary>
    Private Sub SetCheckBoxes()
        Try
            If dms.get_datanumeric("NominalData", 3, Me.vmc, 0) = 1 Then
                cbFran.Checked = True
            Else
                cbFran.Checked = False
            End If
            If dms.get_datanumeric("NominalData", 4, Me.vmc, 0) = 1 Then
                cbCategory.Checked = True
            Else
                cbCategory.Checked = False
            End If
            If dms.get_datanumeric("NominalData", 5, Me.vmc, 0) = 1 Then
                cbMake.Checked = True
            Else
                cbMake.Checked = False
            End If
            If dms.get_datanumeric("NominalData", 6, Me.vmc, 0) = 1 Then
                cbModel.Checked = True
            Else
                cbModel.Checked = False
            End If
            If dms.get_datanumeric("NominalData", 7, Me.vmc, 0) = 1 Then
                cbJobType.Checked = True
            Else
                cbJobType.Checked = False
            End If
            If dms.get_datanumeric("NominalData", 8, Me.vmc, 0) = 1 Then
                cbStats.Checked = True
            Else
                cbStats.Checked = False
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol.SetCheckBoxes() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Writes each box back as 1 or 0 at the same attribute and position that SetCheckBoxes read,
    ''' so reopening the code shows the same ticks.
    ''' </summary>
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            If cbFran.Checked Then
                dms.set_datanumeric("NominalData", 3, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 3, Me.vmc, 0, 0)
            End If
            If cbModel.Checked Then
                dms.set_datanumeric("NominalData", 6, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 6, Me.vmc, 0, 0)
            End If
            If cbJobType.Checked Then
                dms.set_datanumeric("NominalData", 7, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 7, Me.vmc, 0, 0)
            End If
            If cbMake.Checked Then
                dms.set_datanumeric("NominalData", 5, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 5, Me.vmc, 0, 0)
            End If
            If cbCategory.Checked Then
                dms.set_datanumeric("NominalData", 4, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 4, Me.vmc, 0, 0)
            End If
            If cbStats.Checked Then
                dms.set_datanumeric("NominalData", 8, Me.vmc, 0, 1)
            Else
                dms.set_datanumeric("NominalData", 8, Me.vmc, 0, 0)
            End If

            If dms.RecordExists("NominalData") Then
                dms.WriteRecord("NominalData")
            End If

            ' Leaves edit mode, the reverse of DmsButton1_Click, so another code can be picked
            ' from DmsItemList1.
            cbFran.enabled = False
            cbCategory.enabled = False
            cbMake.enabled = False
            cbModel.enabled = False
            cbJobType.enabled = False
            cbStats.enabled = False
            Me.DmsButton1.Enabled = True
            Me.DmsButton2.Enabled = False
            Me.DmsItemList1.Enabled = True
            Me.lstDepartment.Enabled = False
            Me.btnLoad.Enabled = False
        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol.DmsButton2_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Summary is written on every close. The rebuild runs only if its whole string differs from
    ''' SummaryBak, and order counts. For example, attribute 1 holding "2","5", then unticking and
    ''' reticking 2, gives "5","2", so a rebuild runs.
    ''' </summary>
    Private Sub frmMapCutol_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            dms.WriteRecord("Summary")

            If dms.get_record("Summary").StringVal <> dms.get_record("SummaryBak").StringVal Then
                clsDmsData.DmsMsgbox("Nominal Ledger Summary requires Rebuilding - this may take some time, click to continue", MsgBoxStyle.OkOnly, Nothing)
                dms.CallProg("WIN.BUILD.NOMINAL.SUMMARY", dms.get_record("Summary"))
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol_Closing() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Column 1 is the list position and column 2 its description. A row is ticked when its
    ''' position appears among Summary attribute 1's values, because locate returns a value
    ''' position, or 0 when absent.
    ''' </summary>
    Private Sub PopulateFranchise()
        Dim tbl As DmsTable
        Try
            Dim fcount As Integer = dms.get_Dcount("FranchiseList", 1, 0)

            tbl = Me.tblFranchise

            'just populate a table column control detailing the franchise
            'tick those franchises appropriate

            Dim i As Integer

            With tbl
                .ClearTable()

                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColHeaderDesc(2) = "Franchise Description"


                .ColWidth(1) = 50
                .ColWidth(2) = 200
                .Checked = True

                .resizeTable()

                For i = 1 To fcount

                    ' Table row i matches list position i, which the RowSelected handlers rely on
                    ' when they store RowNo.
                    .AddRow(New String() {CStr(i), dms.get_data("FranchiseList", 1, i, 0)}, False, False)


                    If dms.locate("Summary", CStr(i), 1, 0) <> 0 Then
                        .RowChecked(i) = True

                    Else
                        .RowChecked(i) = False

                    End If


                Next

            End With
            tbl = Nothing

        Catch ex As Exception
            Me.WriteDiagnostics("DmsAccouns.frmMapCutol.PopulateFranchise() - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' Select and deselect both act as a toggle. An absent row number is added, with -1 as the
    ''' position of a new value. A present one is deleted at the position locate returned. For
    ''' example, with attribute 1 holding "3","7", clicking row 7 makes locate return 2, and value 2
    ''' is deleted.
    ''' </summary>
    Private Sub tblFranchise_RowSelected(ByVal RowNo As Integer) Handles tblFranchise.RowDeselected, tblFranchise.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 1, 0)

        If keyItem = 0 Then
            dms.set_data("Summary", 1, -1, 0, CStr(RowNo))
        Else
            dms.Delete("Summary", 1, keyItem, 0)
        End If
    End Sub


    ''' <summary>
    ''' Sales categories are subvalues under Summary attribute 2, value 1. Service and parts use
    ''' values 2 and 3, so these three tabs share one attribute.
    ''' </summary>
    Private Sub PopulateSalesCat()
        Dim fcount As Integer = dms.get_Dcount("SalesCat", 1, 0)
        Dim tbl As DmsTable = Me.tblSalesCat

        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Sales Category"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To fcount

                .AddRow(New String() {dms.get_data("SalesCat", 1, i, 0)}, False, False)


                If dms.locate("Summary", CStr(i), 2, 1) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing

    End Sub
    Private Sub tblSalesCat_RowSelected(ByVal RowNo As Integer) Handles tblSalesCat.RowDeselected, tblSalesCat.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 2, 1)

        If keyItem = 0 Then
            ' -1 at the subvalue position adds a new subvalue under value 1.
            dms.set_data("Summary", 2, 1, -1, CStr(RowNo))
        Else
            dms.Delete("Summary", 2, 1, keyItem)
        End If
    End Sub

    Private Sub PopulateServiceCat()
        Dim fcount As Integer = dms.get_Dcount("ServiceCat", 1, 0)
        Dim tbl As DmsTable = Me.tblServiceCat

        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Service Category"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To fcount

                .AddRow(New String() {dms.get_data("ServiceCat", 1, i, 0)}, False, False)


                If dms.locate("Summary", CStr(i), 2, 2) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing

    End Sub
    Private Sub tblServiceCat_RowSelected(ByVal RowNo As Integer) Handles tblServiceCat.RowDeselected, tblServiceCat.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 2, 2)

        If keyItem = 0 Then
            dms.set_data("Summary", 2, 2, -1, CStr(RowNo))
        Else
            dms.Delete("Summary", 2, 2, keyItem)
        End If
    End Sub

    Private Sub PopulatePartsCat()
        Dim fcount As Integer = dms.get_Dcount("PartsCat", 1, 0)
        Dim tbl As DmsTable = Me.tblPartsCat

        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Parts Category"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To fcount

                .AddRow(New String() {dms.get_data("PartsCat", 1, i, 0)}, False, False)

                If dms.locate("Summary", CStr(i), 2, 3) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing

    End Sub
    Private Sub tblPartsCat_RowSelected(ByVal RowNo As Integer) Handles tblPartsCat.RowDeselected, tblPartsCat.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 2, 3)

        If keyItem = 0 Then
            dms.set_data("Summary", 2, 3, -1, CStr(RowNo))
        Else
            dms.Delete("Summary", 2, 3, keyItem)
        End If
    End Sub

    ''' <summary>
    ''' Job types are the five in-memory entries from loaddata, checked against Summary attribute 5.
    ''' </summary>
    Private Sub PopulateJobType()
        Dim jcount As Integer = dms.get_Dcount("JobType", 1, 0)
        Dim tbl As DmsTable = Me.tblJobType

        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Job Type"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To jcount

                .AddRow(New String() {dms.get_data("JobType", 1, i, 0)}, False, False)

                If dms.locate("Summary", CStr(i), 5, 0) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing

    End Sub

    Private Sub tblJobType_RowSelected(ByVal RowNo As Integer) Handles tblJobType.RowDeselected, tblJobType.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 5, 0)

        If keyItem = 0 Then
            dms.set_data("Summary", 5, -1, 0, CStr(RowNo))
        Else
            dms.Delete("Summary", 5, keyItem, 0)
        End If
    End Sub

    ''' <summary>
    ''' Makes are checked against Summary attribute 3. The model table is cleared first because it
    ''' belongs to CurrentMake, and only a make tick or click refills it.
    ''' </summary>
    Private Sub PopulateVehicle()
        Dim fcount As Integer = dms.get_Dcount("MakeList", 1, 0)
        Dim tb As DmsTable = Me.tblModel
        tb.ClearTable()

        Dim tbl As DmsTable = Me.tblMake
        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Make"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To fcount

                .AddRow(New String() {dms.get_data("MakeList", 1, i, 0)}, False, False)

                If dms.locate("Summary", CStr(i), 3, 0) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing
    End Sub
    ''' <summary>
    ''' Ticking a make adds it, makes its new position current, and shows its models. Unticking
    ''' deletes it from attribute 3 and deletes the same position in attribute 4, keeping the two
    ''' attributes aligned, then adjusts CurrentMake for the shift. For example, with three makes
    ''' and CurrentMake 3, removing position 2 makes CurrentMake 2; removing position 3 gives 0 and
    ''' clears the models.
    ''' </summary>
    Private Sub tblMake_RowSelected(ByVal RowNo As Integer) Handles tblMake.RowDeselected, tblMake.RowSelected
        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 3, 0)

        If keyItem = 0 Then
            dms.set_data("Summary", 3, -1, 0, CStr(RowNo))
            Me.CurrentMake = dms.locate("Summary", CStr(RowNo), 3, 0)
            Me.PopulateModel(RowNo)


        Else
            dms.Delete("Summary", 3, keyItem, 0)
            dms.Delete("Summary", 4, keyItem, 0)
            If keyItem = Me.CurrentMake Then
                Me.CurrentMake = 0
                Me.tblModel.ClearTable()
            ElseIf keyItem < Me.CurrentMake Then
                Me.CurrentMake -= 1
            End If
        End If

    End Sub
    ''' <summary>
    ''' MakeNo is the make's list row and names its model list "n.MODELS". Ticks come from attribute
    ''' 4 at value CurrentMake, so CurrentMake must already be this make's position in attribute 3.
    ''' </summary>
    Private Sub PopulateModel(ByVal MakeNo As Integer)

        dms.createrecord("ModelList", "MODEL.DATA", CStr(MakeNo) & ".MODELS", clsDmsData.ReadAction.ReadOnly)
        Dim fcount As Integer = dms.get_Dcount("ModelList", 1, 0)
        Dim tbl As DmsTable = Me.tblModel

        'just populate a table column control detailing the franchise
        'tick those franchises appropriate

        Dim i As Integer

        With tbl
            .ClearTable()

            .Cols = 1
            .ColHeaderDesc(1) = "Model"


            .ColWidth(1) = 200
            .Checked = True

            .resizeTable()

            For i = 1 To fcount

                .AddRow(New String() {dms.get_data("ModelList", 1, i, 0)}, False, False)

                If dms.locate("Summary", CStr(i), 4, CurrentMake) <> 0 Then
                    .RowChecked(i) = True

                Else
                    .RowChecked(i) = False

                End If


            Next

        End With
        tbl = Nothing
    End Sub

    ''' <summary>
    ''' Model row numbers are subvalues under attribute 4 at value CurrentMake, toggled like the
    ''' other tabs.
    ''' </summary>
    Private Sub tblModel_RowSelected(ByVal RowNo As Integer) Handles tblModel.RowDeselected, tblModel.RowSelected

        Dim keyItem As Integer

        keyItem = dms.locate("Summary", CStr(RowNo), 4, Me.CurrentMake)

        If keyItem = 0 Then
            dms.set_data("Summary", 4, Me.CurrentMake, -1, CStr(RowNo))
        Else
            dms.Delete("Summary", 4, Me.CurrentMake, keyItem)
        End If
    End Sub

    ''' <summary>
    ''' A tab is refilled from Summary each time it is selected, so it shows ticks as they stand
    ''' now. Page names not listed do nothing.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Select Case TabControl1.SelectedTabPage.Name
            Case "tabFranchise" : Me.PopulateFranchise()
            Case "tabSalesCat" : Me.PopulateSalesCat()
            Case "tabServiceCat" : Me.PopulateServiceCat()
            Case "tabPartsCat" : Me.PopulatePartsCat()
            Case "tabJobType" : Me.PopulateJobType()
            Case "tabVehicle" : Me.PopulateVehicle()
        End Select
    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub lstDepartment_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles lstDepartment.Validating

    End Sub

    ''' <summary>
    ''' Chooses the flag row for the department in DeptLookup. Otherwise the department is found in
    ''' attribute 9, or, if absent, takes the next position after the count. Position 1 is never
    ''' given to a department. For example, attribute 9 holding "0","10" with department "20" gives
    ''' count 2, so vmc is 3. An empty attribute 9 gives 1, raised to 2.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        ' Only one department can be loaded per opened code; DmsButton1 re-enables these controls.
        Me.btnLoad.Enabled = False
        Me.lstDepartment.Enabled = False

        Dim dept As String

        dept = dms.get_data("DeptLookup", 1, 0, 0)

        If dept = "0" Then
            Me.vmc = 1
        Else
            Me.vmc = dms.locate("NominalData", dept, 9, 0)
            If Me.vmc = 0 Then
                Me.vmc = dms.get_Dcount("NominalData", 9, 0) + 1
            End If
            If Me.vmc = 1 Then Me.vmc = 2
        End If

        ' The department is stored at vmc before saving, so a new department claims its position.
        ' A new row has no flags, so its boxes show clear.
        dms.set_data("NominalData", 9, Me.vmc, 0, dept)
        Me.SetCheckBoxes()
    End Sub

    ''' <summary>
    ''' Any flag edit locks department switching, because loading another row would overwrite the
    ''' boxes and lose unsaved ticks.
    ''' </summary>
    Private Sub cbFran_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFran.CheckedChanged, cbCategory.CheckedChanged, cbMake.CheckedChanged, cbModel.CheckedChanged, cbJobType.CheckedChanged, cbJobType.CheckedChanged, cbStats.CheckedChanged
        Me.btnLoad.Enabled = False
        Me.lstDepartment.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows models only for a ticked make. Otherwise CurrentMake becomes 0 and the model table is
    ''' cleared, so model ticks cannot be stored against an unticked make.
    ''' </summary>
    Private Sub tblMake_RowClick(ByVal RowNo As Integer) Handles tblMake.RowClick
        Me.CurrentMake = dms.locate("Summary", CStr(RowNo), 3, 0)
        If Me.CurrentMake = 0 Then
            Me.tblModel.ClearTable()
            Exit Sub
        End If
        Me.PopulateModel(RowNo)
    End Sub

End Class
