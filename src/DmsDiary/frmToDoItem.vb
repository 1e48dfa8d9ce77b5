Friend Class frmToDoItem
    Dim ToDoNo As String
    Dim NewItem As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        ToDoNo = dms.GetNextNumber("MESSAGE.NUMBER")

        ' The record is opened for editing before the creation date and time go into value 1 of
        ' fields 3 and 4.
        dms.createrecord("ToDo", "MESSAGES", ToDoNo, DorleVo.clsDmsData.ReadAction.Edit)
        dms.set_data("ToDo", 3, 1, 0, DorleVo.clsDmsData.Date())
        dms.set_data("ToDo", 4, 1, 0, DorleVo.clsDmsData.Time())
    End Sub

    Public Sub ViewTask(ByVal taskRef As String)
        Try
            ToDoNo = taskRef
            NewItem = False

            dms.createrecord("ToDo", "MESSAGES", ToDoNo, DorleVo.clsDmsData.ReadAction.Edit)
            btnCancel.Text = "&Delete"
            Me.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmToDoItem.ViewTask - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The subject is field 9; when it is empty nothing is written and the form stays open.
            If dms.get_data("ToDo", 9, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Subject must be filled in", MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If

            dms.set_data("ToDo", 1, 0, 0, "11")

            dms.set_data("ToDo", 3, 1, 0, DorleVo.clsDmsData.Date())
            dms.set_data("ToDo", 4, 1, 0, DorleVo.clsDmsData.Time())
            ' Field 6 value 2 receives the staff number, and the MessageIndex record below is
            ' keyed on that value.
            dms.set_data("ToDo", 6, 1, 0, dmsuser.StaffNo)
            dms.set_data("ToDo", 5, 1, 0, dmsuser.StaffName)
            dms.set_data("ToDo", 6, 2, 0, dmsuser.StaffNo)
            dms.set_data("ToDo", 5, 2, 0, dmsuser.StaffName)

            dms.WriteRecord("ToDo")

            'create a message index record to be filed by date and time

            dms.createrecord("MessageIndex", "MESSAGES,INDEX", dms.get_datanumeric("ToDo", 6, 2, 0), DorleVo.clsDmsData.ReadAction.Edit)
            Dim I1 As Integer = dms.locate("MessageIndex", ToDoNo, 1, 0)
            If I1 Then
                dms.Delete("MessageIndex", 1, I1, 0)
                dms.Delete("MessageIndex", 2, I1, 0)
            End If

            ' Date 11501 and time 36000 give (11501 - 11500) * 3600 + 36000 / 60 = 4200. The
            ' division yields a Double, which is rounded on assignment to the Long.
            Dim DUE As Long = (dms.get_datanumeric("ToDo", 3, 2, 0) - 11500) * 3600
            DUE = DUE + dms.get_datanumeric("ToDo", 4, 2, 0) / 60

            Dim EntryCount As Integer = dms.get_Dcount("MessageIndex", 2, 0)
            ' I1 stops at the first entry later than DUE, or EntryCount + 1 when none is, and
            ' the new entry is inserted at that position.
            For I1 = 1 To EntryCount
                If dms.get_datanumeric("MessageIndex", 2, I1, 0) > DUE Then
                    Exit For
                End If
            Next I1
            ' Both fields insert at the same position, so they stay parallel and in ascending
            ' order, and equal values go after earlier entries.
            dms.set_InsertData("MessageIndex", 1, I1, 0, ToDoNo)
            dms.set_InsertData("MessageIndex", 2, I1, 0, DUE)

            dms.WriteRecord("MessageIndex")

            ' Existing tasks are re-filed in the index above but not logged again.
            If Not NewItem Then
                Me.Close()
                Exit Sub
            End If

            Dim OldDiaryRedord As String = dms.get_data("DiaryEntry", 31, 0, 0)
            ' Activity type "11" matches the code set in field 1, and it is linked to field 31 of
            ' the "DiaryEntry" record.
            dmsuser.AddActivity("11", "", ToDoNo, dms.get_data("DiaryEntry", 31, 0, 0))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmToDoItem.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            If NewItem Then
                If DevExpress.XtraEditors.XtraMessageBox.Show("Cancel Task?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ' A new task has never been written, so resetting the record discards it.
                    dms.resetrecord("ToDo")
                    Me.Close()
                End If
            Else
                If DevExpress.XtraEditors.XtraMessageBox.Show("Delete Task?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    DeleteTask(ToDoNo, dms.get_data("ToDo", 6, 2, 0))

                    Me.Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmToDoItem.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DeleteTask(ByVal contactId As Integer, ByVal staffNo As String)
        If dms.RecordExists("removeContact") = False Then
            dms.CreateRecordOnly("removeContact")
        End If

        dms.set_data("removeContact", 1, 0, 0, "")
        dms.set_data("removeContact", 2, 0, 0, contactId)
        dms.set_data("removeContact", 3, 0, 0, staffNo)

        dms.CallProg("WIN.REMOVE.CUSTOMER.CONTACT", dms.get_record("removeContact"))

        If dms.get_data("removeContact", 1, 0, 0) = "0" Then
            dms.DeleteRecord("ToDo")
        End If
    End Sub
End Class
