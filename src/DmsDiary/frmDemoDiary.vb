' Records a demonstration booking as a diary entry in the MESSAGES file and links it to a customer
' and to message index records. A constructor opens the DiaryEntry record, either under a newly
' issued number or under an existing reference. Every later handler reads and writes that same
' record through the shared dms object, so the constructor must run first. Load defaults the
' booking date and starts the DemoDiary control, and the customer search fills the customer field
' as the user works. Button1 checks the required fields, writes the entry, then updates the
' customer's History record and each MessageIndex record before closing the form.
Imports TalvoTia
Imports DorleVo

Friend Class frmDemoDiary
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Key of the DiaryEntry record; it is also used to find and replace this entry's rows in
    ''' History and MessageIndex.
    ''' </summary>
    Private DiaryEntryNo As String

    ''' <summary>
    ''' Used for a new booking: a number is drawn from the MESSAGE.NUMBER counter and the record is
    ''' opened under it.
    ''' </summary>
    Sub New()
        MyBase.New()

        InitializeComponent()

        ''Read next number for entry
        DiaryEntryNo = dms.GetNextNumber("MESSAGE.NUMBER")
        ''Create DiaryEntry Record
        dms.createrecord("DiaryEntry", "MESSAGES", DiaryEntryNo, clsDmsData.ReadAction.Insert)


    End Sub
    ''' <summary>
    ''' Used to reopen a booking by its reference; the stored date and customer are read back so the
    ''' DemoDiary control and customer box show them.
    ''' </summary>
    Sub New(ByVal DiaryRef As String)
        MyBase.New()

        InitializeComponent()

        DiaryEntryNo = DiaryRef
        ''Create DiaryEntry Record
        dms.createrecord("DiaryEntry", "MESSAGES", DiaryEntryNo, clsDmsData.ReadAction.Insert)
        DemoDiary.DiaryDate = dms.data("DiaryEntry", 3, 2, 0)
        Dim CustObj As New JalriTo.Customer
        CustObj.CustomerId = dms.data("DiaryEntry", 31, 0, 0)
        txtCustomer.Text = CustObj.CustomerName
    End Sub

    Private Sub btnSearchCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchCustomer.Click
        Try
            Dim CustObj As New JalriTo.Customer
            Dim CustNo As String = CustObj.SearchCustomer("")
            ' A purely numeric result is passed through Int, so for example "00123" is stored as
            ' "123"; the empty Catch keeps the raw text when conversion fails.
            If IsNumeric(CustNo) Then
                Try
                    CustNo = Int(CustNo)
                Catch

                End Try 'some customer numbers don't convert to ints, for instance 1/17A or similar, 

            End If
            ' Field 31 holds the customer number, and Button1 refuses to save while it is empty.
            dms.data("DiaryEntry", 31, 0, 0) = CustNo
            txtCustomer.Text = CustObj.CustomerName
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmDemoDiary.btnSearchCustomer_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsTextBox1.Leave

    End Sub

    Private Sub frmDemoDiary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The date is only filled when the record has none, so a reopened entry keeps its
            ' stored booking date in the record.
            If dms.data("DiaryEntry", 3, 2, 0) = "" Then dms.data("DiaryEntry", 3, 2, 0) = clsDmsData.Date() ''(!) Default Date
            DemoDiary.Salesman = "Demo." & TalvoTia.frmDmsBase.dmsuser.BranchNo
            DemoDiary.DiaryDate = clsDmsData.Date()
            DemoDiary.Start()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmDemoDiary.frmDemoDiary_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The button is disabled while saving so the save cannot be started again; each early
            ' exit and the error handler enable it again.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Button1.Enabled = False
            If dms.data("DiaryEntry", 3, 2, 0) = "" Then
                clsDmsData.DmsMsgbox("Date must be entered", vbExclamation, Nothing)
                Button1.Enabled = True
                Exit Sub
            End If
            If dms.data("DiaryEntry", 4, 2, 0) = "" Then
                clsDmsData.DmsMsgbox("Demonstration Time must be entered", vbExclamation, Nothing)
                Button1.Enabled = True
                Exit Sub
            End If
            If dms.data("DiaryEntry", 31, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Customer must be selected", vbExclamation, Nothing)
                Button1.Enabled = True
                Exit Sub
            End If
            ' Value 1 of fields 3 to 6 records when and by whom the entry was saved, while value 2
            ' holds the booked date, time and staff member.
            dms.data("DiaryEntry", 1, 0, 0) = 3 ''(!) Default Code
            dms.data("DiaryEntry", 3, 1, 0) = clsDmsData.Date
            dms.data("DiaryEntry", 4, 1, 0) = clsDmsData.Time
            dms.data("DiaryEntry", 6, 1, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("DiaryEntry", 5, 1, 0) = TalvoTia.frmDmsBase.dmsuser.StaffName

            dms.data("DiaryEntry", 6, 2, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("DiaryEntry", 6, 2, 2) = "Demo." & TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("DiaryEntry", 5, 2, 0) = TalvoTia.frmDmsBase.dmsuser.StaffName
            ' The entry is written before History and MessageIndex, so a failure after this point
            ' leaves it saved without its index rows.
            dms.WriteRecord("DiaryEntry")
            If dms.data("DiaryEntry", 31, 0, 0) <> "" Then  ''(!) Check Customer
                dms.createrecord("History", "CUSTOMERS.INVOICES", dms.data("DiaryEntry", 31, 0, 0), clsDmsData.ReadAction.EditDelete)
                ''Delete any previous confirmation message indexes
                Dim i, l, m As Integer
                ' Scans from the last row down so that deleting row m does not shift rows still to
                ' be checked; a row matches when attribute 1 is this entry and attribute 2 is code
                ' 6, and it is removed from every attribute.
                m = dms.Dcount("History", 2, 0)
                Do While m >= 1
                    If dms.data("History", 1, m, 0) = DiaryEntryNo And dms.data("History", 2, m, 0) = "6" Then
                        l = dms.Dcount("History", 0, 0)
                        i = 1
                        Do While i <= l
                            dms.Delete("History", i, m, 0)
                            i = i + 1
                        Loop
                    End If
                    m = m - 1
                Loop
                ' The new confirmation goes one past the current count, e.g. after 4 rows it is
                ' written at position 5.
                i = dms.Dcount("History", 2, 0) + 1
                dms.data("History", 1, i, 0) = DiaryEntryNo
                dms.data("History", 2, i, 0) = 6 ''(!) Confirm Demo
                dms.data("History", 3, i, 0) = clsDmsData.Date()
                dms.data("History", 4, i, 0) = clsDmsData.Time()
                dms.data("History", 6, i, 1) = dms.data("DiaryEntry", 9, 0, 0)
                dms.data("History", 6, i, 2) = "Booked for : " & dms.dataDate("DiaryEntry", 3, 2, 0) & " " & dms.dataTime("DiaryEntry", 4, 2, 0)
                dms.data("History", 5, i, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.WriteRecord("History")
            End If
            ' One MessageIndex record is updated for each subvalue of field 6 value 2, keyed by
            ' that subvalue's text.
            Dim EntryCount As Integer = dms.Dcount("DiaryEntry", 6, 2)
            For j As Integer = 1 To EntryCount
                dms.createrecord("MessageIndex", "MESSAGES,INDEX", dms.data("DiaryEntry", 6, 2, j), clsDmsData.ReadAction.EditDelete)
                ' Any existing row for this entry is removed first, so saving a booking again
                ' moves it rather than adding a second row.
                Dim l As Integer = dms.locate("MessageIndex", DiaryEntryNo, 1, 0)
                If l <> 0 Then
                    dms.Delete("MessageIndex", 1, l, 0)
                    dms.Delete("MessageIndex", 2, l, 0)
                End If
                Dim IndexValue As Long
                ' Sort key from date and time: date 11600 and time 36000 give (11600 - 11500) *
                ' 3600 + 36000 / 60 = 360600; the division yields a Double that is rounded into
                ' the Long.
                IndexValue = (dms.datanumeric("DiaryEntry", 3, 2, 0) - 11500) * (60 * 60) 'assign the date
                IndexValue = IndexValue + (dms.datanumeric("DiaryEntry", 4, 2, 0) / 60)

                ''StartTime
                Dim i As Integer = dms.Dcount("MessageIndex", 2, 0)
                ' Stops at the first row whose key is larger; if none is, the loop ends with l = i
                ' + 1 and the row is appended, so attribute 2 stays ascending with equal keys left
                ' before the new row.
                For l = 1 To i
                    If dms.datanumeric("MessageIndex", 2, l, 0) > IndexValue Then Exit For
                Next
                ''Insert
                dms.InsertData("MessageIndex", 1, l, 0) = DiaryEntryNo
                dms.InsertData("MessageIndex", 2, l, 0) = IndexValue
                dms.WriteRecord("MessageIndex")

            Next
            Cursor.Current = Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' The cursor and button are restored and the form stays open, so the user can correct
            ' the input and save again.
            WriteDiagnostics("DmsDiary.frmDemoDiary.Button1_Click - Error: " & ex.Message, Nothing)
            Cursor.Current = Cursors.Default
            Button1.Enabled = True
            clsDmsData.DmsMsgbox("Demonstration could not be saved: " & ex.Message, MsgBoxStyle.OkOnly, "Save Demonstration")
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            ' Copies the booked date from field 3 value 2 into the DemoDiary control whenever the
            ' text box reports an update.
            DemoDiary.DiaryDate = dms.data("DiaryEntry", 3, 2, 0)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmDemoDiary.DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
