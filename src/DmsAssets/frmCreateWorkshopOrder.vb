''' <summary>
''' Collects job requests for an asset chosen at load and turns them into one or more workshop job
''' cards. On load the asset search fills the "tmp" record, the table is set up and setBranch picks
''' the default Branch, which is also seeded as the first WorkshopList entry. Added jobs are tagged
''' with the current Branch in column 3, and the reassign button can retag the clicked row with
''' another workshop, switching on multi-workshop mode and growing WorkshopList. On create,
''' CreateJob builds one card for Branch, or one per WorkshopList entry that has at least one tagged
''' row. HighlightedRow, set by row clicks, is shared by the remove and reassign actions.
''' </summary>
Friend Class frmCreateWorkshopOrder
    Inherits TalvoTia.frmDmsBase
    Private _checkParam As Boolean = True

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Working records used later: JobsDone for duplicate checks, tmp for the asset number, and
        ' RequiredDate, defaulted to today, which CreateJob copies into the card's DateRequired.
        dms.CreateRecordOnly("JobsDone")
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("RequiredDate")
        dms.dataDate("RequiredDate") = Now.ToShortDateString
        'Add any initialization after the InitializeComponent() call

    End Sub
#End Region
    Private automatic As Boolean = False
    Private HighlightedRow As String
    Private _Bodyshop As Boolean = False
    Private dashboardStatus As String = ""
    Private IsMultiWorkshop As Boolean = False

    Private Sub setLookUp()
        ' This  routine does not get called..
    End Sub
    Private Sub frmCreateWorkshopOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The asset is picked before anything else; tmp is set only when the search dialog
            ' returns OK.
            SearchAsset()
            With DmsTable1
                .Cols = 3
                ' Column 1 holds the job code and is hidden, column 2 the description, and column
                ' 3 the workshop number that CreateJob filters on.
                .ColWidth(1) = 0
                .ColWidth(2) = .Width - 40
                .ColHeaderDesc(2) = "Job Request"
                .ColHeaderDesc(3) = "Workshop No"
            End With

            ' setBranch must run first so Branch exists before it is copied into slot 1 of
            ' WorkshopList, making the default branch a candidate in multi-workshop mode.
            setBranch()
            dms.createRecordOnly("WorkshopList")
            dms.data("WorkshopList", 1, 1) = dms.data("Branch")

            Dim rowsCount As Integer = DmsTable1.RowCount
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.Load() - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub SearchAsset()
        Dim frmSearch As frmAssetSearch
        frmSearch = New frmAssetSearch()
        frmSearch.ShowDialog()
        If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
            dms.data("tmp") = frmSearch.AssetNo
        End If
        frmSearch.Dispose()
    End Sub

    Private Sub AddJob(ByVal JobCode As String, ByVal JobDescription As String)
        ' AddJob to table if it hasn;t been added..
        Try
            ' A description already located in JobsDone is skipped, since a zero result is treated
            ' as not found; this overload leaves column 3 empty, while the next one fills it.
            If dms.locate("JobsDone", JobDescription) = 0 Then
                DmsTable1.AddRow({JobCode, JobDescription}, False)
            End If
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.AddJob() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub AddJob(ByVal JobCode As String, ByVal JobDescription As String, ByVal WorkshopNo As String)
        ' AddJob to table if it hasn't been added..
        Try
            If dms.locate("JobsDone", JobDescription) = 0 Then
                DmsTable1.AddRow({JobCode, JobDescription, WorkshopNo}, False)
            End If
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.AddJob() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub setBranch()
        Try
            ' The parameter record is loaded once and reused when setBranch runs again from
            ' DmsTextBox1_DmsUpdated.
            If Not dms.RecordExists("ShowroomWorkshop") Then
                dms.createrecord("ShowroomWorkshop", "PARAMETERS", "SHOWROOM.WORKSHOP.NUMBER")
            End If
            ' The setting is read per user branch, so each branch can have its own value.
            Dim showroomNumber = dms.data("ShowroomWorkshop", dmsuser.BranchNo)
            dms.CreateRecordOnly("Branch")
            dms.data("Branch") = dmsuser.BranchNo 'Default
            ' "999" closes the form when _checkParam is set; "0" shows the workshop box and keeps
            ' the user's branch; an empty value leaves the box hidden; any other value shows the
            ' box and, if numeric, replaces Branch, so "3" makes Branch 3 while a non-numeric
            ' value keeps the user's branch.
            Select Case showroomNumber
                Case "999"
                    If _checkParam Then
                        Me.Close()
                    End If
                Case "0"
                    DmsTextBox1.Visible = True
                    Label1.Visible = True
                Case ""
                Case Else
                    If IsNumeric(showroomNumber) Then
                        dms.data("Branch") = showroomNumber
                    End If
                    DmsTextBox1.Visible = True
                    Label1.Visible = True
            End Select

        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.setBranch() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click
        Dim frmGetDesc As frmAddJobRequest
        frmGetDesc = New frmAddJobRequest
        frmGetDesc.ShowDialog()
        ' An empty jobtxt adds nothing; rows added here get the code "USER" and the current
        ' Branch, which CreateJob later compares against.
        If frmGetDesc.jobtxt <> "" Then
            DmsTable1.AddRow({"USER", frmGetDesc.jobtxt, dms.data("Branch")}, False)
        End If
        frmGetDesc.Dispose() : frmGetDesc = Nothing
    End Sub

    Private Sub CreateJob(ByVal branchNo As String)
        Dim jobCard As New PrilaTec.JobCard(branchNo)
        Dim iCount As Integer
        Dim Job As String
        Dim iPos As Integer

        ' Runs with the tmp record before the card is built.
        dms.CallProg("WIN.HIRE.CREATE.FL63", dms.get_record("tmp"))
        ' With tmp "123", StockNo becomes "A123" and OrderNo "  ASSET123".
        jobCard.StockNo = "A" & dms.data("tmp")
        jobCard.OrderNo = "  ASSET" & dms.data("tmp")
        dms.createrecord("PdiParam", "PARAMETERS", "PDI.READY.DATE." & dmsuser.BranchNo)

        Dim countRow As Integer = DmsTable1.RowCount
        dms.createrecord("JT", "PROFILE.TABLES", "JOB.TYPES")
        For iCount = 1 To countRow
            ' Only rows tagged with this branchNo go on this card, and rows with an empty code
            ' column are skipped; every job uses the position of "REPAIRS" in the JT record as its
            ' type.
            If DmsTable1.data(iCount, 3) = branchNo Then
                Job = DmsTable1.data(iCount, 1)
                If Job <> "" Then
                    iPos = dms.locate("JT", "REPAIRS")
                    jobCard.addJobByDesc(DmsTable1.data(iCount, 2), "0", iPos, "1", True)
                End If
            End If
        Next

        jobCard.ChangeStatus(PrilaTec.JobCard.JobCardStatus.SalesJob)
        jobCard.DateRequired = dms.data("RequiredDate")
        jobCard.TimeRequired = "17:00"
        ' Field 4 of the Branch record, when filled, becomes a general note on the card.
        If dms.data("Branch", 4) <> String.Empty Then
            jobCard.AddGeneralNote(dms.data("Branch", 4))
        End If

        ' The card is saved before the reception message is added.
        jobCard.Update()
        jobCard.AddReceptionMessageFromSales()
        Cursor.Current = Cursors.Default

        ' Close is requested after every card, including each pass of the multi-workshop loop in
        ' btnCreate_Click.
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            ' With WorkshopList {2, 5, 7} and rows tagged 2 and 7, cards are created for 2 and 7
            ' only; workshop 5 has no rows and is skipped.
            If IsMultiWorkshop Then
                Dim rows As Integer = DmsTable1.RowCount
                For w As Integer = 1 To dms.Dcount("WorkshopList")
                    Dim bFound As Boolean = False
                    For row As Integer = 1 To rows
                        If DmsTable1.data(row, 3) = dms.data("WorkshopList", w) Then bFound = True
                    Next
                    If bFound Then
                        CreateJob(dms.data("WorkshopList", w))
                    End If
                Next
            Else
                CreateJob(dms.data("Branch"))
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.btnCreate_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' Selecting a row deletes the row last stored in HighlightedRow by DmsTable1_RowClick.
            DmsTable1.DeleteRow(HighlightedRow)
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTable1_RowSelected() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub btnRemoveJob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveJob.Click
        Try
            ' An empty HighlightedRow means no row has been clicked yet.
            If HighlightedRow <> "" Then
                DmsTable1.DeleteRow(HighlightedRow)
            End If
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.btnRemoveJob_Click() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        'The idea is to use row data to set lookup
        Try
            ' The clicked row number is kept as text for the remove and reassign buttons, and
            ' reassigning is enabled once a row is chosen.
            HighlightedRow = RowNo
            DmsButton1.Enabled = True
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTable1_RowClick() - Error: " & moduleEx.Message)
        End Try

    End Sub
    Public Sub Display()
        Try
            ' Shown modally, so the caller waits until the form closes.
            ShowDialog()
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.Display() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' The selected workshop # has been changed
        Try
            If Not dms.RecordExists("Branches") Then
                dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL")
            End If
            ' Branch must be at least 1 and at most the value of Branches; on either failure
            ' setBranch restores the default from the showroom parameter.
            If dms.datanumeric("Branch") < 1 Then
                DorleVo.clsDmsData.DmsMsgbox("Workshop No must be 1 or more!", MsgBoxStyle.Exclamation, "CREATE WORKSHOP ORDER")
                setBranch()
                Exit Sub
            End If

            If dms.datanumeric("Branch") > dms.datanumeric("Branches") Then
                DorleVo.clsDmsData.DmsMsgbox("Workshop No must be 1 or more!", MsgBoxStyle.Exclamation, "CREATE WORKSHOP ORDER")
                setBranch()
            Else
                dms.refreshcontrols()
            End If
        Catch moduleEx As Exception
            WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTrxtBox1_DmsUpdated() - Error: " & moduleEx.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Dim frmSelectWorkshop As FrmAssignWorkshop
        Dim workshopNo As String
        Dim workshopCounter As Integer

        ' Reassigning needs a clicked row.
        If HighlightedRow = "" Then Exit Sub

        frmSelectWorkshop = New FrmAssignWorkshop
        Try
            frmSelectWorkshop.ShowDialog()
            If frmSelectWorkshop.DialogResult = Windows.Forms.DialogResult.OK Then
                workshopNo = frmSelectWorkshop.WorkshopNo
                ' Once any row is reassigned, btnCreate_Click uses per-workshop mode for the rest
                ' of the form's life.
                IsMultiWorkshop = True
                workshopCounter = dms.Dcount("WorkshopList")
                ' A new workshop is appended after the last entry only if absent: {2} with 5
                ' chosen becomes {2, 5}, while choosing 2 again leaves it unchanged.
                If dms.locate("WorkshopList", workshopNo) = 0 Then dms.data("WorkshopList", workshopCounter + 1) = workshopNo
                DmsTable1.data(HighlightedRow, 3) = workshopNo
            End If
            dms.refreshcontrols()
        Finally
            ' Disposal sits in Finally so the dialog is released even if showing it throws.
            If Not frmSelectWorkshop Is Nothing Then Call CType(frmSelectWorkshop, IDisposable).Dispose()
        End Try
    End Sub

End Class
