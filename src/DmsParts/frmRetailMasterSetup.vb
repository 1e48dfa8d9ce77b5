' Edits a part's retail master record. Entering a part code loads the "Part" record through a
' server program; the user then edits category, sub-category, two linked prices and up to four
' matrix option lists, and saving writes the record back and resets the form. All of these
' handlers read and write that one shared "Part" record through Dms. A second record, "Matrix", is
' keyed from part field 16: its field 1 holds the list headings, and field N+1 holds the rows of
' heading N. Opening the form with a matrix code loads that part straight away, and saving then
' closes the form.
Imports DorleVo.DmsBase
Imports JalriTo.CustLib
Imports QualaVel.VehicleLib
Imports PrilaTec.JobLib
Imports PrideRel
Imports EvlaTo


Public Class frmRetailMasterSetup
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Stays Nothing when the parameterless constructor is used. VB compares Nothing as equal to
    ''' "", so the Load and Save checks treat that case as "no code given".
    ''' </summary>
    Private _MatrixCode As String

    Public Sub New()
        MyBase.New()
        InitializeComponent() 'This call is required by the Windows Form Designer.

    End Sub

    Public Sub New(MatrixCode As String)
        MyBase.New()
        InitializeComponent() 'This call is required by the Windows Form Designer.
        _MatrixCode = MatrixCode

    End Sub

    Private Sub frmRetailMasterSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If _MatrixCode <> "" Then
                ' The code must be in field 1 before LoadPart, which sends the whole Part record
                ' to the get program.
                dms.data("Part", 1, 0, 0) = _MatrixCode
                LoadPart()
                btnSave.Text = "Close"
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailMasterSetup_frmRetailMasterSetup_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub DmsLookup4_DmsChanged() Handles DmsLookup4.DmsChanged
        populateMatrixLookup()

    End Sub

    Private Sub populateMatrixLookup()
        Try
            ' The key appends part field 16, so the lists always follow the matrix currently held
            ' in the Part record.
            Dms.createrecord("Matrix", "PROFILE.TABLES", "RETAIL.MATRIX." & Dms.Data("Part", 16, 0, 0), DorleVo.clsDmsData.ReadAction.ReadRecord)
            Dim lblMatrix As New DorleVo.DmsLabel
            Dim tblMatrix As New DorleVo.DmsTable
            'make all tables and labels invisible
            lblMatrixDesc1.Visible = False
            lblMatrixDesc2.Visible = False
            lblMatrixDesc3.Visible = False
            lblMatrixDesc4.Visible = False
            tblMatrix1.Visible = False
            tblMatrix2.Visible = False
            tblMatrix3.Visible = False
            tblMatrix4.Visible = False
            btnAdd1.Visible = False
            btnAdd2.Visible = False
            btnAdd3.Visible = False
            btnAdd4.Visible = False


            ' Heading N (1 to 4) is paired with label N, table N and add button N. Controls for
            ' headings beyond the count stay hidden.
            For intCount = 1 To Dms.Dcount("Matrix", 1, 0)
                Select Case intCount
                    Case 1
                        lblMatrix = lblMatrixDesc1
                        tblMatrix = tblMatrix1
                        btnAdd1.Visible = True

                    Case 2
                        lblMatrix = lblMatrixDesc2
                        tblMatrix = tblMatrix2
                        btnAdd2.Visible = True

                    Case 3
                        lblMatrix = lblMatrixDesc3
                        tblMatrix = tblMatrix3
                        btnAdd3.Visible = True

                    Case 4
                        lblMatrix = lblMatrixDesc4
                        tblMatrix = tblMatrix4
                        btnAdd4.Visible = True

                End Select
                lblMatrix.Text = Dms.Data("Matrix", 1, intCount, 0)
                lblMatrix.Visible = True
                tblMatrix.Visible = True
                With tblMatrix
                    .ClearTable()

                    .Checked = True
                    .Cols = 1
                    .ColHeaderDesc(1) = "Description"
                    ' Rows for heading N come from Matrix field N+1. For example, heading 2 lists
                    ' the values of field 3. A row starts ticked when Part field 17, value N,
                    ' subvalue row holds "1".
                    For intRows = 1 To Dms.Dcount("Matrix", intCount + 1, 0)
                        .AddRow({Dms.Data("Matrix", intCount + 1, intRows, 0)}, False, False)
                        If Dms.Data("Part", 17, intCount, intRows) = "1" Then
                            .RowChecked(intRows) = True
                        End If
                    Next
                End With
            Next

            rptMatrix.PopulateCallAsync("WIN.PARTS.MASTER.SUBPRODUCTS.LIST", Dms.Record("Part"), False)
        Catch ex As Exception
            WriteDiagnostics("frmRetailMasterSetup_populateMatrixLookup - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            LoadPart()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMasterSetup_DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub LoadPart()
        Try

            ' The returned record replaces the whole Part record, so the matrix lists, category
            ' lookups and code box are all rebuilt from it. The code box stays disabled until Save
            ' or Cancel.
            Dms.Record("Part") = Dms.CallProg("WIN.PARTS.MASTER.RECORD.GET", Dms.Record("Part"))
            populateMatrixLookup()
            DmsTextBox1.Enabled = False

            ' The category lookup is enabled only when field 11 has a value, and its name is built
            ' from that value.
            If Dms.Data("Part", 11, 0, 0) <> "" Then

                txtCategory.LookupItemName = "RETAIL.CATEGORY." & Dms.Data("Part", 11, 0, 0)
                txtCategory.Enabled = True
            Else
                txtCategory.LookupItemName = ""
                txtCategory.Enabled = False
            End If
            If Dms.Data("Part", 12, 0, 0) <> "" Then
                ' The sub-category lookup name combines fields 11 and 12. For example, 11="A" and
                ' 12="B" give RETAIL.SUB.CATEGORY.A.B.
                txtSubCategory.LookupItemName = "RETAIL.SUB.CATEGORY." & Dms.Data("Part", 11, 0, 0) & "." & Dms.Data("Part", 12, 0, 0)
                txtSubCategory.Enabled = True
            Else
                txtSubCategory.LookupItemName = ""
                txtSubCategory.Enabled = False
            End If
            btnSave.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmRetailMasterSetup_LoadPart - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            ' The set program's return value is not used. The form is then cleared, back to the
            ' state it had before a part code was entered.
            Dms.CallProg("WIN.PARTS.MASTER.RECORD.SET", Dms.Record("Part"))
            btnSave.Enabled = False
            DmsTextBox1.Enabled = True
            txtCategory.LookupItemName = ""
            txtSubCategory.LookupItemName = ""
            txtCategory.Enabled = False
            txtSubCategory.Enabled = False
            Dms.resetrecord("Part")
            Dms.RefreshControls()
            TabControl1.SelectedTabPage = tbBasic
            If _MatrixCode <> "" Then
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmRetailMasterSetup_btnSave_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub tbMatrix_Click(sender As Object, e As EventArgs) Handles tbMatrix.Click

    End Sub

    ''' <summary>
    ''' Ticking row R of table N stores 1 in Part field 17, value N, subvalue R. This is the same
    ''' position populateMatrixLookup reads to restore the tick.
    ''' </summary>
    Private Sub tblMatrix1_RowSelected(RowNo As Integer) Handles tblMatrix1.RowSelected
        Dms.Data("Part", 17, 1, RowNo) = 1
    End Sub

    Private Sub tblMatrix2_RowSelected(RowNo As Integer) Handles tblMatrix2.RowSelected
        Dms.Data("Part", 17, 2, RowNo) = 1
    End Sub

    Private Sub tblMatrix3_RowSelected(RowNo As Integer) Handles tblMatrix3.RowSelected
        Dms.Data("Part", 17, 3, RowNo) = 1

    End Sub

    Private Sub tblMatrix4_RowSelected(RowNo As Integer) Handles tblMatrix4.RowSelected
        Dms.Data("Part", 17, 4, RowNo) = 1

    End Sub

    ''' <summary>
    ''' Unticking stores 0, which populateMatrixLookup reads as not ticked because only "1" counts.
    ''' </summary>
    Private Sub tblMatrix1_RowdeSelected(RowNo As Integer) Handles tblMatrix1.RowDeselected
        Dms.Data("Part", 17, 1, RowNo) = 0
    End Sub

    Private Sub tblMatrix2_RowdeSelected(RowNo As Integer) Handles tblMatrix2.RowDeselected
        Dms.Data("Part", 17, 2, RowNo) = 0
    End Sub

    Private Sub tblMatrix3_RowdeSelected(RowNo As Integer) Handles tblMatrix3.RowDeselected
        Dms.Data("Part", 17, 3, RowNo) = 0

    End Sub

    Private Sub tblMatrix4_RowdeSelected(RowNo As Integer) Handles tblMatrix4.RowDeselected
        Dms.Data("Part", 17, 4, RowNo) = 0

    End Sub

    ''' <summary>
    ''' Fields 12 and 13 are cleared so that choices made under the previous field 11 value are not
    ''' kept. The sub-category lookup stays off until txtCategory changes.
    ''' </summary>
    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        txtCategory.LookupItemName = "RETAIL.CATEGORY." & Dms.Data("Part", 11, 0, 0)
        txtCategory.Enabled = True
        txtSubCategory.Enabled = False
        txtSubCategory.LookupItemName = ""
        Dms.Data("Part", 12, 0, 0) = ""
        Dms.Data("Part", 13, 0, 0) = ""
    End Sub

    Private Sub txtCategory_DmsChanged() Handles txtCategory.DmsChanged
        ' Field 13 is cleared whenever this lookup changes, and the sub-category lookup is rebuilt
        ' from the current fields 11 and 12.
        Dms.Data("Part", 13, 0, 0) = ""
        txtSubCategory.LookupItemName = "RETAIL.SUB.CATEGORY." & Dms.Data("Part", 11, 0, 0) & "." & Dms.Data("Part", 12, 0, 0)
        txtSubCategory.Enabled = True


    End Sub

    ''' <summary>
    ''' Discards the edits only locally: no server program is called, and the Part record is reset.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dms.resetrecord("Part")
        Dms.RefreshControls()
        txtCategory.LookupItemName = ""
        txtSubCategory.LookupItemName = ""
        txtCategory.Enabled = False
        txtSubCategory.Enabled = False
        btnSave.Enabled = False
        DmsTextBox1.Enabled = True
        DmsTextBox1.Focus()
        TabControl1.SelectedTabPage = tbBasic

    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated, DmsLookup2.DmsChanged
        ' Derives field 8 from field 6 using the rate Dms.VatRate returns for the code in field 7.
        ' For example, 12000 at rate 20 gives 12000*100/120 = 10000. CLng rounds to the nearest
        ' whole number, with halves going to the even number.
        Dms.datanumeric("Part", 8, 0, 0) = CLng((Dms.datanumeric("Part", 6, 0, 0) * 100) / (Dms.VatRate(CInt(Dms.datanumeric("Part", 7, 0, 0))) + 100))
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        ' This is the inverse of the calculation above: 10000*(100+20)/100 = 12000. Because both
        ' directions round, a round trip can drift by one unit.
        Dms.datanumeric("Part", 6, 0, 0) = CLng((Dms.datanumeric("Part", 8, 0, 0) * (100 + Dms.VatRate(CInt(Dms.datanumeric("Part", 7, 0, 0))))) / 100)
    End Sub

    Private Sub btnAdd1_Click(sender As Object, e As EventArgs) Handles btnAdd1.Click, btnAdd2.Click, btnAdd3.Click, btnAdd4.Click

        Dim strMatrix As String


        ' The matrix number is the seventh character of the button name, so "btnAdd3" gives 3.
        ' Renaming the buttons would break this.
        Dim intMatrix = CType(DirectCast(sender, DorleVo.DmsButton).Name.Substring(6, 1), Integer)
        ' The prompt is titled with heading N. An empty answer writes nothing.
        strMatrix = Dms.InputBox(Dms.Data("Matrix", 1, intMatrix, 0), "Create New Matrix Line", "")
        If strMatrix <> "" Then
            ' The entry goes into field N+1, the field populateMatrixLookup lists under heading N.
            ' The record is written before the lists are rebuilt.
            Dms.Data("Matrix", intMatrix + 1, -1, 0) = strMatrix
            Dms.WriteRecord("Matrix")
            populateMatrixLookup()

        End If

    End Sub

    Private Sub btnCreateMatrix_Click(sender As Object, e As EventArgs) Handles btnCreateMatrix.Click
        Dim frmMatrix As New frmRetailMatrixDefine
        frmMatrix.ShowDialog()
        frmMatrix.Dispose()
        ' Blanking the lookup name and then setting it again makes the lookup take the name
        ' afresh, so matrices defined in the dialog can appear.
        DmsLookup4.LookupItemName = ""
        DmsLookup4.LookupItemName = "RETAIL.MATRIX.LIST"

    End Sub

    Private Sub rptMatrix_RowSelected(RowNo As Integer) Handles rptMatrix.RowSelected

    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' The report is keyed by the part code held in Part field 1.
        Dms.Data("Report", 1, 0, 0) = Dms.Data("Part", 1, 0, 0)

        rptSales.PopulateCallAsync("WIN.RETAIL.MATRIX.REPORT", Dms.Record("Report"), False)


    End Sub
End Class
