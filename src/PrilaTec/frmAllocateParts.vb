' Lets a user allocate a job card's estimated parts to its customer-request lines and remove those
' allocations, keeping the result in the record held by the base form's dms object. Allocations
' are three parallel value lists: field 109 holds the quantity, 110 the request number and 111 the
' part line number. PopulateData rebuilds both views from the record after every change. The tree
' shows each started request with its allocated parts, and the table shows each part line with the
' quantity still to allocate. Selection state in SelectedRequest, SelectedPart and SelectedQty
' links tree clicks, table clicks and the buttons.
Imports PrideRel
Imports DorleVo

Public Class frmAllocateParts
    Inherits TalvoTia.frmDmsBase

    Private _JobNo As String
    ''' <summary>
    ''' When True, PopulateData returns at once, so a batch of allocations can be written before a
    ''' single rebuild.
    ''' </summary>
    Private _NoPopulate As Boolean = False
    ''' <summary>
    ''' Tree tag of the highlighted request node; 0 means none is chosen, and allocation is refused.
    ''' </summary>
    Dim SelectedRequest As Integer
    ''' <summary>
    ''' Part line number from either a table row or a "P" tree child; 0 means none, which blocks
    ''' allocate and unallocate.
    ''' </summary>
    Dim SelectedPart As Integer
    Dim SelectedQty As Integer
    ''' <summary>
    ''' Set while PopulateData clears and refills the tree so the AfterSelect handler ignores the
    ''' selection events this causes.
    ''' </summary>
    Private _NoJobListAfterSelect As Boolean = False

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Stores the supplied job card as the "Jobcard" record, which every other member reads and
    ''' writes through dms.
    ''' </summary>
    Sub New(ByVal jobcard As DynamicArray)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = jobcard

    End Sub

#End Region

    Private Sub frmAllocateParts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shared setting that turns off Windows Forms' cross-thread access checks for all
        ' controls.
        Control.CheckForIllegalCrossThreadCalls = False

        PopulateData()
    End Sub

    ''' <summary>
    ''' Exposes the record as it stands after the user's allocation edits.
    ''' </summary>
    ReadOnly Property JobCard() As DynamicArray
        Get
            Return dms.record("Jobcard")
        End Get
    End Property

    Private Sub PopulateData()
        Try

            Dim node, snode As TreeNode
            Dim request, parts As Integer

            If _NoPopulate Then Exit Sub

            _NoJobListAfterSelect = True

            ' Both counts are taken once, before any deletions below, and reused for the rest of
            ' the rebuild.
            request = dms.Dcount("Jobcard", 109, 0)
            parts = dms.Dcount("Jobcard", 5, 0)

            Dim Requestno As Integer
            Dim PartsAllocated As Decimal
            Dim i, sc, r, p, part As Integer

            tvJobList.Nodes.Clear()

            ' Walks each request line in field 5; its position is the request number stored in
            ' field 110 and in the node tag.
            For Requestno = 1 To parts

                'Check for Started
                Dim noOfNodesInCurrentJob As Integer = dms.Dcount("Jobcard", 7, Requestno)
                Dim isStartedFound As Boolean = False

                For n = 1 To noOfNodesInCurrentJob

                    ' A request counts as started if any sub-value of field 55 for it is 1,
                    ' checked against the sub-value count of field 7.
                    If dms.datanumeric("Jobcard", 55, Requestno, n) = 1 Then

                        isStartedFound = True

                        Exit For

                    End If

                Next

                If isStartedFound = False Then

                    ' Allocations of an unstarted request are removed, and its node is not shown.
                    ' Walking backwards keeps the positions still to be checked from shifting when
                    ' an entry is deleted.
                    For p = request To 1 Step -1
                        If dms.data("Jobcard", 110, p, 0) <> "" Then
                            If dms.datanumeric("Jobcard", 110, p, 0) = Requestno Then
                                ' Field 108 is deleted here along with the three allocation
                                ' fields.
                                dms.Delete("Jobcard", 108, p, 0)
                                dms.Delete("Jobcard", 109, p, 0)
                                dms.Delete("Jobcard", 110, p, 0)
                                dms.Delete("Jobcard", 111, p, 0)
                            End If
                        End If
                    Next
                Else


                    node = New TreeNode
                    node.Tag = Requestno
                    node.Text = dms.data("Jobcard", 5, Requestno, 0)
                    If Requestno = SelectedRequest Then
                        node.BackColor = Color.Yellow
                    Else
                        node.BackColor = Color.White
                    End If
                    ' Child nodes are tagged "P" plus the part line number, which AfterSelect uses
                    ' to tell parts from requests.
                    sc = request
                    For p = 1 To sc
                        If dms.data("Jobcard", 110, p, 0) <> "" Then
                            If dms.datanumeric("Jobcard", 110, p, 0) = Requestno Then
                                part = dms.data("Jobcard", 111, p, 0)
                                snode = New TreeNode
                                ' For example, quantity 2 on a part line with number ABC and
                                ' description Filter shows as "2 x ABC (Filter)".
                                snode.Text = dms.data("Jobcard", 109, p, 0) & " x " & dms.data("Jobcard", 56, part, 0) & " (" & dms.data("Jobcard", 58, part, 0) & ")"
                                snode.Tag = "P" & part
                                node.Nodes.Add(snode)
                            End If
                        End If
                    Next
                    node.Expand()
                    tvJobList.Nodes.Add(node)
                End If
            Next
            ' Column 1 has width 0 and holds the part line number; the row handlers read it back
            ' along with column 4.
            With tblParts
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = ""
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Part No"
                .ColWidth(2) = "200"
                .ColHeaderDesc(3) = "Description"
                .ColWidth(3) = 200
                .ColHeaderDesc(4) = "Qty"
                .ColWidth(4) = 40
                For i = 1 To dms.Dcount("Jobcard", 56, 0)
                    PartsAllocated = 0
                    ' Adds up the quantity of every allocation whose field 111 points at this part
                    ' line.
                    For r = 1 To request
                        If dms.datanumeric("JobCard", 111, r, 0) = i Then
                            PartsAllocated = PartsAllocated + CDbl(dms.data("JobCard", 109, r, 0))
                        End If
                    Next
                    ' A line is listed while its allocated total differs from the estimate in
                    ' field 57, or while it has no allocation at all. Example: an estimate of 5
                    ' with allocations of 2 and 1 shows 2. An estimate of 5 fully allocated
                    ' disappears from the table.
                    If CDbl(PartsAllocated) <> CDbl(dms.data("JobCard", 57, i, 0)) Or dms.locate("Jobcard", i, 111, 0) = 0 Then  'Est.qty <> Allo_qty or part not found
                        tblParts.AddRow(New String() {i, dms.data("Jobcard", 56, i, 0), dms.data("Jobcard", 58, i, 0), CDbl(dms.data("Jobcard", 57, i, 0)) - CDbl(PartsAllocated)}, False, False)
                    End If
                Next
            End With
            _NoJobListAfterSelect = False

        Catch ex As Exception
            ' Clears the flag so a failed rebuild does not leave tree selection permanently
            ' ignored.
            _NoJobListAfterSelect = False
            WriteDiagnostics("PopulateData - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub tvJobList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvJobList.AfterSelect
        Dim node As TreeNode

        Try

            If _NoJobListAfterSelect Then
                Exit Sub
            End If

            ' Part children only record the part line for unallocating. Request nodes change the
            ' highlighted request and clear any part selection.
            If CStr(e.Node.Tag).StartsWith("P") Then
                SelectedPart = CStr(e.Node.Tag).Remove(0, 1) 'As Integer
                btnUnallocate.Enabled = True
                btnAllocate.Enabled = False
            Else
                ' Only top-level nodes are recoloured, which are the request nodes.
                For Each node In tvJobList.Nodes
                    node.BackColor = Color.White
                Next
                e.Node.BackColor = Color.Yellow
                SelectedRequest = e.Node.Tag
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
            ' Allocates the row's whole remaining quantity to the selected request.
            allocatePartLine(tblParts.data(RowNo, 1, 1), tblParts.data(RowNo, 4, 1))
        Catch ex As Exception
            WriteDiagnostics("tblParts_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub allocatePartLine(ByVal LineNo As String, ByVal Qty As String)
        Dim index As Integer

        Try
            If SelectedRequest = 0 Then
                clsDmsData.DmsMsgbox("No Customer Request Selected to allocate Part to!", MsgBoxStyle.Exclamation, "Allocate Part")
                Exit Sub
            End If

            ' A request whose field 7 value is "O" is treated as a non-labour line and cannot take
            ' parts.
            If dms.data("Jobcard", 7, SelectedRequest, 0) = "O" Then
                clsDmsData.DmsMsgbox("Cannot allocate Parts to Non Labour Lines!", MsgBoxStyle.Exclamation, "Allocate Parts")
                Exit Sub
            End If

            ' Appends at the next position in all three lists, which keeps them aligned by index.
            index = dms.Dcount("Jobcard", 109, 0) + 1
            dms.data("Jobcard", 109, index, 0) = Qty
            dms.data("Jobcard", 110, index, 0) = SelectedRequest
            dms.data("Jobcard", 111, index, 0) = LineNo

            ' The rebuild is skipped during a multi-row allocation because _NoPopulate is set.
            PopulateData()
            SelectedPart = 0
            btnPartAllocate.Enabled = False

        Catch ex As Exception
            WriteDiagnostics("allocatePartLine - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub tblParts_RowClick(ByVal RowNo As Integer) Handles tblParts.RowClick
        Try
            If SelectedRequest = 0 Then Exit Sub
            SelectedPart = tblParts.data(RowNo, 1, 1)
            SelectedQty = tblParts.data(RowNo, 4, 1)
            btnAllocate.Enabled = True
            ' Partial allocation is offered unless the remaining quantity is 1 or -1.
            If Not SelectedQty = 1 And Not SelectedQty = -1 Then
                btnPartAllocate.Enabled = True
            Else
                btnPartAllocate.Enabled = False
            End If
            btnUnallocate.Enabled = False


        Catch ex As Exception
            WriteDiagnostics("tblParts_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvJobList.DoubleClick
        Try
            If SelectedPart = 0 Then Exit Sub
            UnAllocatePartLine(SelectedPart)
        Catch ex As Exception
            WriteDiagnostics("tvJobList_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UnAllocatePartLine(ByVal PartLine As Integer)
        Dim idx As Integer
        Try
            Do
                ' Repeats until locate returns 0, so every allocation of this part line is
                ' removed, under any request, not only the selected one.
                idx = dms.locate("Jobcard", PartLine, 111, 0)
                If idx <> 0 Then
                    dms.Delete("Jobcard", 109, idx, 0)
                    dms.Delete("Jobcard", 110, idx, 0)
                    dms.Delete("Jobcard", 111, idx, 0)
                End If
            Loop Until idx = 0
            PopulateData()

        Catch ex As Exception
            WriteDiagnostics("UnAllocatePartLine - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvJobList.Click

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            If clsDmsData.DmsMsgbox("Clear Allocation?", MsgBoxStyle.YesNo, "Allocate Parts") = MsgBoxResult.Yes Then
                ' Writing empty strings at position 0 blanks the three allocation fields, removing
                ' every allocation on the job card.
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

            ' Reads each selected row before any rebuild, since a rebuild refills the table and
            ' would change what the row numbers point at.
            If tblParts.RowsSelected().Length > 1 Then
                _NoPopulate = True
                For Each row As Integer In tblParts.RowsSelected()
                    SelectedPart = tblParts.data(row, 1, 1)
                    SelectedQty = tblParts.data(row, 4, 1)
                    ' allocatePartLine resets SelectedPart to 0 after each row, so the loop
                    ' reloads it from the table every time.
                    allocatePartLine(SelectedPart, SelectedQty)
                Next
                _NoPopulate = False
                PopulateData()
                Exit Sub
            End If

            ' Or evaluates both sides; either one being 0 means there is nothing to allocate.
            If SelectedRequest = 0 Or SelectedPart = 0 Then Exit Sub
            allocatePartLine(SelectedPart, SelectedQty)
        Catch ex As Exception
            WriteDiagnostics("btnAllocate_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnUnallocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnallocate.Click
        Try
            If SelectedPart = 0 Then Exit Sub
            UnAllocatePartLine(SelectedPart)
        Catch ex As Exception
            WriteDiagnostics("btnUnallocate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tvJobList_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tvJobList.DragEnter
        Try
            e.Effect = DragDropEffects.Copy
            ' The dragged string is taken as the part line to work on.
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

    Private Sub btnPartAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartAllocate.Click
        Try

            ' Offers the remaining quantity as the default value.
            Dim AllocateQty As String = dms.InputBox("Qty", "Quantity to Allocate", SelectedQty)

            ' Rejects non-numeric input and amounts outside the remaining quantity. With 4
            ' remaining, 3 is accepted, while 5 and -1 are refused. With -3 remaining, -2 is
            ' accepted and -5 is refused.
            If Not IsNumeric(AllocateQty) OrElse (CDbl(AllocateQty) < 0 And SelectedQty > 0) OrElse (CDbl(AllocateQty) < 0 And CDbl(AllocateQty) < SelectedQty) OrElse (CDbl(AllocateQty) > SelectedQty And SelectedQty > 0) Then
                clsDmsData.DmsMsgbox("Error: Must be numeric and less than the quanty available!", MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End If

            allocatePartLine(SelectedPart, AllocateQty)

        Catch ex As Exception
            WriteDiagnostics("btnPartAllocate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
