' Shows customer follow-up items in tabs by contact method: SMS, Email, Letter, Telephone and
' Agency. Each tab has a report grid that the load handler and Showreport fill through
' WIN.GET.MIMETO.ITEMS.V2, passing the branch and a stage number. Column 1 of each grid is a tick
' flag. The action, delete and advance buttons gather column 0 of every row flagged "1" into named
' dms records such as "tmp", pass them to backend programs, then reload the current tab. Row
' clicks and selections store the chosen row's column 0 and column 2 in _vehId and _regnum, which
' the service-history and job-type buttons read. Named records such as "tmp" and "rep" are reused
' by several methods, so each method recreates a record before filling it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports TalvoTia
Imports DorleVo
Imports Navigator.Core.Common.Helpers
Imports System.Text
Imports EvlaTo
Imports DmsObjects
Imports System.Reflection
Imports System.IO
Imports Navigator.DocMail.DocMail
Imports DevExpress.XtraGrid.Views.Base

Public Class FrmContactMethods
    ''' <summary>
    ''' _branch is set once in the load handler and reused by Showreport. _vehId and _regnum hold
    ''' the last clicked or selected row's column 0 and column 2, and stay Nothing until a row has
    ''' been chosen.
    ''' </summary>
    Dim _branch, _vehId, _regnum As String
    ''' <summary>
    ''' Kept at form level, but only SendToDocMail's success branch reads or writes it.
    ''' </summary>
    Dim hownum As Integer = 0
#Region "Events"
    ''' <summary>
    ''' Updates the five record-count labels from each grid's DataRowCount. It also passes True to
    ''' EditColumn only for column 1, the tick flag, and False for column 0 and columns 2 to 15.
    ''' Showreport and the advance handler call it after a grid's rows change.
    ''' </summary>
    Private Sub Refresh_report()
        smscount.Text = "Number of records: " & smsReport.DataRowCount
        emailCount.Text = "Number of records: " & emailReport.DataRowCount
        LetterCount.Text = "Number of records: " & LetterReport.DataRowCount
        telephoneCount.Text = "Number of records: " & TelephoneReport.DataRowCount
        agencyCount.Text = "Number of records: " & AgencyReport.DataRowCount
        smsReport.EditColumn(0, False)
        emailReport.EditColumn(0, False)
        LetterReport.EditColumn(0, False)
        TelephoneReport.EditColumn(0, False)
        AgencyReport.EditColumn(0, False)
        TelephoneReport.EditColumn(1, True)
        smsReport.EditColumn(1, True)
        emailReport.EditColumn(1, True)
        LetterReport.EditColumn(1, True)
        AgencyReport.EditColumn(1, True)
        For i As Integer = 2 To 15
            smsReport.EditColumn(i, False)
            emailReport.EditColumn(i, False)
            LetterReport.EditColumn(i, False)
            TelephoneReport.EditColumn(i, False)
            AgencyReport.EditColumn(i, False)
        Next
    End Sub
    ''' <summary>
    ''' Changing tab reloads the newly selected tab from the backend. Showreport is an Async Sub, so
    ''' this handler returns before the grid is filled.
    ''' </summary>
    Private Sub TabC_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles TabC.SelectedPageChanged
        Try
            Showreport()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.TabC_SelectedPageChanged - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the Customer dialog for the row's column 0 value and stores that value and column 2
    ''' for the buttons. The tab is reloaded only when the dialog reports it was not cancelled. Any
    ''' exception is logged through WriteDiagnostics and not shown.
    ''' </summary>
    Private Sub SmsReport_RowSelected(rowNo As Integer) Handles smsReport.RowSelected2
        Try
            Dim customerForm As New Customer
            _vehId = smsReport.Item(rowNo, 0)
            _regnum = smsReport.Item(rowNo, 2)
            customerForm.CustomerId = _vehId
            customerForm.DisplayCustomerDialog()
            If Not customerForm.CancelCustomerForm Then
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.smsReport_RowSelected - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as the SMS handler, reading from the email grid.
    ''' </summary>
    Private Sub EmailReport_RowSelected(rowNo As Integer) Handles emailReport.RowSelected2
        Try
            Dim customerForm As New Customer
            _vehId = emailReport.Item(rowNo, 0)
            _regnum = emailReport.Item(rowNo, 2)
            customerForm.CustomerId = _vehId
            customerForm.DisplayCustomerDialog()
            If Not customerForm.CancelCustomerForm Then
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.emailReport_RowSelected - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    Private Sub LetterReport_RowSelected(rowNo As Integer) Handles LetterReport.RowSelected2
        Try
            Dim customerForm As New Customer
            _vehId = LetterReport.Item(rowNo, 0)
            _regnum = LetterReport.Item(rowNo, 2)
            customerForm.CustomerId = _vehId
            customerForm.DisplayCustomerDialog()
            If Not customerForm.CancelCustomerForm Then
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.LetterReport_RowSelected - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    Private Sub TelephoneReport_RowSelected(rowNo As Integer) Handles TelephoneReport.RowSelected2
        Try
            Dim customerForm As New Customer
            _vehId = TelephoneReport.Item(rowNo, 0)
            _regnum = TelephoneReport.Item(rowNo, 2)
            customerForm.CustomerId = _vehId
            customerForm.DisplayCustomerDialog()
            If Not customerForm.CancelCustomerForm Then
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.TelephoneReport_RowSelected - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    Private Sub AgencyReport_RowSelected(rowNo As Integer) Handles AgencyReport.RowSelected2
        Try
            Dim customerForm As New Customer
            _vehId = AgencyReport.Item(rowNo, 0)
            _regnum = AgencyReport.Item(rowNo, 2)
            customerForm.CustomerId = _vehId
            customerForm.DisplayCustomerDialog()
            If Not customerForm.CancelCustomerForm Then
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.AgencyReport_RowSelected - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Removes grid rows of the current tab at the given positions. The tab is picked by its page
    ''' text, and text matching no case removes nothing. Positions are walked from last to first so
    ''' that each deletion leaves the lower positions still in place. For example, [1, 4] deletes
    ''' row 4, then row 1.
    ''' </summary>
    Private Sub Deleteselected(listOf As List(Of Integer))
        Dim report As String = TabC.TabPages(TabC.SelectedTabPageIndex).Text
        For i As Integer = listOf.Count - 1 To 0 Step -1

            Select Case report
                Case "SMS"
                    smsReport.GridView1.DeleteRow(listOf(i))
                Case "Email"
                    emailReport.GridView1.DeleteRow(listOf(i))
                Case "Letter"
                    LetterReport.GridView1.DeleteRow(listOf(i))
                Case "Telephone"
                    TelephoneReport.GridView1.DeleteRow(listOf(i))
                Case "Agency"
                    AgencyReport.GridView1.DeleteRow(listOf(i))
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Returns the current tab's grid DataSource as a DataView, chosen by page text. If no case
    ''' matches, it returns Nothing, and callers that read .Table then throw into their own Catch.
    ''' </summary>
    Private Function Whatreport()
        Dim report As String = TabC.TabPages(TabC.SelectedTabPageIndex).Text
        Dim selectedRecs As DataView = Nothing
        Select Case report
            Case "SMS"
                selectedRecs = smsReport.DataSource
            Case "Email"
                selectedRecs = emailReport.DataSource
            Case "Letter"
                selectedRecs = LetterReport.DataSource
            Case "Telephone"
                selectedRecs = TelephoneReport.DataSource
            Case "Agency"
                selectedRecs = AgencyReport.DataSource
        End Select
        Return selectedRecs
    End Function
    ''' <summary>
    ''' After a Yes, builds "tmp" with branch in field 1 value 1, staff in field 1 value 2, and the
    ''' action code in field 1 value 3. It then adds the ids of ticked rows to field 2 and runs
    ''' WIN.ADVANCE.MIMETO.V2.
    ''' </summary>
    Private Sub BtnMimetoItemDelete_Click(sender As Object, e As EventArgs) Handles btnMimetoItemDelete.Click
        Try
            If clsDmsData.DmsMsgbox("Delete selected records?", MsgBoxStyle.YesNo, "Delete Records") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
                dms.data("tmp", 1, 2) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                ' Delete and Advance share WIN.ADVANCE.MIMETO.V2. Field 3 carries the action: "D" to
                ' delete, "A" to advance to the next stage.
                dms.data("tmp", 1, 3) = "D"
                Dim selectedRecs As DataView = Whatreport()
                Dim listToDelete As New List(Of Integer)
                Dim itemIndex As Integer = 0
                ' itemIndex counts every row of the underlying table, ticked or not, and the
                ' positions of ticked rows go to Deleteselected. For example, flags 0,1,0,1 send
                ' the ids of rows 1 and 3 and the list [1, 3].
                For Each row As DataRow In selectedRecs.Table.Rows
                    If row(1) = "1" Then
                        dms.data("tmp", 2, -1) = row(0)
                        listToDelete.Add(itemIndex)
                    End If
                    itemIndex += 1
                Next
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.ADVANCE.MIMETO.V2", dms.record("tmp"))
                ' Grid rows are removed only when Result field 1 is "OK". In every case the tab is
                ' then reloaded from the backend.
                If dms.data("Result", 1, 0) = "OK" Then
                    Deleteselected(listToDelete)
                Else
                    clsDmsData.DmsMsgbox("There was some problem. Please contact Help Desk.", MsgBoxStyle.OkOnly, "Error Delete Records")
                End If
                Showreport()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.btnMimetoItemDelete - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as the delete handler with action "A". Here Refresh_report and
    ''' Showreport sit outside the confirmation If, so they run even when the user answers No.
    ''' </summary>
    Private Sub BtnMimetoItemAdvance_Click(sender As Object, e As EventArgs) Handles btnMimetoItemAdvance.Click
        Try
            If clsDmsData.DmsMsgbox("Advance to nextstage selected records?", MsgBoxStyle.YesNo, "Advance Records") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
                dms.data("tmp", 1, 2) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.data("tmp", 1, 3) = "A"
                Dim report As String = TabC.TabPages(TabC.SelectedTabPageIndex).Text
                Dim selectedRecs As DataView = Whatreport()
                Dim listToDelete As New List(Of Integer)
                Dim itemIndex As Integer = 0
                For Each row As DataRow In selectedRecs.Table.Rows
                    If row(1) = "1" Then
                        dms.data("tmp", 2, -1) = row(0)
                        listToDelete.Add(itemIndex)
                    End If
                    itemIndex += 1
                Next
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.ADVANCE.MIMETO.V2", dms.record("tmp"))
                If dms.data("Result", 1, 0) = "OK" Then
                    Deleteselected(listToDelete)
                Else
                    clsDmsData.DmsMsgbox("There was some problem. Please contact Help Desk.", MsgBoxStyle.OkOnly, "Error Advance Records")
                End If
            End If
            ' Refresh_report updates the counts from the grid as it is now. The awaited reload in
            ' Showreport refreshes them again once new rows arrive.
            Refresh_report()
            Showreport()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.btnMimetoItemAdvance - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches on the current tab's text to the matching send routine after a confirmation. On
    ''' the Agency tab, answering Yes leaves without the final reload. SMS and email also reload
    ''' inside their own routines, so those tabs are reloaded twice.
    ''' </summary>
    Private Sub Actionbtn_Click(sender As Object, e As EventArgs) Handles Actionbtn.Click
        Dim report As String = TabC.TabPages(TabC.SelectedTabPageIndex).Text

        Select Case report
            Case "SMS"
                If clsDmsData.DmsMsgbox("Do you want to send SMS to selected customers?", MsgBoxStyle.YesNo, "Send SMS") = MsgBoxResult.Yes Then SendSMS()
            Case "Email"
                If clsDmsData.DmsMsgbox("Do you want to send Emails to selected customers?", MsgBoxStyle.YesNo, "Send Email") = MsgBoxResult.Yes Then Sendemail()
            Case "Letter"
                If clsDmsData.DmsMsgbox("Do you want to send Letters to selected customers?", MsgBoxStyle.YesNo, "Send Letter") = MsgBoxResult.Yes Then Sendletter()
            Case "Telephone"
                If clsDmsData.DmsMsgbox("Do you want to make a call to selected customers?", MsgBoxStyle.YesNo, "Send SMS") = MsgBoxResult.Yes Then SendTelephone()
            Case "Agency"
                If clsDmsData.DmsMsgbox("Agency?", MsgBoxStyle.YesNo, "Agency") = MsgBoxResult.Yes Then Exit Sub
        End Select
        Showreport()
    End Sub
    ''' <summary>
    ''' Passes the ticked telephone-grid ids to frmMIMETOTelephoneCalls through its ListOfIds. When
    ''' nothing is ticked, the form is disposed without being shown. Both paths end with a reload.
    ''' </summary>
    Private Sub SendTelephone()
        Dim telephoneCallsForm As New frmMIMETOTelephoneCalls
        For Each row As DataRow In TelephoneReport.DataSource.Table.Rows
            If row(1) = "1" Then telephoneCallsForm.ListOfIds.Add(row(0))
        Next
        If telephoneCallsForm.ListOfIds.Count = 0 Then
            telephoneCallsForm.Dispose()
            telephoneCallsForm = Nothing
            Showreport()
            Exit Sub
        End If
        telephoneCallsForm.ShowDialog()
        telephoneCallsForm.Dispose()
        telephoneCallsForm = Nothing
        Showreport()
    End Sub
    ''' <summary>
    ''' Fills "printpars" with branch in field 1, "0" in field 2, staff in field 3 and an empty
    ''' field 4 header. The ticked letter ids go to field 4 values 1..n, and n is returned. With no
    ''' ticked rows it returns 0 and field 4 holds only the empty header.
    ''' </summary>
    Private Function BuildPrintArgs() As Integer
        Dim selCnt As Integer = 0
        dms.CreateRecordOnly("printpars")
        dms.CreateRecordOnly("printres")
        dms.data("printpars", 1, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("printpars", 2, 0) = "0"
        dms.data("printpars", 3, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("printpars", 4, 0) = ""
        For Each row As DataRow In LetterReport.DataSource.Table.Rows
            If row(1) = "1" Then
                selCnt += 1
                dms.data("printpars", 4, selCnt) = row(0)
            End If
        Next
        Return selCnt
    End Function
    ''' <summary>
    ''' Collects the ticked letter ids into "CollectedIDs" field 4, values 1..temCount, and into
    ''' listids. It then asks WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS.V2 for one "DocMailData" row per
    ''' id. Each row holds the letter line in field 0 and the letter type in field 57.
    ''' </summary>
    Private Sub Sendletter()
        Dim temCount As Integer
        dms.CreateRecordOnly("CollectedIDs")
        dms.CreateRecordOnly("letterMIMETO")
        dms.data("CollectedIDs", 1, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("CollectedIDs", 3, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        temCount = 0
        Dim listids As New List(Of String)
        For Each row As DataRow In LetterReport.DataSource.Table.Rows
            If row(1) = "1" Then
                temCount += 1
                dms.data("CollectedIDs", 4, temCount) = row(0)
                listids.Add(row(0))
            End If
        Next
        dms.CreateRecordOnly("DocMailData")
        dms.record("DocMailData") = dms.CallProg("WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS.V2", dms.record("CollectedIDs"))
        ' Letters go to DocMail only with the DocMail licence and clickCh unticked; otherwise they
        ' are printed locally. The load handler unticks clickCh when the licence is missing, but
        ' the licence test here still sends those users to printing.
        If dms.hasLicence("DocMail") And clickCh.Checked = False Then
            Dim servList As New ArrayList
            Dim motList As New ArrayList
            Dim mixList As New ArrayList
            Dim vhcList As New ArrayList
            Dim pmiList As New ArrayList
            Dim vosaList As New ArrayList
            ' Reads rows 1..temCount, one per ticked id. A type outside the six listed cases is
            ' put in no batch, so that letter is neither sent nor recorded.
            For i As Integer = 1 To temCount
                Select Case dms.data("DocMailData", i, 57)
                    Case "SERVICE"
                        servList.Add(dms.data("DocMailData", i, 0))

                    Case "MOT"
                        motList.Add(dms.data("DocMailData", i, 0))

                    Case "SERVICE/MOT"
                        mixList.Add(dms.data("DocMailData", i, 0))

                    Case "VHC"
                        vhcList.Add(dms.data("DocMailData", i, 0))

                    Case "PMI"
                        pmiList.Add(dms.data("DocMailData", i, 0))

                    Case "VOSA"
                        vosaList.Add(dms.data("DocMailData", i, 0))
                End Select

            Next
            ' Each type goes to DocMail as its own batch, in the order MOT, SERVICE, SERVICE/MOT,
            ' VHC, PMI, VOSA. Empty batches are skipped. A cancelled or failed batch does not stop
            ' the batches after it.
            If motList.Count > 0 Then
                SendToDocMail("MOT", motList)
            End If

            If servList.Count > 0 Then
                SendToDocMail("SERVICE", servList)
            End If

            If mixList.Count > 0 Then
                SendToDocMail("SERVICE/MOT", mixList)
            End If

            If vhcList.Count > 0 Then
                SendToDocMail("VHC", vhcList)
            End If

            If pmiList.Count > 0 Then
                SendToDocMail("PMI", pmiList)
            End If

            If vosaList.Count > 0 Then
                SendToDocMail("VOSA", vosaList)
            End If
            For i As Integer = 0 To listids.Count - 1
                dms.data("letterMIMETO", 1, i + 1) = listids(i)
                dms.data("letterMIMETO", 2, i + 1) = "L"
            Next

        Else

            ' Printing path: every returned row's field 0 goes into "manualprint" at values 1..n
            ' and is printed through WordMerge with ByMIMETO set. Each id is then recorded as "P"
            ' with the staff number through WIN.MIMETO.SEND.LETTER.LIST.
            Dim selectedToPrint As New ArrayList
            For i As Integer = 1 To temCount
                selectedToPrint.Add(dms.data("DocMailData", i, 0))
            Next
            ' With no returned rows, nothing is printed and nothing is recorded.
            If selectedToPrint.Count > 0 Then
                LabelSending.Visible = True
                LabelSending.Text = "Printing Letters ..."
                dms.CreateRecordOnly("manualprint")
                For i As Integer = 0 To selectedToPrint.Count - 1
                    dms.data("manualprint", i + 1, 0) = selectedToPrint(i)
                Next
                Dim letterMerge As New WordMerge() With {.ByMIMETO = True}
                letterMerge.PrintLetters(dms.record("manualprint"))
                Dim iIdLetter As Integer = letterMerge.MIMETOIds.Count
                letterMerge.Dispose()
                For i As Integer = 0 To listids.Count - 1
                    dms.data("letterMIMETO", 1, i + 1) = listids(i)
                    dms.data("letterMIMETO", 2, i + 1) = "P"
                Next
                dms.data("letterMIMETO", 3, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.record("tmp") = dms.CallProg("WIN.MIMETO.SEND.LETTER.LIST", dms.record("letterMIMETO"))
            End If
        End If
        ' This confirmation appears on every path, including after a cancelled or failed DocMail
        ' batch.
        clsDmsData.DmsMsgbox("Letters have been sent.", MsgBoxStyle.Information, "Sending Letters")
        LabelSending.Visible = False
        Showreport()
    End Sub
    ''' <summary>
    ''' Sends one letter type's batch to DocMail. StandardTemplateExists returns the template value
    ''' to use, and a null or empty result ends with a missing-template message. Each line becomes a
    ''' CSV row through MakeCtmCsvLine. A result of "Cancel" exits quietly, an empty result records
    ''' every line as sent, and any other text is shown to the user as an error.
    ''' </summary>
    Private Sub SendToDocMail(letType As String, ctmList As ArrayList)
        Dim docMailConfig As New DocMailMimetoSettings(TalvoTia.frmDmsBase.dmsuser.BranchNo)
        LabelSending.Visible = True
        LabelSending.Text = "Sending Letters For " & letType
        Dim isStandardValid As String = docMailConfig.StandardTemplateExists(letType, 1)
        If Not isStandardValid.IsNullOrEmpty() Then
            Dim ctmCsv As New StringBuilder
            Dim listMimetoIdsIndex As New List(Of String)
            For i As Integer = 0 To ctmList.Count - 1
                ctmCsv.Append(MakeCtmCsvLine(ctmList(i)))
                ' The index list holds positions as text, one per line. For example, three lines
                ' give "0", "1", "2".
                listMimetoIdsIndex.Add(i.ToString())
            Next
            Dim result As String = (New DocMail(TalvoTia.frmDmsBase.dmsuser.BranchNo, TalvoTia.frmDmsBase.dmsuser.StaffNo, "").SendLetter(isStandardValid, ctmCsv, letType, listMimetoIdsIndex))

            Select Case result
                Case "Cancel"
                    Exit Sub
                Case ""
                    dms.CreateRecordOnly("letterMIMETO")
                    hownum = 0
                    For i As Integer = 0 To ctmList.Count - 1
                        ' hownum restarts for each batch, so "letterMIMETO" holds only this
                        ' batch's entries, from position 1.
                        hownum += 1
                        ' The line is split on this separator character. Element 53 of the split
                        ' is the id recorded with "L", so every line needs at least 54 elements.
                        Dim elem As String() = ctmList(i).ToString.Split(New Char() {"ý"c})
                        dms.data("letterMIMETO", 1, hownum) = elem(53)
                        dms.data("letterMIMETO", 2, hownum) = "L"
                    Next
                    ' Field 3 value 0 carries the staff number with the id list for
                    ' WIN.MIMETO.SEND.LETTER.LIST.
                    dms.data("letterMIMETO", 3, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo

                    dms.CreateRecordOnly("tmp")
                    dms.record("tmp") = dms.CallProg("WIN.MIMETO.SEND.LETTER.LIST", dms.record("letterMIMETO"))

                Case Else
                    clsDmsData.DmsMsgbox($"There was some error sending letters:({result}). Please contact Help Desk.",
                                         MsgBoxStyle.OkOnly, "DocMail Error")
            End Select

        Else
            clsDmsData.DmsMsgbox($"The template for {letType} doesn't exist. Please contact Help Desk.",
                                         MsgBoxStyle.OkOnly, "Missing Template")
            Exit Sub
        End If

        LabelSending.Visible = False
    End Sub
    ''' <summary>
    ''' Writes the text to a file named csvName in FolderHelper.TempDocsDirectory and returns the
    ''' full path. A StreamWriter opened on a path replaces any file already there.
    ''' </summary>
    Private Function SaveCtmCsvFile(csvName As String, csvString As String) As String
        Dim fullPathToSave As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, csvName)
        Dim writer As New StreamWriter(fullPathToSave)
        writer.Write(csvString.ToString())
        writer.Close()
        Return fullPathToSave
    End Function
    ''' <summary>
    ''' Splits a DocMailData line on clsDmsData.VM and joins fields 0, 50, 51, 52, 1, 2, 3, 4, 5, 9,
    ''' 7, 8, 10, 11, 33, 35 and 36 with commas, adding the user's staff name last. A line with
    ''' fewer than 53 elements throws. Every row starts with a line break, so the joined CSV text
    ''' starts with one too.
    ''' </summary>
    Private Function MakeCtmCsvLine(dataLine As String) As String
        Dim lineList As String() = dataLine.Split(New Char() {clsDmsData.VM})
        Return Environment.NewLine & lineList(0) & "," & lineList(50) & "," & lineList(51) & "," & lineList(52) & "," &
            lineList(1) & "," & lineList(2) & "," & lineList(3) & "," & lineList(4) & "," & lineList(5) & "," & lineList(9) &
            "," & lineList(7) & "," & lineList(8) & "," & lineList(10) & "," & lineList(11) & "," & lineList(33) & "," &
            lineList(35) & "," & lineList(36) & "," & TalvoTia.frmDmsBase.dmsuser.StaffName
    End Function
    ''' <summary>
    ''' Checks the SMS balance and collects the ticked ids into "tmp" field 1.
    ''' WIN.SEND.MIMETO.SMS.LIST then builds the messages into "sms". After a length check,
    ''' WordMerge sends them, and the sent entries go back to the same program as a history record.
    ''' </summary>
    Private Sub SendSMS()
        Try
            Dim smsBalance As Double
            ' The Using block disposes the WordMerge on every exit, including the early Exit Subs
            ' below.
            Using smsMerge As New WordMerge
            smsBalance = smsMerge.CheckSmsBalance()
            ' A balance of exactly 0 is taken to mean the balance could not be read. These two
            ' checks run before ShowProgressPanel, so they have no panel to close.
            If smsBalance = 0 Then
                clsDmsData.DmsMsgbox("Error connecting to SMS server : Can't check balance", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
            If smsBalance < 2 Then
                clsDmsData.DmsMsgbox("You have less than minimum on the account. Please call Help Desk to top up account.", MsgBoxStyle.OkOnly, "Low Balance")
                Exit Sub
            End If
            ShowProgressPanel()
            Dim Selrecs As DataView
            dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL") ' for sms's friendly only
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("sms")
            Selrecs = smsReport.DataSource
            For Each row As DataRow In Selrecs.Table.Rows
                If row(1) = "1" Then
                    dms.data("tmp", 1, -1) = row(0)


                End If
            Next
            ' SMSPrice is divided by 100 to get the cost per message, and one unit is kept as
            ' margin. For example, SMSPrice 5 gives 0.05, and 30 selected gives 30 × 0.05 + 1 =
            ' 2.5. That blocks sending on a balance of 2.4.
            Dim sendingPrice As Double = (smsMerge.SMSPrice / 100)
            Dim selectedCount As Integer = dms.Dcount("tmp", 1)
            If (dms.Dcount("tmp", 1) * sendingPrice) + 1 > smsBalance Then
                clsDmsData.DmsMsgbox("You don't have enough found on the account to send this amount of SMS. Please call Help Desk to top up account.",
                                     MsgBoxStyle.OkOnly, "Low Balance")
                CloseProgressPanel()
                Exit Sub
            End If
            dms.data("tmp", 2, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            ' The Branches record is read at row BranchNo + 1. For example, branch 3 reads row 4,
            ' field 1.
            dms.data("tmp", 3, 0) = dms.data("Branches", TalvoTia.frmDmsBase.dmsuser.BranchNo + 1, 1)
            dms.data("tmp", 4, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.record("sms") = dms.CallProg("WIN.SEND.MIMETO.SMS.LIST", dms.record("tmp"))
            ' Count returns False when any built message reaches 160 characters. The user can
            ' still choose to send them.
            If Count() = False Then
                If clsDmsData.DmsMsgbox("Some text message are longer than 160 chars. Do you want to send them anyway?", MsgBoxStyle.YesNo, "Length of SMS") = MsgBoxResult.No Then
                    CloseProgressPanel()
                    Exit Sub
                End If
            End If

            smsMerge.SendSms(dms.record("sms"))
            ' Each entry of smsMerge.smsList goes to "history" field 3, values 1..n, and field 1
            ' is set to "H". The same backend program is then called with this record, and its
            ' result is discarded.
            If smsMerge.smsList.Count > 0 Then
                dms.CreateRecordOnly("history")
                For j As Integer = 0 To smsMerge.smsList.Count - 1
                    dms.data("history", 3, j + 1) = smsMerge.smsList(j)
                Next
                dms.data("history", 1, 0) = "H"
                dms.data("history", 2, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.CallProg("WIN.SEND.MIMETO.SMS.LIST", dms.record("history"))
            End If
            CloseProgressPanel()
            Showreport()
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.sendSMS - Error: " &
                              ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Checks field 14 of every "sms" row. It returns False at the first text longer than 159
    ''' characters, so a 160-character message fails and a 159-character one passes. With no rows it
    ''' returns True.
    ''' </summary>
    Private Function Count() As Boolean
        Dim iCount As Integer = dms.Dcount("sms")
        For i As Integer = 1 To iCount
            Dim smsTest As String = dms.data("sms", i, 14)
            If smsTest.Length > 159 Then Return False
        Next
        Return True

    End Function
    ''' <summary>
    ''' Builds "tmp" with the ticked email ids in field 1. Fields 2 to 6 hold staff number, the
    ''' Branches value, the user's email, the DMS server name and the branch.
    ''' WIN.MIMETO.SEND.EMAIL.LIST.PHANTOM then runs, and the notice appears only when result field
    ''' 1 is "1"; any other result shows nothing.
    ''' </summary>
    Private Sub Sendemail()
        Try
            Dim selEmails As DataView
            Dim serverName As String
            dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL")
            serverName = dms.GetDmsServerName()
            dms.CreateRecordOnly("tmp")
            selEmails = emailReport.DataSource
            For Each row As DataRow In selEmails.Table.Rows
                If row(1) = "1" Then
                    dms.data("tmp", 1, -1) = row(0)
                End If
            Next
            dms.data("tmp", 2, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("tmp", 3, 0) = dms.data("Branches", TalvoTia.frmDmsBase.dmsuser.BranchNo + 1, 1)
            dms.data("tmp", 4, 0) = TalvoTia.frmDmsBase.dmsuser.Email
            dms.data("tmp", 5, 0) = serverName
            dms.data("tmp", 6, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.CreateRecordOnly("result")
            dms.record("result") = dms.CallProg("WIN.MIMETO.SEND.EMAIL.LIST.PHANTOM", dms.record("tmp"))
            If dms.data("result", 1, 0) = "1" Then
                clsDmsData.DmsMsgbox("Email's Will Be Processed In The Background!", MsgBoxStyle.OkOnly, "Email")
            End If
            Showreport()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.sendEmail - Error: " &
                              ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Opens service history by loading PrilaTec.JobCard from PrilaTec.dll by name. The text of
    ''' _vehId before its first "." becomes customerNumber, set late-bound on Object, and
    ''' viewServiceHistory is invoked with that text and _regnum. For example, "1234.2" passes
    ''' "1234". With no row chosen, _vehId is Nothing, the Split throws, and the error is only
    ''' logged.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Dim idcus As String() = _vehId.Split(".")
            Dim jobcard As Object = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard", Nothing)
            jobcard.customerNumber = idcus(0)

            Dim mymethod As MethodInfo = jobcard.GetType().GetMethod("viewServiceHistory")

            Dim param1 As String = idcus(0)
            Dim param2 As String = _regnum

            Dim myparams As Object() = {param1, param2}
            mymethod.Invoke(jobcard, myparams)

        Catch ex As Exception
            WriteDiagnostics(
                "JalriTo.frmDmsTelephoneCalls.ViewCustomerServiceHistory - Error: " &
                ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Row clicks only record the row's column 0 and column 2 for the service-history and job-type
    ''' buttons. Unlike RowSelected2, they open no dialog.
    ''' </summary>
    Private Sub EmailReport_RowClicked(rowno As Integer) Handles emailReport.RowClicked
        _vehId = emailReport.Item(rowno, 0)
        _regnum = emailReport.Item(rowno, 2)
    End Sub
    Private Sub SmsReport_RowClicked(rowno As Integer) Handles smsReport.RowClicked
        _vehId = smsReport.Item(rowno, 0)
        _regnum = smsReport.Item(rowno, 2)
    End Sub
    Private Sub LetterReport_RowClicked(rowno As Integer) Handles LetterReport.RowClicked
        _vehId = LetterReport.Item(rowno, 0)
        _regnum = LetterReport.Item(rowno, 2)
    End Sub
    Private Sub TelephoneReport_RowClicked(rowno As Integer) Handles TelephoneReport.RowClicked
        _vehId = TelephoneReport.Item(rowno, 0)
        _regnum = TelephoneReport.Item(rowno, 2)
    End Sub
    Private Sub AgencyReport_RowClicked(rowno As Integer) Handles AgencyReport.RowClicked
        _vehId = AgencyReport.Item(rowno, 0)
        _regnum = AgencyReport.Item(rowno, 2)
    End Sub
    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Showreport()
    End Sub
    ''' <summary>
    ''' Opens the job-type dialog for the last chosen row's column 0 value, then reloads the tab
    ''' after the dialog closes.
    ''' </summary>
    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Dim changeJobTypeForm As New frmChangeJobType
        changeJobTypeForm.vehID = _vehId
        changeJobTypeForm.ShowDialog()
        changeJobTypeForm.Dispose()
        Showreport()
    End Sub
    ''' <summary>
    ''' Sets column 1 of every SMS grid row to the box's Boolean state. The other four tick-all
    ''' handlers below do the same for their own grids.
    ''' </summary>
    Private Sub SMSCheck_CheckedChanged(sender As Object, e As EventArgs) Handles SMSCheck.CheckedChanged
        Dim SelectValue As Boolean = SMSCheck.Checked
        Dim cntRows As Integer = smsReport.DataRowCount

        If cntRows > 0 Then
            For i As Integer = 0 To cntRows - 1
                smsReport.Item(i, 1) = SelectValue
            Next
        End If
    End Sub

    Private Sub EmailCheck_CheckedChanged(sender As Object, e As EventArgs) Handles EmailCheck.CheckedChanged
        Dim SelectValue As Boolean = EmailCheck.Checked
        Dim cntRows As Integer = emailReport.DataRowCount

        If cntRows > 0 Then
            For i As Integer = 0 To cntRows - 1
                emailReport.Item(i, 1) = SelectValue
            Next
        End If
    End Sub

    Private Sub LetterCheck_CheckedChanged(sender As Object, e As EventArgs) Handles LetterCheck.CheckedChanged
        Dim SelectValue As Boolean = LetterCheck.Checked
        Dim cntRows As Integer = LetterReport.DataRowCount

        If cntRows > 0 Then
            For i As Integer = 0 To cntRows - 1
                LetterReport.Item(i, 1) = SelectValue
            Next
        End If
    End Sub

    Private Sub TelCheck_CheckedChanged(sender As Object, e As EventArgs) Handles TelCheck.CheckedChanged
        Dim SelectValue As Boolean = TelCheck.Checked
        Dim cntRows As Integer = TelephoneReport.DataRowCount

        If cntRows > 0 Then
            For i As Integer = 0 To cntRows - 1
                TelephoneReport.Item(i, 1) = SelectValue
            Next
        End If
    End Sub

    Private Sub AgenCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AgenCheck.CheckedChanged
        Dim SelectValue As Boolean = AgenCheck.Checked
        Dim cntRows As Integer = AgencyReport.DataRowCount

        If cntRows > 0 Then
            For i As Integer = 0 To cntRows - 1
                AgencyReport.Item(i, 1) = SelectValue
            Next
        End If

    End Sub
#End Region
#Region "Load Report"
    ''' <summary>
    ''' Builds the tabs from the branch's PARAMETERS record MIMETO.METHOD.CODES.&lt;branch&gt;. For
    ''' each entry j whose field 3 is "1", it adds the tab named by the code in field 1: S, E, L, T
    ''' or A. Only entry 1 loads data here, as stage 1.
    ''' </summary>
    Private Async Sub FrmContactMethods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Without the DocMail licence, clickCh is unticked, so Sendletter takes the printing
            ' path.
            If Not dms.hasLicence("DocMail") Then clickCh.Checked = False
            _branch = CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo)
            dms.createrecord("tabs", "PARAMETERS", "MIMETO.METHOD.CODES." & _branch)
            TabC.TabPages.Clear()
            Dim total As Integer = dms.Dcount("tabs", 1)

            dms.CreateRecordOnly("rep")
            dms.data("rep", 1, 0) = _branch
            dms.data("rep", 2, 0) = 1
            For j As Integer = 1 To total

                ' Entries whose field 3 is not "1" add no tab. So if entry 1 is off, no grid is
                ' filled here, and tab positions, which set the stage in Showreport, count only
                ' the tabs that were added.
                If dms.data("tabs", 3, j) = "1" Then
                    Dim time As String = dms.data("tabs", 1, j)
                    Select Case time
                        Case "S"
                            TabC.TabPages.Add(sms)
                            If j = 1 Then
                                Actionbtn.Text = "Send SMS"
                                Await smsReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                                smsReport.AutoFilter = True
                            End If

                        Case "E"
                            TabC.TabPages.Add(email)
                            If j = 1 Then
                                Actionbtn.Text = "Send Email"
                                Await emailReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                                emailReport.AutoFilter = True
                            End If

                        Case "L"
                            TabC.TabPages.Add(letter)
                            If j = 1 Then
                                Actionbtn.Text = "Send Letter"
                                Await LetterReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                                clickCh.Visible = True
                                LetterReport.AutoFilter = True
                            End If
                        Case "T"
                            TabC.TabPages.Add(telephone)
                            If j = 1 Then
                                Actionbtn.Text = "Telephone Call"
                                Await TelephoneReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                                TelephoneReport.AutoFilter = True
                            End If
                        Case "A"
                            TabC.TabPages.Add(agency)
                            If j = 1 Then
                                Actionbtn.Text = "Agency Call"
                                Await AgencyReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                                AgencyReport.AutoFilter = True
                            End If
                    End Select
                End If
            Next

            ' Runs after the awaited population, so the counts reflect the loaded grid.
            Refresh_report()
            ' Made visible here. Showreport hides it again whenever the last tab is selected.
            btnMimetoItemAdvance.Visible = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.frmContactMethods_Load - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the selected tab and sets button visibility for it. As an Async Sub, its callers
    ''' continue before the grid is repopulated, and exceptions are logged, not raised. With no tabs
    ''' the index is -1, so only the advance button is changed.
    ''' </summary>
    Private Async Sub Showreport()
        Try

        Dim selectedIndex As Integer = TabC.SelectedTabPageIndex
        ' The advance button is hidden on the last tab. For example, with 5 tabs, index 4 hides
        ' it. With no tabs, -1 + 1 = 0 equals the count, so it is hidden too.
        If selectedIndex + 1 = TabC.TabPages.Count Then
            btnMimetoItemAdvance.Visible = False
        Else
            btnMimetoItemAdvance.Visible = True
        End If
        If selectedIndex <> -1 Then
            Dim report As String = TabC.TabPages(selectedIndex).Text
            dms.CreateRecordOnly("rep")
            dms.data("rep", 1, 0) = _branch
            ' The stage sent to WIN.GET.MIMETO.ITEMS.V2 is the tab's position plus one. The order in
            ' which the load handler adds tabs therefore decides which stage each tab shows: the
            ' first tab is stage 1, the third is stage 3.
            dms.data("rep", 2, 0) = (selectedIndex + 1)
            ' Defaults before the per-tab changes: clickCh is hidden and delete is shown. Letter
            ' then shows clickCh, Telephone hides delete, and Agency hides the action button.
            clickCh.Visible = False
            btnMimetoItemDelete.Visible = True
            Select Case report
                Case "SMS"

                    Actionbtn.Text = "Send SMS"
                    Actionbtn.Visible = True
                    smsReport.ClearFilterView()
                    Await smsReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)

                Case "Email"
                    Actionbtn.Text = "Send Email"
                    Actionbtn.Visible = True
                    emailReport.ClearFilterView()
                    Await emailReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)

                Case "Letter"
                    Actionbtn.Text = "Send Letter"
                    Actionbtn.Visible = True
                    LetterReport.ClearFilterView()
                    Await LetterReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                    clickCh.Visible = True

                Case "Telephone"
                    Actionbtn.Text = "Telephone Call"
                    Actionbtn.Visible = True
                    TelephoneReport.ClearFilterView()
                    Await TelephoneReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
                    btnMimetoItemDelete.Visible = False

                Case "Agency"
                    Actionbtn.Text = "Agency Call"
                    Actionbtn.Visible = False
                    AgencyReport.ClearFilterView()
                    Await AgencyReport.PopulateCallAsync("WIN.GET.MIMETO.ITEMS.V2", dms.record("rep"), False)
            End Select

            ' Runs after the awaited population, so the counts and column editability apply to the
            ' new rows.
            Refresh_report()

        End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmContactMethods.Showreport - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub

#End Region


End Class
