' Edits one diary entry record from the MESSAGES file and keeps related records in step with it.
' The constructor opens a fresh entry under a new number, and the DiaryId setter swaps in an
' existing one. Saving writes the entry, then files a history line on the linked customer and a
' time-sorted slot in the owning staff member's MESSAGES,INDEX record. ShowReminder reuses the
' same form as a read-only pop-up and raises a follow-up message for the linked customer. Field 3
' value 2 and field 4 value 2 hold the start date and time, field 30 values 1 and 2 the end, and
' field 31 the customer id.
Imports DorleVo
Friend Class frmDiaryEntry
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Key of the entry loaded under the "DiaryEntry" handle; save and delete use it to find this
    ''' entry's positions in the history and index records.
    ''' </summary>
    Private DiaryEntryNo As String
    ''' <summary>
    ''' Shared by the customer button, the DiaryId setter and AddReminder, so whichever ran last
    ''' decides the name it holds.
    ''' </summary>
    Private Customer As New JalriTo.Customer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        DiaryEntryNo = dms.GetNextNumber("MESSAGE.NUMBER")
        ' A new form opens a brand-new entry straight away, so any field can be set before the
        ' user touches it.
        dms.createrecord("DiaryEntry", "MESSAGES", DiaryEntryNo, clsDmsData.ReadAction.NEW_RECORD)

    End Sub

    Private Sub frmDiaryEntry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public WriteOnly Property DiaryId() As String
        Set(ByVal Value As String)
            DiaryEntryNo = Value
            ' Reloads the "DiaryEntry" handle under the given key, so DiaryEntryNo and the record
            ' stay paired.
            dms.createrecord("DiaryEntry", "MESSAGES", Value, clsDmsData.ReadAction.NEW_RECORD)
            ' Only a linked customer changes the text box and relabels the button; otherwise both
            ' keep their designer values.
            If dms.data("DiaryEntry", 31, 0, 0) <> "" Then
                Customer.CustomerId = dms.data("DiaryEntry", 31, 0, 0)
                TextBox1.Text = Customer.CustomerName
                btnCustomer.Text = "View Customer"
            End If

        End Set
    End Property

    Public Sub ShowReminder(ByVal DiaryRef As String)
        Try
            ' Must come first: the hiding, disabling and AddReminder below all act on the entry
            ' loaded here.
            DiaryId = DiaryRef
            btnSave.Visible = False
            btnCancel.Visible = False
            btnDelete.Visible = False
            btnCustomer.Visible = False
            DmsTextBox1.Enabled = False
            DmsTextBox2.Enabled = False
            DmsTextBox3.Enabled = False
            DmsTextBox4.Enabled = False
            DmsTextBox5.Enabled = False
            DmsTextBox6.Enabled = False
            DmsTextBox1.ForeColor = Color.Blue
            DmsTextBox2.ForeColor = Color.Blue
            DmsTextBox3.ForeColor = Color.Blue
            DmsTextBox4.ForeColor = Color.Blue
            DmsTextBox5.ForeColor = Color.Blue
            DmsTextBox6.ForeColor = Color.Blue
            btnOk.Visible = True
            Me.AcceptButton = btnOk
            ' Runs only after the entry is loaded, because it reads the customer id from that
            ' record.
            AddReminder()
            ' Unhides a form that is not yet visible; an already visible form is left where it is.
            If Me.Visible = False Then
                Me.ShowInTaskbar = True
                Me.WindowState = FormWindowState.Normal
                Me.Visible = True
                Me.CenterToScreen()
                Me.Activate()
                Me.BringToFront()
            End If
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.ShowReminder - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        Try
            ' A linked customer is opened for viewing; with none, the search result becomes the
            ' link, and an empty result leaves it unlinked.
            If dms.data("DiaryEntry", 31, 0, 0) <> "" Then
                Customer.DisplayCustomer(dms.data("DiaryEntry", 31, 0, 0), False, "")
            Else
                dms.data("DiaryEntry", 31, 0, 0) = Customer.SearchCustomer("")
                TextBox1.Text = Customer.CustomerName
            End If
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.btnCustomer_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Public WriteOnly Property DiaryDate() As String
        Set(ByVal value As String)
            ' Text that parses as a date is converted to the internal form with Iconv; anything
            ' else is stored unchanged.
            If IsDate(value) Then
                value = dms.Iconv(value, "D")
            End If
            ' The same value goes into the start date and the end date, so a new entry starts and
            ' ends on one day.
            dms.set_data("DiaryEntry", 3, 2, 0, value)
            dms.set_data("DiaryEntry", 30, 1, 0, value)
        End Set
    End Property

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim time As Long
            Dim I1, I2 As Integer
            btnSave.Enabled = False
            ' Stamps the type, the created date and time, and the creator; values 1 and 2 of
            ' fields 5 and 6 both receive the current user.
            dms.set_data("DiaryEntry", 1, 0, 0, "3")
            dms.set_data("DiaryEntry", 3, 1, 0, DorleVo.clsDmsData.Date())
            dms.set_data("DiaryEntry", 4, 1, 0, DorleVo.clsDmsData.Time())
            dms.set_data("DiaryEntry", 6, 1, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("DiaryEntry", 5, 1, 0, TalvoTia.frmDmsBase.dmsuser.StaffName)

            dms.set_data("DiaryEntry", 6, 2, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("DiaryEntry", 5, 2, 0, TalvoTia.frmDmsBase.dmsuser.StaffName)

            ' Written before the history and index updates, so the entry is stored even if one of
            ' those later steps fails.
            dms.WriteRecord("DiaryEntry")
            If dms.data("DiaryEntry", 31, 0, 0) <> "" Then
                dms.createrecord("History", "CUSTOMERS.INVOICES", dms.data("DiaryEntry", 31, 0, 0), clsDmsData.ReadAction.EDIT_RECORD)
                ' Walks backwards so deleting a position does not shift the ones still to be
                ' checked; every earlier type-12 line for this entry is dropped, across every
                ' field.
                For I2 = dms.Dcount("History", 2, 0) To 1 Step -1
                    If dms.data("History", 1, I2, 0) = DiaryEntryNo And _
                    dms.data("History", 2, I2, 0) = "12" Then
                        For I1 = 1 To dms.Dcount("History", 0, 0)
                            dms.Delete("History", I1, I2, 0)
                        Next
                    End If
                Next
                ' The new history line always goes one past the last value of field 2.
                I1 = dms.Dcount("History", 2, 0) + 1
                dms.set_data("History", 1, I1, 0, DiaryEntryNo)
                dms.set_data("History", 2, I1, 0, "12")
                dms.set_data("History", 3, I1, 0, DorleVo.clsDmsData.Date())
                dms.set_data("History", 4, I1, 0, DorleVo.clsDmsData.Time())
                ' Subvalues 1 to 4 of field 6 carry fields 9 and 10 plus the start and end texts.
                dms.set_data("History", 6, I1, 1, dms.data("DiaryEntry", 9, 0, 0))
                dms.set_data("History", 6, I1, 2, dms.data("DiaryEntry", 10, 0, 0))
                dms.set_data("History", 6, I1, 3, "Start: " & dms.dataDate("DiaryEntry", 3, 2, 0) & " " & dms.dataTime("DiaryEntry", 4, 2, 0))
                dms.set_data("History", 6, I1, 4, "End: " & dms.dataDate("DiaryEntry", 30, 1, 0) & " " & dms.dataTime("DiaryEntry", 30, 2, 0))
                dms.set_data("History", 5, I1, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
                dms.WriteRecord("History")
            End If

            ' Opened under the staff number in value 2 of field 6, which was set to the current
            ' user above.
            dms.createrecord("MessageIndex", "MESSAGES,INDEX", dms.datanumeric("DiaryEntry", 6, 2, 0), clsDmsData.ReadAction.EDIT_RECORD)
            I1 = dms.locate("MessageIndex", DiaryEntryNo, 1, 0)
            ' locate returns a non-zero position only when found; just that one match is removed,
            ' so the entry can be re-inserted at its new time.
            If I1 Then
                dms.Delete("MessageIndex", 1, I1, 0)
                dms.Delete("MessageIndex", 2, I1, 0)
            End If

            ' Sort key is (date - 11500) * 3600 plus the time divided by 60. With date 11501 and
            ' time 36000 the key is 3600 + 600 = 4200.
            time = (dms.datanumeric("DiaryEntry", 3, 2, 0) - 11500) * 3600
            time = time + dms.datanumeric("DiaryEntry", 4, 2, 0) / 60   ' Change to minutes instead of seconds

            ' Stops at the first larger key; if none is larger, I1 ends one past the last value,
            ' so the entry is appended and the list stays ascending.
            For I1 = 1 To dms.Dcount("MessageIndex", 2, 0)
                If dms.datanumeric("MessageIndex", 2, I1, 0) > time Then
                    Exit For
                End If
            Next
            dms.set_InsertData("MessageIndex", 1, I1, 0, DiaryEntryNo)
            dms.set_InsertData("MessageIndex", 2, I1, 0, time)

            dms.WriteRecord("MessageIndex")

            TalvoTia.frmDmsBase.dmsuser.AddActivity(DmsObjects.User.ActivityType.Diary_Entry, "", DiaryEntryNo, dms.data("DiaryEntry", 31, 0, 0))
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Me.Close()
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.btnSave_Click - Error: " & exc.Message, Nothing)
            System.Windows.Forms.Cursor.Current = Cursors.Default
            btnSave.Enabled = True
            DorleVo.clsDmsData.DmsMsgbox("Diary entry could not be saved: " & exc.Message, MsgBoxStyle.OkOnly, "Save Diary Entry")
        End Try
    End Sub

    Private Sub DmsTextBox2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try

            ' Keeps the end time 3600 seconds after the start time whenever the start box changes.
            ' A start of 32400 gives an end of 36000.
            dms.set_datanumeric("DiaryEntry", 30, 2, 0, dms.datanumeric("DiaryEntry", 4, 2, 0) + 3600)
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.DmsTextBox2_DmsUpdated - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()

        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.btnCancel_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            If DorleVo.clsDmsData.DmsMsgbox("Delete Diary Entry?", MsgBoxStyle.YesNo, "Delete Diary Entry") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Uses the staff number in value 2 of field 6, the same key save used for the index.
            dms.createrecord("MessageIndex", "MESSAGES,INDEX", dms.data("DiaryEntry", 6, 2, 0), clsDmsData.ReadAction.EDIT_RECORD)
            ' Runs backwards and removes every match, unlike save, which removes only the first.
            For I1 As Integer = dms.Dcount("MessageIndex", 1, 0) To 1 Step -1
                If dms.data("MessageIndex", 1, I1, 0) = DiaryEntryNo Then
                    dms.Delete("MessageIndex", 1, I1, 0)
                    dms.Delete("MessageIndex", 2, I1, 0)
                End If
            Next
            dms.WriteRecord("MessageIndex")

            ' The index is rewritten before the entry is deleted, so the index does not keep
            ' pointing at an entry that is gone.
            dms.DeleteRecord("DiaryEntry")

            Me.Close()
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.btnDelete_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Me.Close()
        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.btnOk_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub AddReminder()
        Try

            ' Without a linked customer no reminder message is created.
            If dms.data("DiaryEntry", 31, 0, 0) = "" Then
                Return
            End If
            dms.createrecord("MessageNo", "NUMBERS", "MESSAGE.NO", clsDmsData.ReadAction.EDIT_RECORD)
            ' An empty counter counts as 0, so the first message number is 1.
            If dms.data("MessageNo", 1, 0, 0) = "" Then dms.data("MessageNo", 1, 0, 0) = "0"
            dms.data("MessageNo", 1, 0, 0) = CLng(dms.data("MessageNo", 1, 0, 0)) + 1
            ' The counter is written back before the message is created.
            dms.WriteRecord("MessageNo")
            ' The incremented counter value is the key of the new message.
            dms.createrecord("Message", "MESSAGES", dms.data("MessageNo", 1, 0, 0), clsDmsData.ReadAction.EDIT_RECORD)
            Customer.CustomerId = dms.data("DiaryEntry", 31, 1, 0)
            With dms
                ' Stamps type "4", code "62" and priority "IMMEDIATE", and copies field 10 and
                ' value 2 of field 5 from the diary entry.
                .data("Message", 1, 0, 0) = "4"
                .data("Message", 10, 0, 0) = dms.data("DiaryEntry", 10, 0, 0)
                .set_data("Message", 3, 1, 0, DorleVo.clsDmsData.Date())
                .set_data("Message", 3, 2, 0, DorleVo.clsDmsData.Date())
                .set_data("Message", 4, 1, 0, clsDmsData.Time())
                .set_data("Message", 4, 2, 0, clsDmsData.Time())
                .set_data("Message", 5, 1, 0, TalvoTia.frmDmsBase.dmsuser.StaffName)
                .set_data("Message", 6, 2, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
                .set_data("Message", 7, 1, 0, Customer.CustomerId)
                .set_data("Message", 7, 2, 0, Customer.CustomerName)
                .set_data("Message", 8, 0, 0, "62")
                .set_data("Message", 9, 0, 0, "Review Appointment with " & Customer.CustomerName)
                .set_data("Message", 11, 0, 0, "IMMEDIATE")
                .set_data("Message", 5, 2, 0, dms.data("DiaryEntry", 5, 2, 0))
                .set_data("Message", 6, 1, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
                .WriteRecord("Message")
            End With

            If dms.data("Message", 3, 2, 0) <> "" Then
                Dim pos As Integer
                ' The reminder is indexed under the current user's staff number, using the same
                ' key formula and sorted insert as btnSave.
                dms.createrecord("MessageIndex", "MESSAGES,INDEX", TalvoTia.frmDmsBase.dmsuser.StaffNo, clsDmsData.ReadAction.EDIT_RECORD)
                Dim n As Integer = dms.Dcount("MessageIndex", 2, 0)
                Dim time As Integer = ((CLng(dms.data("Message", 3, 2, 0)) - 11500) * 3600) + (CLng(dms.data("Message", 4, 2, 0)) / 60)   ' Change to minutes instead of seconds
                ' If no key is larger, the loop leaves pos at n + 1 and the message number is
                ' appended.
                For pos = 1 To n
                    If dms.datanumeric("MessageIndex", 2, pos, 0) > time Then
                        Exit For
                    End If
                Next
                dms.set_InsertData("MessageIndex", 1, pos, 0, dms.data("MessageNo", 1, 0, 0))
                dms.set_InsertData("MessageIndex", 2, pos, 0, (((CLng(dms.data("Message", 3, 2, 0)) - 11500) * 3600) + CLng(dms.data("Message", 4, 2, 0)) / 60))
                dms.WriteRecord("MessageIndex")
            End If

            ' Separately adds the message number to the user's WARN. index record at position -1,
            ' outside the time-sorted list.
            dms.createrecord("MessageIndex", "MESSAGES,INDEX", "WARN." & dms.data("Message", 6, 2, 0), clsDmsData.ReadAction.EDIT_RECORD)
            dms.set_data("MessageIndex", 1, -1, 0, dms.data("MessageNo", 1, 0, 0))
            dms.WriteRecord("MessageIndex")

        Catch exc As Exception
            WriteDiagnostics("DmsDiary.frmDiaryEntry.AddReminder - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsTextBox4.Load

    End Sub
End Class
