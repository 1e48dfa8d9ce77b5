''' <summary>
''' Lets the user choose which contact details and vehicles to merge when one customer record is
''' archived into another, then sends the choices to the server. On load, the two IDs are sent to
''' WIN.CUSTOMER.MERGE.DATA and the reply in the "mergedata" record fills two six-row detail lists
''' and two vehicle lists. The Keep and Archive detail lists are linked row by row by their
''' ItemCheck handlers. On save, GetValues overwrites the front fields of that same "mergedata"
''' record with the IDs, the tick flags and the user's staff and branch numbers. The record is then
''' passed to WIN.CUSTOMER.MERGE.UPDATE, whose reply decides whether the form closes.
''' </summary>
Public Class frmMergeCustomerRecords

    Public KeepingID As String = String.Empty
    Public ArchivingID As String = String.Empty

    Public MergeInfo As String = String.Empty

    ''' <summary>
    ''' Copied from fields 1 and 2 of the data reply by PopulateData and sent back unchanged in
    ''' fields 5 and 6 by GetValues; True until PopulateData sets them.
    ''' </summary>
    Private bKeepIsPersonal As Boolean = True
    Private bArchIsPersonal As Boolean = True

    Private Sub frmMergeCustomerRecords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both records must exist before PopulateData writes into "mergeinfo" and SaveData reuses
        ' "mergedata".
        dms.CreateRecordOnly("mergeinfo")
        dms.CreateRecordOnly("mergedata")
        dms.record("mergeinfo").StringVal = Me.MergeInfo
        ' Clearing first means the detail rows start at index 0, which GetValues and the ItemCheck
        ' handlers rely on.
        Me.ClearForm()
        Me.PopulateData()
    End Sub

    Private Sub PopulateData()
        Try
            Me.Text = "Merge Customer Records " & Me.ArchivingID & " --> " & Me.KeepingID
            ' Here the archive ID goes in field 1 and the keep ID in field 2; GetValues uses the
            ' opposite order for the update call.
            dms.data("mergeinfo", 1, 0, 0) = Me.ArchivingID
            dms.data("mergeinfo", 2, 0, 0) = Me.KeepingID
            dms.record("mergedata") = dms.CallProg("WIN.CUSTOMER.MERGE.DATA", dms.record("mergeinfo"))

            individualNameArch.Text = dms.data("mergedata", 4, 0, 0)
            individualNameKeep.Text = dms.data("mergedata", 3, 0, 0)

            Dim sKeepCustomerInfo As String = dms.data("mergedata", 9, 0, 0)
            Dim sArchCustomerInfo As String = dms.data("mergedata", 10, 0, 0)

            Dim iKeepVehicleCount As Integer = 0
            Dim IArchVehicleCount As Integer = 0

            ' A missing or non-numeric count leaves the count at 0, so that customer's vehicle
            ' loop below adds nothing.
            Try
                iKeepVehicleCount = Integer.Parse(dms.data("mergedata", 11, 0, 0))
            Catch
            End Try
            Try
                IArchVehicleCount = Integer.Parse(dms.data("mergedata", 12, 0, 0))
            Catch
            End Try

            Dim bMergeKeepAddress As Boolean = (dms.data("mergedata", 13, 0, 0) = "1")
            Dim bMergeArchAddress As Boolean = (dms.data("mergedata", 13, 0, 0) = "1")

            bKeepIsPersonal = (dms.data("mergedata", 1, 0, 0) = "1")
            bArchIsPersonal = (dms.data("mergedata", 2, 0, 0) = "1")

            Dim bArchIsBusiness As Boolean = (dms.data("mergedata", 16, 0, 0) = "1")

            Dim bKeepIsBusiness As Boolean = (dms.data("mergedata", 15, 0, 0) = "1")

            ' Fields 15 and 16 give four cases. Both set shows the combined warning, and neither
            ' set shows nothing. If only one is set, that side's warning is shown and its label is
            ' suffixed. For example, field 15 "1" and field 16 "0" give bNoRecord False and
            ' bKeepIsBusiness True, so only the current-customer warning appears.
            Dim bMultipleRecords As Boolean = (bArchIsBusiness And bKeepIsBusiness)
            Dim bNoRecord As Boolean = ((Not bArchIsBusiness) And (Not bKeepIsBusiness))

            Dim sMulti As String = String.Empty

            If bMultipleRecords = True Then
                sMulti = "The Current Customer and the Archive Customer have both personal and business accounts, the system can only merge personal details in this case."
                individualNameArch.Text &= " - Business Record Found"
                individualNameKeep.Text &= " - Business Record Found"
            Else
                If bNoRecord = False Then
                    If bKeepIsBusiness = True Then
                        sMulti = "The current Customer has personal and business records, the system is not able to update both records."
                        individualNameKeep.Text &= " - Business Record Found"
                    Else
                        sMulti = "The archive Customer has personal and business records, the system is not able to merge from both records."
                        individualNameArch.Text &= " - Business Record Found"
                    End If
                End If
            End If

            If sMulti <> "" Then
                DorleVo.clsDmsData.DmsMsgbox(sMulti, MsgBoxStyle.Exclamation, "Multiple Records")
            End If


            Dim i As Integer

            ' Row order here (Address, Home Tel, Fax, Email, Work Tel, Mobile) must match
            ' lvwArch's. GetValues and the ItemCheck handlers pair rows by position only. Phone
            ' and email values come from value positions 1 to 5 of field 7.
            For i = 1 To 6
                Dim kItem As New ListViewItem
                ' Tag "1" marks a row whose tick may change. Only the Address row can get "0", and
                ' that comes from field 13.
                kItem.Tag = "1"
                Select Case i
                    Case 1
                        kItem.Text = "Address"
                        kItem.Tag = IIf(bMergeKeepAddress, "1", "0")
                        kItem.SubItems.Add(dms.data("mergedata", 5, 0, 0))
                    Case 2
                        kItem.Text = "Home Tel"
                        kItem.SubItems.Add(dms.data("mergedata", 7, 1, 0))
                    Case 3
                        kItem.Text = "Fax"
                        kItem.SubItems.Add(dms.data("mergedata", 7, 2, 0))
                    Case 4
                        kItem.Text = "Email Addr"
                        kItem.SubItems.Add(dms.data("mergedata", 7, 3, 0))
                    Case 5
                        kItem.Text = "Work Tel"
                        kItem.SubItems.Add(dms.data("mergedata", 7, 4, 0))
                    Case 6
                        kItem.Text = "Mobile"
                        kItem.SubItems.Add(dms.data("mergedata", 7, 5, 0))
                End Select

                ' Keep rows start ticked and archive rows start unticked. These rows are being
                ' built and are not in a list yet, so setting Checked here raises no ItemCheck.
                kItem.Checked = True
                lvwKeep.Items.Add(kItem)
            Next

            For i = 1 To 6
                Dim aItem As New ListViewItem
                aItem.Tag = "1"
                Select Case i
                    Case 1
                        aItem.Text = "Address"
                        aItem.Tag = IIf(bMergeArchAddress, "1", "0")
                        aItem.SubItems.Add(dms.data("mergedata", 6, 0, 0))
                    Case 2
                        aItem.Text = "Home Tel"
                        aItem.SubItems.Add(dms.data("mergedata", 8, 1, 0))
                    Case 3
                        aItem.Text = "Fax"
                        aItem.SubItems.Add(dms.data("mergedata", 8, 2, 0))
                    Case 4
                        aItem.Text = "Email Addr"
                        aItem.SubItems.Add(dms.data("mergedata", 8, 3, 0))
                    Case 5
                        aItem.Text = "Work Tel"
                        aItem.SubItems.Add(dms.data("mergedata", 8, 4, 0))
                    Case 6
                        aItem.Text = "Mobile"
                        aItem.SubItems.Add(dms.data("mergedata", 8, 5, 0))
                End Select

                aItem.Checked = False
                lvwArch.Items.Add(aItem)
            Next

            ' Fields 9 and 10 hold one value per vehicle. Sub-value 1 goes in the Tag, sub-value 2
            ' is the item text, and sub-values 3 to 6 become columns.
            For i = 1 To iKeepVehicleCount
                Dim vItem As New ListViewItem
                vItem.Tag = dms.data("mergedata", 9, i, 1)
                vItem.Text = dms.data("mergedata", 9, i, 2)
                vItem.SubItems.Add(dms.data("mergedata", 9, i, 3))
                vItem.SubItems.Add(dms.data("mergedata", 9, i, 4))
                vItem.SubItems.Add(dms.data("mergedata", 9, i, 5))
                vItem.SubItems.Add(dms.data("mergedata", 9, i, 6))

                lvwKeepVehicles.Items.Add(vItem)
            Next

            For i = 1 To IArchVehicleCount
                Dim vItem As New ListViewItem
                vItem.Tag = dms.data("mergedata", 10, i, 1)
                vItem.Text = dms.data("mergedata", 10, i, 2)
                vItem.SubItems.Add(dms.data("mergedata", 10, i, 3))
                vItem.SubItems.Add(dms.data("mergedata", 10, i, 4))
                vItem.SubItems.Add(dms.data("mergedata", 10, i, 5))
                vItem.SubItems.Add(dms.data("mergedata", 10, i, 6))

                lvwArchVehicles.Items.Add(vItem)
            Next

        Catch ex As Exception
            WriteDiagnostics("Error in frmMergeCustomerRecords.PopulateData(): " & ex.Message, Nothing)
            ' Disabling the merge button stops SaveData from running after a partial load. A
            ' partial load could leave fewer than six rows for GetValues to read.
            Me.DmsButton1.Enabled = False
            DorleVo.clsDmsData.DmsMsgbox("Unable to load the customer records for merging.", MsgBoxStyle.Exclamation, "Merge Customer Records")
        End Try
    End Sub

    Private Sub ClearForm()
        Try
            Me.lvwKeep.Items.Clear()
            Me.lvwArch.Items.Clear()
            Me.lvwArchVehicles.Items.Clear()
            Me.lvwKeepVehicles.Items.Clear()
            individualNameArch.Text = String.Empty
            individualNameKeep.Text = String.Empty
        Catch ex As Exception
            WriteDiagnostics("Error clearing form - frmMergeCustomerRecords: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.SaveData()
    End Sub

    ''' <summary>
    ''' PleaseWaitClear is reached whether or not an exception is thrown.
    ''' </summary>
    Private Sub SaveData()
        Try
            dms.PleaseWait("Merging Records...")
            dms.CreateRecordOnly("mergeres")
            Me.GetValues()
            ' The update program receives the whole "mergedata" record. Fields from 9 onward keep
            ' the vehicle data from the data reply, and GetValues has overwritten fields 1 to 8.
            dms.record("mergeres") = dms.CallProg("WIN.CUSTOMER.MERGE.UPDATE", dms.record("mergedata"))
            ' Field 1 of the reply is "1" on success and "0" on failure. Any other value shows no
            ' message and leaves the form open.
            If dms.data("mergeres", 1, 0, 0) = "1" Then

                Dim dupCount As Integer = 0
                Dim sMessage As String = dms.data("mergeres", 2, 0, 0)
                Try
                    ' A missing or non-numeric duplicate count stays 0, so only the server's
                    ' message is shown.
                    dupCount = Integer.Parse(dms.data("mergeres", 3, 0, 0))
                Catch
                End Try

                If dupCount > 0 Then
                    sMessage &= Environment.NewLine & Environment.NewLine & "** "
                    ' Field 4 is appended as returned. A count of 3 reads "There are 3 duplicate
                    ' records for the following VRMs: " followed by field 4.
                    If dupCount = 1 Then
                        sMessage &= "There is one duplicate record for VRM - " & dms.data("mergeres", 4, 0, 0)
                    Else
                        sMessage &= "There are " & dupCount & " duplicate records for the following VRMs: " & dms.data("mergeres", 4, 0, 0)
                    End If
                End If

                DorleVo.clsDmsData.DmsMsgbox(sMessage, MsgBoxStyle.Information, "Merge Successful")
                Me.Close()
            ElseIf dms.data("mergeres", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox(dms.data("mergeres", 2, 0, 0), MsgBoxStyle.Exclamation, "Merge Unsuccessful")
            End If
            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("Error in frmMergeCustomerRecords.SaveData(): " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Merge Unsuccessful")
        End Try
    End Sub

    Private Sub GetValues()
        Try
            dms.data("mergedata", 1, 0, 0) = KeepingID
            dms.data("mergedata", 2, 0, 0) = ArchivingID
            Dim nIndex As Integer = 1
            ' Value position n of fields 3 and 4 holds row n-1's tick as "1" or "0". If a list has
            ' fewer than six rows, Items throws. The exception is logged, rethrown and reported by
            ' SaveData's handler.
            For nIndex = 1 To 6
                dms.data("mergedata", 3, nIndex, 0) = IIf(Me.lvwKeep.Items(nIndex - 1).Checked, "1", "0")
                dms.data("mergedata", 4, nIndex, 0) = IIf(Me.lvwArch.Items(nIndex - 1).Checked, "1", "0")
            Next
            dms.data("mergedata", 5, 0, 0) = IIf(bKeepIsPersonal, "1", "0")
            dms.data("mergedata", 6, 0, 0) = IIf(bArchIsPersonal, "1", "0")
            dms.data("mergedata", 7, 0, 0) = dmsuser.StaffNo
            dms.data("mergedata", 8, 0, 0) = dmsuser.BranchNo
        Catch ex As Exception
            WriteDiagnostics("Error in frmCustomerMergeRecords.GetValues(): " & ex.Message, Nothing)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' One handler is wired to both archive lists but acts only for lvwArch, so vehicle ticks
    ''' change freely.
    ''' </summary>
    Private Sub lvwArchVehicles_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvwArchVehicles.ItemCheck, lvwArch.ItemCheck
        Try
            If sender IsNot Me.lvwArch Then Exit Sub
            ' The keep row at the same index is the partner; only its Index is used, to look up
            ' the archive row.
            Dim vUnderlyingItem As ListViewItem = Me.lvwKeep.Items.Item(e.Index)
            ' The partner is set to e.CurrentValue, the state this row is leaving, so ticking an
            ' archive row unticks its keep row. For example, ticking archive Fax, which is
            ' unticked, sets keep Fax to unticked.
            If Me.lvwArch.Items(vUnderlyingItem.Index).Tag = "1" And vUnderlyingItem.Tag = "1" Then
                Me.lvwKeep.Items(vUnderlyingItem.Index).Checked = e.CurrentValue
            Else
                ' If either row's Tag is not "1", the change is cancelled. The Address row then
                ' keeps its starting state: ticked on the keep side and unticked on the archive
                ' side.
                e.NewValue = e.CurrentValue
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the archive handler: only lvwKeep rows act, and each change sets the archive row
    ''' at the same index to the state this row is leaving.
    ''' </summary>
    Private Sub lvwKeepVehicles_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvwKeepVehicles.ItemCheck, lvwKeep.ItemCheck
        Try
            If sender IsNot Me.lvwKeep Then Exit Sub
            Dim vUnderlyingItem As ListViewItem = Me.lvwKeep.Items.Item(e.Index)
            If Me.lvwArch.Items(vUnderlyingItem.Index).Tag = "1" And vUnderlyingItem.Tag = "1" Then
                Me.lvwArch.Items(vUnderlyingItem.Index).Checked = e.CurrentValue
            Else
                e.NewValue = e.CurrentValue
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
