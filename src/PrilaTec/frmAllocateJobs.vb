''' <summary>
''' Lets a user move labour lines between one pool request on a jobcard and the jobcard's other
''' customer requests. The jobcard is held as the "Jobcard" record in dms. Field 152 names the pool
''' request, whose lines fill tblParts, while the other requests become tree roots with their lines
''' as child nodes. Selection, click and drag handlers record the target request and line in
''' SelectedRequest and SelectedPart. allocateLabourLine or UnAllocateJobLine then copy that line's
''' fields across, delete the source line and call PopulateData to rebuild both views. The edited
''' record is read back through JobCard.
''' </summary>
Public Class frmAllocateJobs
    Inherits TalvoTia.frmDmsBase

    Private _JobNo As String
    ''' <summary>
    ''' Value index of the pool request whose lines are listed in tblParts; reloaded from field 152
    ''' on every PopulateData.
    ''' </summary>
    Private _RequestNo As Integer
    ''' <summary>
    ''' When True, PopulateData returns at once, so a batch of moves works against unchanged table
    ''' row numbers and rebuilds once at the end.
    ''' </summary>
    Private _NoPopulate As Boolean = False
    ''' <summary>
    ''' Value index of the request that lines are allocated to or taken from; 0 means none is
    ''' chosen, which blocks allocation.
    ''' </summary>
    Private SelectedRequest As Integer
    ''' <summary>
    ''' Line number of the chosen line: a pool row number when it comes from the table or a drag, or
    ''' a line within SelectedRequest when it comes from a tree child node.
    ''' </summary>
    Private SelectedPart As Integer
    Private SelectedQty As Integer
    ''' <summary>
    ''' Set while the tree is rebuilt so that AfterSelect events raised by adding nodes do not
    ''' change the selection.
    ''' </summary>
    Private _NoJobListAfterSelect As Boolean = False

    Public Sub New(ByVal jobcard As PrideRel.DynamicArray)
        InitializeComponent()
        ' The record is created empty and then replaced by the caller's jobcard, so every edit
        ' below acts on that array.
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = jobcard
    End Sub

    Private Sub frmAllocateParts_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PopulateData()
    End Sub

    Public ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            ' Returns the record held in dms, so after the form closes the caller sees the moved
            ' lines.
            JobCard = dms.record("Jobcard")
        End Get
    End Property


    Private Sub PopulateData()
        Dim node, JobMainNode As TreeNode
        Dim PartsCount, RequestCount, SubRowNo, RowNo As Integer
        Try

            If _NoPopulate Then Exit Sub
            _NoJobListAfterSelect = True

            RequestCount = dms.Dcount("Jobcard", 109, 0)
            PartsCount = dms.Dcount("Jobcard", 5, 0)
            tvJobList.Nodes.Clear()

            ' Field 152 at position 0,0 names the pool request; it is left out of the tree and
            ' listed in the table instead.
            _RequestNo = dms.datanumeric("Jobcard", 152, 0, 0)

            ' Loops over the values of field 5, the request descriptions; e.g. with 4 requests and
            ' pool request 2, roots are built for requests 1, 3 and 4.
            For RequestNo = 1 To PartsCount
                If RequestNo <> _RequestNo Then

                    SubRowNo = dms.Dcount("Jobcard", 7, RequestNo)
                    JobMainNode = New TreeNode
                    JobMainNode.Tag = RequestNo
                    JobMainNode.Text = dms.data("Jobcard", 5, RequestNo, 0)
                    ' Keeps the highlight on the chosen request across rebuilds.
                    If RequestNo = SelectedRequest Then
                        JobMainNode.BackColor = Color.Yellow
                    Else
                        JobMainNode.BackColor = Color.White
                    End If

                    For RowNo = 1 To SubRowNo
                        node = New TreeNode
                        node.Text = dms.data("Jobcard", 8, RequestNo, RowNo)
                        ' A tag such as L3:2 lets AfterSelect tell child lines from roots, whose
                        ' Tag is the bare request number.
                        node.Tag = "L" & RequestNo & ":" & RowNo
                        JobMainNode.Nodes.Add(node)
                    Next

                    JobMainNode.Expand()
                    tvJobList.Nodes.Add(JobMainNode)

                End If
            Next

            With tblParts
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = ""
                ' Column 1 is hidden but holds the pool line number that the row handlers read
                ' back.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Job Description"
                .ColWidth(2) = "200"
                .ColHeaderDesc(3) = "Hours"
                .ColWidth(3) = 40

                For tRowNo = 1 To dms.Dcount("Jobcard", 7, _RequestNo)

                    ' Each row holds the line number, the description from field 8 and the hours
                    ' from field 9.
                    tblParts.AddRow(New String() {tRowNo, dms.data("Jobcard", 8, _RequestNo, tRowNo), dms.datamr2("Jobcard", 9, _RequestNo, tRowNo)}, False, False)

                Next

            End With
            _NoJobListAfterSelect = False
        Catch ex As Exception
            WriteDiagnostics("PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvJobList.AfterSelect
        Try
            If _NoJobListAfterSelect Then Exit Sub
            ' Trace for L3:2: dropping the L gives 3:2, so SelectedRequest is 3; splitting the
            ' full tag gives 2 as SelectedPart.
            If CStr(e.Node.Tag).StartsWith("L") Then
                SelectedRequest = CStr(e.Node.Tag).Remove(0, 1).Split(":"c)(0)
                SelectedPart = CStr(e.Node.Tag).Split(":"c)(1)
                btnUnallocate.Enabled = True
                btnAllocate.Enabled = False
            Else
                ' Only root nodes are reset, and they are the only nodes PopulateData colours.
                For Each node As TreeNode In tvJobList.Nodes
                    node.BackColor = Color.White
                Next
                e.Node.BackColor = Color.Yellow
                SelectedRequest = CInt(e.Node.Tag)
                SelectedPart = 0
                SelectedQty = 0

                btnAllocate.Enabled = True
                btnUnallocate.Enabled = False
            End If
        Catch ex As Exception
            WriteDiagnostics("tvJobList_AfterSelect - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub tblParts_RowSelected(ByVal RowNo As Integer) Handles tblParts.RowSelected

        Try
            ' Selecting a row moves it at once, using the hidden line number in column 1.
            allocateLabourLine(tblParts.data(RowNo, 1, 1))
        Catch ex As Exception
            WriteDiagnostics("tblParts_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub allocateLabourLine(ByVal LineNo As String)
        Try
            If SelectedRequest = 0 Then
                DmsMsgbox("No Customer Request Selected to allocate Labour to!", MsgBoxStyle.Exclamation, "Allocate Part")
                Exit Sub
            End If

            ' A request whose field 7 holds O at subvalue 0 refuses labour lines.
            If dms.data("Jobcard", 7, SelectedRequest, 0) = "O" Then
                DmsMsgbox("Cannot allocate Labour to Non Labour Lines!", MsgBoxStyle.Exclamation, "Allocate Parts")
                Exit Sub
            End If


            Dim TempLine As Integer = dms.Dcount("Jobcard", 7, SelectedRequest) + 1

            dms.data("Jobcard", 7, SelectedRequest, TempLine) = dms.data("Jobcard", 7, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 8, SelectedRequest, TempLine) = dms.data("Jobcard", 8, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 9, SelectedRequest, TempLine) = dms.data("Jobcard", 9, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 11, SelectedRequest, TempLine) = dms.data("Jobcard", 11, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 27, SelectedRequest, TempLine) = dms.data("Jobcard", 27, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 19, SelectedRequest, TempLine) = dms.data("Jobcard", 19, _RequestNo, CInt(LineNo))
            dms.data("Jobcard", 10, SelectedRequest, TempLine) = dms.data("Jobcard", 10, _RequestNo, CInt(LineNo))
            ' Field 55 of the copied line is set to 1.
            dms.data("Jobcard", 55, SelectedRequest, TempLine) = "1"
            ' Deleting the source line shifts later pool lines up by one, so row numbers must be
            ' rebuilt or adjusted before the next move.
            dms.Delete("Jobcard", 7, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 8, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 9, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 10, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 11, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 19, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 27, _RequestNo, CInt(LineNo))
            ' Field 155 of the pool line is copied to field 153 at position -1 before that value
            ' is deleted.
            dms.data("Jobcard", 153, -1, 0) = dms.data("JobCard", 155, _RequestNo, CInt(LineNo))
            dms.Delete("Jobcard", 155, _RequestNo, CInt(LineNo))

            ' The rebuild does nothing while the batch path has _NoPopulate set.
            PopulateData()
            SelectedPart = 0
        Catch ex As Exception
            WriteDiagnostics("allocateLabourLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblParts_RowClick(ByVal RowNo As Integer) Handles tblParts.RowClick
        Try
            If SelectedRequest = 0 Then Exit Sub

            ' Records the pool line; button allocation also needs a request, so nothing happens
            ' until one is chosen.
            SelectedPart = tblParts.data(RowNo, 1, 1)
            btnAllocate.Enabled = True
            btnUnallocate.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("tblParts_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvJobList.DoubleClick
        Try
            If SelectedPart = 0 Then Exit Sub

            ' Double-clicking the tree returns the last chosen line to the pool.
            UnAllocateJobLine(SelectedPart)
        Catch ex As Exception
            WriteDiagnostics("tvJobList_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UnAllocateJobLine(ByVal PartLine As Integer)
        Try
            ' Reverses allocateLabourLine: the line is appended to the end of the pool and deleted
            ' from SelectedRequest, so that request's later lines shift up.
            Dim TempLine As Integer = dms.Dcount("Jobcard", 7, _RequestNo) + 1

            dms.data("Jobcard", 7, _RequestNo, TempLine) = dms.data("Jobcard", 7, SelectedRequest, PartLine)
            dms.data("Jobcard", 8, _RequestNo, TempLine) = dms.data("Jobcard", 8, SelectedRequest, PartLine)
            dms.data("Jobcard", 9, _RequestNo, TempLine) = dms.data("Jobcard", 9, SelectedRequest, PartLine)
            dms.data("Jobcard", 11, _RequestNo, TempLine) = dms.data("Jobcard", 11, SelectedRequest, PartLine)
            dms.data("Jobcard", 27, _RequestNo, TempLine) = dms.data("Jobcard", 27, SelectedRequest, PartLine)
            dms.data("Jobcard", 19, _RequestNo, TempLine) = dms.data("Jobcard", 19, SelectedRequest, PartLine)
            dms.data("Jobcard", 10, _RequestNo, TempLine) = dms.data("Jobcard", 10, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 7, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 8, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 9, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 10, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 11, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 19, SelectedRequest, PartLine)
            dms.Delete("Jobcard", 27, SelectedRequest, PartLine)

            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("UnAllocateJobLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvJobList.Click

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' After confirmation, empties fields 109 to 111 at 0,0.
            If DmsMsgbox("Clear Allocation?", MsgBoxStyle.YesNo, "Allocate Parts") = MsgBoxResult.Yes Then
                dms.data("Jobcard", 109, 0, 0) = ""
                dms.data("Jobcard", 110, 0, 0) = ""
                dms.data("Jobcard", 111, 0, 0) = ""
                PopulateData()
            End If
        Catch ex As Exception
            WriteDiagnostics("btnClear_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllocate.Click
        Try
            If tblParts.RowsSelected.Length > 1 Then
                _NoPopulate = True
                ' Each line moved shifts the later unallocated lines up by one.
                Dim moved As Integer = 0

                For Each tRowNo In tblParts.RowsSelected
                    Try
                        SelectedPart = tblParts.data(tRowNo, 1, 1) - moved
                        SelectedQty = Val(tblParts.data(tRowNo, 4, 1))
                        allocateLabourLine(SelectedPart)
                        moved += 1
                    Catch
                    End Try
                Next
                _NoPopulate = False
                PopulateData()
            Else

                ' A single move needs both a target request and a line, which come from the tree
                ' and from RowClick or DragEnter.
                If SelectedRequest = 0 Or SelectedPart = 0 Then Exit Sub
                allocateLabourLine(SelectedPart)

            End If
        Catch ex As Exception
            WriteDiagnostics("btnAllocate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUnallocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnallocate.Click
        Try
            If SelectedPart = 0 Then Exit Sub
            UnAllocateJobLine(SelectedPart)
        Catch ex As Exception
            WriteDiagnostics("btnUnallocate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tvJobList.DragEnter
        Try

            e.Effect = DragDropEffects.Copy
            ' The dragged text is used as a line number; text that cannot be converted throws and
            ' is logged.
            SelectedPart = e.Data.GetData(DataFormats.StringFormat)


        Catch ex As Exception
            WriteDiagnostics("tvJobList_DragEnter - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNewRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRequest.Click
        Dim defaultText As String = ""
        Try
            ' Defaults the new description to the chosen pool line's text.
            If SelectedPart > 0 Then defaultText = dms.data("Jobcard", 8, _RequestNo, SelectedPart)
            Dim request As String = dms.InputBox("Description", "Create New Request", defaultText)
            ' The new request takes the index after the values counted in field 7 and becomes
            ' selected, so the rebuild highlights it.
            SelectedRequest = dms.Dcount("Jobcard", 7, 0) + 1
            dms.data("Jobcard", 5, SelectedRequest, 0) = request

            PopulateData()

        Catch ex As Exception
            WriteDiagnostics("btnNewRequest_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
