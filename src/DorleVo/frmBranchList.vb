''' <summary>
''' A dialog for choosing branches, either one by one or a whole group at a time. The constructor
''' copies the caller's entries into a scratch "BranchList" record and places the form just below
''' the calling control. If that would run past the bottom of the screen, it places the form above
''' the control instead. On load, the server program WIN.STAFF.BRANCHLIST fills a "Branches" record,
''' which supplies a checkable branch table and a checkable group table. Ticking or unticking rows
''' adds codes to BranchList or removes them from it. The caller reads BranchList after ShowDialog
''' returns.
''' </summary>
Public Class frmBranchList

    Sub New(ByVal BranchListSelected As List(Of String), ByVal tb As DmsBranchList)
        MyBase.New()
        InitializeComponent()

        dms.CreateRecordOnly("BranchList")

        For Each Branch As String In BranchListSelected
            ' Index -1 appends each entry as a new value in attribute 1, so the input " 10", " 12"
            ' becomes two values, "10" and "12".
            dms.data("BranchList", 1, -1, 0) = Branch.Trim
        Next

        Dim key = dms.data("BranchList", 1, 1, 0)
        Dim val = dms.data("BranchList", 1, 2, 0)

        ' Screen coordinates of the control's bottom-left corner, where the dialog opens.
        Dim point As Point = tb.PointToScreen(New Point(0, (0) + tb.Height))

        Me.Left = point.X
        Me.Top = point.Y

        If Me.Top + Me.Height > SystemInformation.VirtualScreen.Height Then
            point = tb.PointToScreen(New Point(0, (0) - tb.Height - Me.Height))
            Me.Top = point.Y
        End If

    End Sub


    Public ReadOnly Property BranchList() As String
        Get
            ' Returns all of attribute 1 as one string, with the values separated by the value
            ' mark, which the caller stores unchanged.
            Return dms.data("BranchList", 1, 0, 0)
        End Get
    End Property

    Private Sub AddBranch(ByVal Branchlist As String)
        Try
            Dim list() As String
            ' A string without a value mark becomes a one-element list; otherwise it is split into
            ' single codes.
            If Branchlist.IndexOf(clsDmsData.VM) = -1 Then
                ReDim list(0)
                list(0) = Branchlist
            Else
                list = Branchlist.Split(clsDmsData.VM)
            End If
            Dim loc As Integer
            For Each Branch As String In list
                ' locate returns 0 when the code is absent, and only then is the code appended, so
                ' BranchList holds no duplicates.
                If dms.locate("BranchList", Branch, 1) = 0 Then
                    dms.data("BranchList", 1, -1, 0) = Branch
                End If
                ' A code's position in attribute 1 of Branches equals its row number in DmsTable1,
                ' because populate adds the rows in that order.
                loc = dms.locate("Branches", Branch, 1)
                If loc > 0 Then
                    DmsTable1.RowChecked(loc) = True
                End If
            Next
        Catch ex As Exception
            LogError("frmBranchList_AddBranch" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populate()
        Try
            dms.CreateRecordOnly("Branches")
            dms.CreateRecordOnly("tmp")


            Dim u As New UserDetails
            ' The staff number is passed to the server call as the only value of the tmp record.
            dms.data("tmp", 1, 0, 0) = u.StaffNo

            ' The reply gives branch codes and names in attributes 1 and 2, and group member lists
            ' and group names in attributes 3 and 4.
            dms.record("Branches") = dms.CallProg("WIN.STAFF.BRANCHLIST", dms.record("tmp"))

            Dim n As Integer = dms.Dcount("Branches", 1, 0)

            With DmsTable1
                .ClearTable()
                .Cols = 2
                .Checked = True
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 25
                .ColHeaderDesc(2) = "Branch"
                .ColWidth(2) = 195
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("Branches", 1, i), dms.data("Branches", 2, i)})
                    ' Branches that were passed in by the caller start out ticked.
                    If dms.locate("BranchList", dms.data("Branches", 1, i), 1) <> 0 Then
                        .RowChecked(i) = True
                    End If

                Next

                .resizeTable()
            End With
            Dim n1 As Integer = dms.Dcount("Branches", 3, 0)

            With tblGroups
                .ClearTable()
                .Cols = 2
                .Checked = True
                .ColHeaderDesc(1) = "#"
                ' A zero width hides the member-list column, which is still read through
                ' data(RowNo, 1).
                .ColWidth(1) = 0


                .ColHeaderDesc(2) = "Group Name"
                .ColWidth(2) = 100
                For i As Integer = 1 To n1
                    .AddRow(New String() {dms.data("Branches", 3, i), dms.data("Branches", 4, i)})

                Next

                .resizeTable()
            End With
        Catch ex As Exception
            LogError("frmBranchList_populate" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmBranchList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try

            AddBranch(DmsTable1.data(RowNo, 1))
        Catch ex As Exception
            LogError("frmBranchList_DmsTable1_RowSelected" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowdeSelected(rowno As Integer) Handles DmsTable1.RowDeselected
        Try

            dms.Delete("BranchList", 1, dms.locate("BranchList", DmsTable1.data(rowno, 1), 1))
        Catch ex As Exception
            LogError("frmBranchList_DmsTable1_RowdeSelected" & " - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub tblGroup_RowSelected(ByVal RowNo As Integer) Handles tblGroups.RowSelected
        Try
            ' Commas become value marks so that AddBranch splits the group into single branch
            ' codes.
            AddBranch(tblGroups.data(RowNo, 1).Replace(",", clsDmsData.VM))
        Catch ex As Exception
            LogError("frmBranchList_tblGroup_RowSelected" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblGroups_rowdeselected(rowno As Integer) Handles tblGroups.RowDeselected
        Try
            dms.CreateRecordOnly("tmp")
            ' The group's codes are loaded into attribute 1 of tmp so that Dcount and data can
            ' step through them.
            dms.record("tmp").StringVal = tblGroups.data(rowno, 1).Replace(",", clsDmsData.VM)

            Dim loc As Integer
            For i As Integer = 1 To dms.Dcount("tmp", 1)
                ' Every code in the group is removed and its branch row unticked, including codes
                ' that were also ticked one by one.
                dms.Delete("BranchList", 1, dms.locate("BranchList", dms.data("tmp", 1, i), 1))
                loc = dms.locate("Branches", dms.data("tmp", 1, i), 1)


                If loc > 0 Then
                    DmsTable1.RowChecked(loc) = False
                End If
            Next

        Catch ex As Exception
            LogError("frmBranchList_tblGroups_rowdeselected" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Closing ends ShowDialog, after which the caller reads BranchList.
        Me.Close()

    End Sub

    Private Sub btnClearSelection_Click(sender As Object, e As EventArgs) Handles btnClearSelection.Click
        Try

            ' Setting attribute 1 to an empty string empties the selection, and every branch row
            ' is then unticked to match.
            dms.data("BranchList", 1) = ""
            For r As Integer = 1 To DmsTable1.RowCount

                DmsTable1.RowChecked(r) = False
            Next
        Catch ex As Exception
            LogError("frmBranchList_btnClearSelection_Click" & " - Error: " & ex.Message)
        End Try
    End Sub
End Class
