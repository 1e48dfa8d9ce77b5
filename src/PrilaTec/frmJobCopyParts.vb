' Moves part lines from one job to another. populate loads the source job's card and its parts
' into tblPartsOnJob. Entering the receiving job in DmsTextBox2 loads that job's card, warns about
' a different branch or possibly duplicate parts, and empties the pending list. Clicking a source
' row moves it into tblPartsTo and stores a pair of JobPartLine entries, one in _SourceJobParts
' and one in _ReceivingJobParts, which point at each other by list position. The Up/Down buttons
' shift units within a pair, and btnConfirm writes the grid and the chosen quantities into the Job
' record and sends it to WIN.WORKS.PARTS.MOVE.
Imports DorleVo
Imports TalvoTia
Imports PrideRel

Public Class frmJobCopyParts

    ''' <summary>
    ''' Holds the receiving job's parts list as returned by WIN.WORKS.PARTS.LIST. It is set only in
    ''' DmsTextBox2_DmsUpdated and read only by CheckReceivingJob.
    ''' </summary>
    Private _receivingJobOriginalParts As DynamicArray = Nothing ' not initialised
    ''' <summary>
    ''' CopyRowFrom always adds to both lists together, so the item at position n in one list is
    ''' meant to pair with position n in the other. populate and a change of receiving job replace
    ''' both lists with empty ones.
    ''' </summary>
    Private _SourceJobParts As List(Of JobPartLine)
    Private _ReceivingJobParts As List(Of JobPartLine)
    ''' <summary>
    ''' The job numbers are copied into every new JobPartLine. _recJobNo stays empty until a
    ''' receiving job has been entered.
    ''' </summary>
    Private _srcJobNo As String = String.Empty
    Private _recJobNo As String = String.Empty
    Private Const _FRMID As String = "PrilaTec.JobProcessing.frmJobCopyParts"

    ''' <summary>
    ''' Marks which side of a transfer a JobPartLine describes.
    ''' </summary>
    Private Enum JobStatus
        Supplying = 1
        Receiving = 2
    End Enum

    Private Enum ModifyDirection
        QtyUp = 1
        QtyDown = 2
    End Enum

    ''' <summary>
    ''' One side of a pending transfer. On the supplying side OrigQty is the source row's quantity
    ''' and CurrentQty is what stays behind, starting at 0. On the receiving side CurrentQty starts
    ''' at the full amount. Example: a row with quantity 3 gives supplying 3/0 and receiving 0/3.
    ''' One Down click makes the receiving CurrentQty 2 and the supplying CurrentQty 1.
    ''' </summary>
    Private Class JobPartLine
        Public JobNo As String = String.Empty
        Public CounterpartJobNo As String = String.Empty
        Public PartNumber As String = String.Empty
        Public PartDescription As String = String.Empty
        Public RowNumber As Integer = -1
        Public OrigQty As Decimal = 0.0
        Public CurrentQty As Decimal = 0.0
        ''' <summary>
        ''' True only when the original quantity is above 1. It decides whether the quantity panel
        ''' is enabled and whether btnConfirm uses the adjusted quantity.
        ''' </summary>
        Public CanSplit As Boolean = False
        Public JobType As JobStatus
        Public Branch As String = String.Empty
        Public NewRowNumber As Integer = -1 ' not initialised
        Public CounterpartJobQty As Decimal = 0.0 ' not sure
        Public CounterpartIndexNo As Integer = -1
    End Class

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Puts the job number into field 1 of a new Job record and loads at once. The parameterless
    ''' constructor leaves the form empty until DmsTextBox1 fires.
    ''' </summary>
    Public Sub New(ByVal JobNo As String)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Job")
        dms.data("Job", 1) = JobNo
        populate()
    End Sub

#Region "form setup/closure"
    ''' <summary>
    ''' Sets up tblPartsTo with the same eight columns that CopyRowFrom and ResetPartItem copy
    ''' between the grids. Columns 6 to 8 have zero width, so they travel with the row but are not
    ''' visible.
    ''' </summary>
    Private Sub frmJobCopyParts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblTo.Text = String.Empty
            lblToPartQtyIfno.Text = String.Empty
            With tblPartsTo
                .Cols = 8
                .ColHeaderDesc(1) = "Part No" : .ColWidth(1) = 10
                .ColHeaderDesc(2) = "Description" : .ColWidth(2) = 10
                .ColHeaderDesc(3) = "Qty" : .ColWidth(3) = 5
                .ColHeaderDesc(4) = "Retail" : .ColWidth(4) = 10 : .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Sale" : .ColWidth(5) = 10 : .ColJustification(5) = HorizontalAlignment.Right
                .ColHeaderDesc(6) = "VAT Rate" : .ColWidth(6) = 0
                .ColHeaderDesc(7) = "VAT" : .ColWidth(7) = 0
                .ColHeaderDesc(8) = "Branch" : .ColWidth(8) = 0
                .resizeTable()
            End With
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try

    End Sub
#End Region

#Region "initial population"
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        populate()
    End Sub

    ''' <summary>
    ''' Field 1 of the Job record is replaced with field 47 of the returned card before the parts
    ''' list is requested. The grid and _srcJobNo therefore use the value the back end returned, not
    ''' the one typed. Both pair lists are reset here.
    ''' </summary>
    Private Sub populate()
        Try
            dms.CreateRecordOnly("JobCard")
            dms.record("JobCard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("Job"))
            dms.data("Job", 1) = dms.data("JobCard", 47)
            Dim TxJob As String = dms.data("Job", 1)
            tblPartsOnJob.PopulateCall("WIN.WORKS.PARTS.LIST", dms.record("Job"))
            _SourceJobParts = New List(Of JobPartLine)
            _ReceivingJobParts = New List(Of JobPartLine)
            _srcJobNo = dms.data("Job", 1)
            lblFrom.Text = dms.data("JobCard", 45) & ", " & dms.data("JobCard", 2)
            lblWarn.Text = String.Empty
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Copy/Move From Rtn"

    ''' <summary>
    ''' A single selection moves the whole row into the receiving grid straight away, with no
    ''' confirmation.
    ''' </summary>
    Private Sub tblPartsOnJob_RowSelected(RowNo As Integer) Handles tblPartsOnJob.RowSelected
        CopyRowFrom(RowNo)
    End Sub

    ''' <summary>
    ''' Called from ModifyQuants when a receiving quantity reaches zero. It puts the row back at the
    ''' end of tblPartsOnJob with the counterpart's original quantity, takes it out of tblPartsTo
    ''' and drops the pair from both lists.
    ''' </summary>
    Private Sub ResetPartItem(ByVal RowNo As Integer, ModItem As JobPartLine)
        Try
            Dim CounterpartItem As JobPartLine = CType(GetStaticPartItem(ModItem.CounterpartIndexNo), JobPartLine)
            If IsNothing(CounterpartItem) Then Exit Sub
            If CType((CounterpartItem.PartNumber = ModItem.PartNumber & CounterpartItem.OrigQty), Decimal) = ModItem.OrigQty Then
                tblPartsOnJob.AddRow({tblPartsTo.data(RowNo, 1), tblPartsTo.data(RowNo, 2), CounterpartItem.OrigQty, tblPartsTo.data(RowNo, 4), tblPartsTo.data(RowNo, 5), tblPartsTo.data(RowNo, 6), tblPartsTo.data(RowNo, 7), tblPartsTo.data(RowNo, 8)})
                tblPartsTo.DeleteRow(RowNo)
                _ReceivingJobParts.RemoveAt(CounterpartItem.CounterpartIndexNo)
                _SourceJobParts.RemoveAt(ModItem.CounterpartIndexNo)
                ' Deleting a grid row moves the rows below it up by one, so larger RowNumber
                ' values are decremented and the index links are rewritten to the new positions.
                ' Example: with pairs on rows 1, 2 and 3, removing row 2 leaves rows 1 and 2 with
                ' indices 0 and 1.
                For idx As Integer = 0 To _ReceivingJobParts.Count - 1
                    If _ReceivingJobParts(idx).RowNumber > RowNo Then _ReceivingJobParts(idx).RowNumber -= 1
                    _ReceivingJobParts(idx).CounterpartIndexNo = idx
                    _SourceJobParts(idx).CounterpartIndexNo = idx
                Next
                ' The selected line no longer exists, so the quantity display and panel are
                ' cleared.
                lblToPartQtyIfno.Text = String.Empty
                pnlQtyMod.Enabled = False
            End If
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub CopyRowFrom(ByVal RowNo As Integer)
        Try
            ' Nothing is moved until a receiving job has been entered into field 2 of the Job
            ' record.
            If dms.data("Job", 2) = "" Then Exit Sub
            Dim sourceJobPartItem As New JobPartLine
            Dim receivingJobPartItem As New JobPartLine
            tblPartsTo.AddRow({tblPartsOnJob.data(RowNo, 1), tblPartsOnJob.data(RowNo, 2), tblPartsOnJob.data(RowNo, 3), tblPartsOnJob.data(RowNo, 4), tblPartsOnJob.data(RowNo, 5), tblPartsOnJob.data(RowNo, 6), tblPartsOnJob.data(RowNo, 7), tblPartsOnJob.data(RowNo, 8)})
            Dim tempPartQty As String = tblPartsOnJob.data(RowNo, 3)
            With sourceJobPartItem
                .JobNo = _srcJobNo
                .JobType = JobStatus.Supplying
                .OrigQty = Decimal.Parse(tempPartQty)
                .CurrentQty = 0
                .CounterpartJobQty = .OrigQty
                .RowNumber = RowNo
                .PartNumber = tblPartsOnJob.data(RowNo, 1)
                .PartDescription = tblPartsOnJob.data(RowNo, 2)
                .CanSplit = (.OrigQty > 1)
                .CounterpartJobNo = _recJobNo
                .Branch = tblPartsOnJob.data(RowNo, 8)
                ' Each new item's CounterpartIndexNo is the current count of the other list.
                ' Because both lists grow together, that count equals the position both items take
                ' when they are added below. Example: with two pairs already stored, both new
                ' items get index 2.
                .CounterpartIndexNo = _ReceivingJobParts.Count
            End With
            With receivingJobPartItem
                .JobNo = _recJobNo
                .JobType = JobStatus.Receiving
                .OrigQty = 0.0
                .CurrentQty = sourceJobPartItem.OrigQty
                ' RowCount is read after AddRow above, so it is the number of the row just
                ' appended.
                .RowNumber = tblPartsTo.RowCount
                .PartDescription = sourceJobPartItem.PartDescription
                .PartNumber = sourceJobPartItem.PartNumber
                .CanSplit = sourceJobPartItem.CanSplit
                .CounterpartJobNo = sourceJobPartItem.JobNo
                .Branch = sourceJobPartItem.Branch
                .CounterpartJobQty = 0.0
                .CounterpartIndexNo = _SourceJobParts.Count
            End With
            _SourceJobParts.Add(sourceJobPartItem)
            _ReceivingJobParts.Add(receivingJobPartItem)
            sourceJobPartItem = Nothing
            receivingJobPartItem = Nothing
            ' The source row is deleted last, after all of its cells have been read.
            tblPartsOnJob.DeleteRow(RowNo)
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Copies every row of tblPartsTo into the Job record. Column c goes to field 2+c at value
    ''' position cRow, so columns 1 to 8 fill fields 3 to 10, and the quantity to move goes into
    ''' field 12.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try
            Dim cRow As Integer, cCol As Integer
            Dim ttlRows As Integer = tblPartsTo.RowCount
            For cRow = 1 To ttlRows
                For cCol = 1 To 8
                    Select Case cCol
                        Case 3
                            Dim rcvItem As JobPartLine = CType(GetModifiablePartItem(cRow), JobPartLine)
                            Dim stcItem As JobPartLine = CType(GetStaticPartItem(rcvItem.CounterpartIndexNo), JobPartLine)
                            ' A splittable line whose CurrentQty differs from its OrigQty sends
                            ' the adjusted amount. Any other line sends the source's original
                            ' quantity. Example: a line of 5 reduced to 3 sends 3, while a line of
                            ' 1 sends 1.
                            If rcvItem.CanSplit Then
                                If rcvItem.CurrentQty <> rcvItem.OrigQty Then
                                    dms.data("Job", 12, cRow) = rcvItem.CurrentQty
                                Else
                                    dms.data("Job", 12, cRow) = stcItem.OrigQty
                                End If
                            Else
                                dms.data("Job", 12, cRow) = stcItem.OrigQty
                            End If
                    End Select
                    dms.data("Job", 2 + cCol, cRow) = tblPartsTo.data(cRow, cCol)
                Next
            Next
            ' Field 11 carries the staff number of the current user along with the move request.
            dms.data("Job", 11) = dmsuser.StaffNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.WORKS.PARTS.MOVE", dms.record("Job"))
            ' A result of "0" in field 1 shows the message from field 2 and keeps the form open.
            ' Any other value closes the form.
            If dms.data("Result", 1) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Move Parts to job")
                Exit Sub
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub

#Region "Receiving Job"

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            Try
                ' The typed job number is compared with the whole source job number. It is checked
                ' again once the back end has returned its own form of the number.
                If dms.data("Job", 1) = dms.data("Job", 2) Then
                    clsDmsData.DmsMsgbox("It is not possible to transfer parts to the same job number", MsgBoxStyle.Exclamation, "Transfer Error")
                    dms.data("Job", 2) = ""
                    Exit Sub
                End If
            Catch
            End Try
            ' The receiving job is looked up through a separate tmp record, so the source Job
            ' record is not used as the argument.
            dms.CreateRecordOnly("JobCard")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dms.data("Job", 2)
            dms.record("JobCard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("tmp"))
            ' The typed value is replaced with the card's field 47, which is why the same-job
            ' check is repeated below.
            dms.data("Job", 2) = dms.data("JobCard", 47)
            If dms.data("Job", 1) = dms.data("Job", 2) Then
                clsDmsData.DmsMsgbox("It is not possible to transfer parts to the same job number", MsgBoxStyle.Exclamation, "Transfer Error")
                dms.data("Job", 2) = ""
                Exit Sub
            End If
            ' When the receiving number has a dot after its first character, the text after the
            ' first dot is compared with the same part of the source number. Example: "100.B"
            ' against "200.A" raises an alert naming B. If the source has no dot, the Split index
            ' throws, recBranch is cleared and no alert appears.
            If dms.data("Job", 2).IndexOf(".") > 0 Then
                Dim recBranch As String = String.Empty
                Dim recSrcBranch As String = String.Empty
                Try
                    recBranch = dms.data("Job", 2).Split(CChar("."))(1)
                    recSrcBranch = dms.data("Job", 1).Split(CChar("."))(1)
                Catch ex As Exception
                    recBranch = ""
                End Try
                If recBranch <> "" And recBranch <> recSrcBranch Then
                    DorleVo.clsDmsData.DmsMsgbox("The 'Transfer To' job is for branch " & recBranch, MsgBoxStyle.Information, "Alert!")
                End If
            End If
            ' save the receiving paarts list since it's needed for comparison purposes only. 
            ' Not used in the confirmation process...and better to be stored than retrieved again later
            dms.CreateRecordOnly("tmpargs")
            dms.data("tmpargs", 1) = dms.data("JobCard", 47)
            ' This must be fetched before CheckReceivingJob runs, because that method reads it.
            _receivingJobOriginalParts = dms.CallProg("WIN.WORKS.PARTS.LIST", dms.record("tmpargs"))
            _recJobNo = dms.data("Job", 2)
            lblTo.Text = dms.data("JobCard", 45) & ", " & dms.data("JobCard", 2)
            CheckReceivingJob()
            ' Pairs built for an earlier receiving job are discarded along with the grid, as the
            ' warning in DmsTextBox2_Enter says.
            _ReceivingJobParts = New List(Of JobPartLine)
            _SourceJobParts = New List(Of JobPartLine)
            tblPartsTo.ClearTable()
            DmsTextBox2.Enabled = False
            tblPartsOnJob.Focus()
            lblToPartQtyIfno.Text = ""
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Modify Move Part"
    Private Sub tblPartsTo_RowClick(rowNo As Integer) Handles tblPartsTo.RowClick
        Try
            ' The panel is disabled first, so a row with no matching receiving item leaves it
            ' disabled.
            pnlQtyMod.Enabled = False
            HandleModifyQty(rowNo)
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the receiving item for the clicked grid row. For a splittable line it shows "part -
    ''' moved/original", enables Up while the source still holds units and Down while the receiving
    ''' side does, and records the row in CurrModItemRowNo for the buttons. A part number mismatch
    ''' between the pair clears the selection.
    ''' </summary>
    Private Sub HandleModifyQty(ByVal RowNo As Integer)
        Try
            For Each ModItem As JobPartLine In _ReceivingJobParts
                If ModItem.RowNumber = RowNo Then
                    pnlQtyMod.Enabled = ModItem.CanSplit
                    If ModItem.CanSplit Then
                        Try
                            Dim CounterpartPart As JobPartLine =
            _SourceJobParts(ModItem.CounterpartIndexNo)
                            If CounterpartPart.PartNumber = ModItem.PartNumber Then
                                lblToPartQtyIfno.Text = ModItem.PartNumber & " - " & ModItem.CurrentQty & "/" & CounterpartPart.OrigQty
                                btnQtyUp.Enabled = CounterpartPart.CurrentQty > 0
                                btnQtyDown.Enabled = ModItem.CurrentQty > 0
                                CurrModItemRowNo = RowNo
                            Else
                                CurrModItemRowNo = -1
                                lblToPartQtyIfno.Text = String.Empty
                            End If
                        Catch
                            pnlQtyMod.Enabled = False
                            CurrModItemRowNo = -1
                            lblToPartQtyIfno.Text = String.Empty
                        End Try
                    End If
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            lblToPartQtyIfno.Text = String.Empty
            CurrModItemRowNo = -1
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves one unit between the receiving item and its source counterpart, then updates the grid,
    ''' buttons and label. Example: a line of 4 clicked Down once shows "P - 3/4" with both buttons
    ''' enabled. Reaching 0 on the receiving side sends the line back through ResetPartItem.
    ''' </summary>
    Private Sub ModifyQuants(ByVal RowNo As Integer, ByVal Direction As ModifyDirection)
        Try
            Dim ModifyItemRcv As JobPartLine = CType(GetModifiablePartItem(RowNo), JobPartLine)
            If IsNothing(ModifyItemRcv) Then Exit Sub
            Dim ModifyItemSrc As JobPartLine = CType(GetStaticPartItem(ModifyItemRcv.CounterpartIndexNo), JobPartLine)
            If IsNothing(ModifyItemSrc) Then Exit Sub
            If Direction = ModifyDirection.QtyDown Then
                ModifyItemRcv.CurrentQty -= 1
                ModifyItemSrc.CurrentQty += 1
            Else
                ModifyItemRcv.CurrentQty += 1
                ModifyItemSrc.CurrentQty -= 1
            End If
            _ReceivingJobParts(ModifyItemSrc.CounterpartIndexNo).CurrentQty = ModifyItemRcv.CurrentQty
            _SourceJobParts(ModifyItemRcv.CounterpartIndexNo).CurrentQty = ModifyItemSrc.CurrentQty
            'now modify the VALUE IN THE GRID
            tblPartsTo.data(RowNo, 3) = ModifyItemRcv.CurrentQty
            btnQtyUp.Enabled = ModifyItemSrc.CurrentQty > 0
            btnQtyDown.Enabled = ModifyItemRcv.CurrentQty > 0
            lblToPartQtyIfno.Text = ModifyItemRcv.PartNumber & " - " & ModifyItemRcv.CurrentQty & "/" & ModifyItemSrc.OrigQty
            If 0 = ModifyItemRcv.CurrentQty Then ResetPartItem(RowNo, ModifyItemRcv)
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first receiving item whose RowNumber matches, or Nothing if none does.
    ''' </summary>
    Private Function GetModifiablePartItem(ByVal RowNo As Integer) As Object
        Dim returnObj As JobPartLine = Nothing
        Try
            For Each ModItem As JobPartLine In _ReceivingJobParts
                If ModItem.RowNumber = RowNo Then
                    returnObj = ModItem
                    Exit For
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
        Return returnObj
    End Function

    ''' <summary>
    ''' An index outside _SourceJobParts is caught and logged, and Nothing is returned.
    ''' </summary>
    Private Function GetStaticPartItem(ByVal IndexNo As Integer) As Object
        Dim returnObj As JobPartLine = Nothing
        Try
            returnObj = CType(_SourceJobParts(IndexNo), JobPartLine)
        Catch ex As Exception
            WriteDiagnostics("PrilaTec.JobProcessing.frmJobCopyParts - Error: " & ex.Message)
        End Try
        Return returnObj
    End Function

    ''' <summary>
    ''' A value of -1 means no splittable row is selected, so the quantity buttons ignore clicks.
    ''' </summary>
    Private CurrModItemRowNo As Integer = -1

    Private Sub btnQtyDown_Click(sender As Object, e As EventArgs) Handles btnQtyDown.Click
        If CurrModItemRowNo >= 0 Then ModifyQuants(CurrModItemRowNo, ModifyDirection.QtyDown)
    End Sub

    Private Sub btnQtyUp_Click(sender As Object, e As EventArgs) Handles btnQtyUp.Click
        If CurrModItemRowNo >= 0 Then ModifyQuants(CurrModItemRowNo, ModifyDirection.QtyUp)
    End Sub

    ''' <summary>
    ''' Compares each value from position 3 to the end of the receiving job's list with the part
    ''' number column of every source row. Any match sets lblWarn to "!". Nothing here clears it
    ''' again; populate does that.
    ''' </summary>
    Private Sub CheckReceivingJob()
        Dim ttlRows As Integer = _receivingJobOriginalParts.DCount
        For cRow As Integer = 3 To ttlRows
            Dim partNum As String = _receivingJobOriginalParts.Extract(cRow)
            Dim lasRow As Integer = tblPartsOnJob.RowCount
            For cnt As Integer = 1 To lasRow
                If partNum = tblPartsOnJob.data(cnt, 1) Then
                    lblWarn.Text = "!"
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The duplicate warning is shown only when the user clicks the marker.
    ''' </summary>
    Private Sub lblWarn_Click(sender As Object, e As EventArgs) Handles lblWarn.Click
        If lblWarn.Text = "!" Then
            clsDmsData.DmsMsgbox("Please be aware that the receiving job may already have some of these parts allocated to it.", MsgBoxStyle.Information, "Duplicate Parts on Transfer")
        End If
    End Sub

#End Region

#Region "Close Form"
    ''' <summary>
    ''' Asks for confirmation only when unconfirmed rows are waiting in tblPartsTo.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If tblPartsTo.RowCount > 0 Then
            If clsDmsData.DmsMsgbox("There are unconfirmed transfer parts, are you sue you would like to cancel", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Transfer Incomplete") = MsgBoxResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Warns only when rows are pending and a receiving job is already set.
    ''' </summary>
    Private Sub DmsTextBox2_Enter(sender As Object, e As EventArgs) Handles DmsTextBox2.Enter
        If tblPartsTo.RowCount > 0 AndAlso dms.data("Job", 2) <> "" Then
            clsDmsData.DmsMsgbox("There are unconfirmed transfer parts left on screen, changing the 'Transfer To' job number will clear reset the list!", MsgBoxStyle.Exclamation, "Change Job")
        End If
    End Sub
#End Region

End Class
