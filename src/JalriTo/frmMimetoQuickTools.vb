' Loads three lists from server programs into grid tables when the form opens: current status rows
' and overnight additions for the user's branch, then a maintenance report. LoadInitialData reads
' the status and additions lists and finishes by calling refreshmaint to fill the maintenance
' grid. A button runs the overnight selection program; when that reports added records, CloseMain
' is set and the form closes. The delete button sends the IDs of checked maintenance rows to the
' report program and then reloads that grid. The dms records are named buffers that are shared by
' name across calls, so each one is created or reset before it is written.
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Public Class frmMimetoQuickTools
#Region "Class-Level Variables"
    Public MimetoMain As Form
    ''' <summary>
    ''' Set to True only by RunOvernight when the selection result reports new records, and set to
    ''' False when it reports none.
    ''' </summary>
    Public CloseMain As Boolean = False
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Each step runs inside one Try, so an exception at any point skips the remaining grids,
    ''' including the maintenance grid filled by refreshmaint.
    ''' </summary>
    Private Sub LoadInitialData()
        Try
            ' CheckDmsRecord leaves these records present and empty, so values from an earlier
            ' load don't carry over.
            CheckDmsRecord("stsArgs")
            CheckDmsRecord("stsRet")
            CheckDmsRecord("addRet")

            ' The branch number goes into field 1 of stsArgs, and this same argument record is
            ' sent again for the additions call below.
            dms.data("stsArgs", 1, 0, 0) = CStr(dmsuser.BranchNo)
            dms.record("stsRet") = dms.CallProg("WIN.MIMETO.CURRENT.STATUS", dms.record("stsArgs"))

            Application.DoEvents()

            With tblStatus
                .ColHeaderDesc(1) = "Cust No"
                .ColHeaderDesc(2) = "Name"
                .ColHeaderDesc(3) = "VRM"
                .ColHeaderDesc(4) = "Make/Model"
                .ColHeaderDesc(5) = "Date Flagged"
                .ColHeaderDesc(6) = "Contact Method"
                .ColHeaderDesc(7) = "Date Last Actioned"
                .ColHeaderDesc(8) = "Next Service"
                .ColHeaderDesc(9) = "Next MOT"
            End With

            ' Dcount gives the number of returned rows; if it is zero the loop does not run and
            ' the grid stays empty.
            For i As Integer = 1 To dms.Dcount("stsRet", 0, 0)
                ' The Contact Method column takes field 10, and field 6 is not shown, so the nine
                ' values line up with the nine headers set above.
                Dim row As String() = {dms.data("stsRet", i, 1, 0), dms.data("stsRet", i, 2, 0),
                           dms.data("stsRet", i, 3, 0), dms.data("stsRet", i, 4, 0),
                           dms.data("stsRet", i, 5, 0), dms.data("stsRet", i, 10, 0),
                           dms.data("stsRet", i, 7, 0), dms.data("stsRet", i, 8, 0),
                           dms.data("stsRet", i, 9, 0)}
                tblStatus.AddRow(row, False, False)
            Next

            With tblAdditions
                .ColHeaderDesc(1) = "Cust No"
                .ColHeaderDesc(2) = "Name"
                .ColHeaderDesc(3) = "Make/Model"
                .ColHeaderDesc(4) = "VRM"
                .ColHeaderDesc(5) = "Workshop Job"
                .ColHeaderDesc(6) = "Contact Method"
                .ColHeaderDesc(7) = "Last Service"
                .ColHeaderDesc(8) = "Last MOT"
                .ColHeaderDesc(9) = "Last VHC"
            End With

            ' Reuses stsArgs, so the additions query gets the same branch argument as the status
            ' query.
            dms.record("addRet") = dms.CallProg("WIN.MIMETO.OVERNIGHT.ADDITIONS", dms.record("stsArgs"))
            Application.DoEvents()

            For i As Integer = 1 To dms.Dcount("addRet", 0, 0)
                Dim row As String() = {dms.data("addRet", i, 1, 0), dms.data("addRet", i, 2, 0),
                           dms.data("addRet", i, 3, 0), dms.data("addRet", i, 4, 0),
                           dms.data("addRet", i, 5, 0), dms.data("addRet", i, 6, 0),
                           dms.data("addRet", i, 7, 0), dms.data("addRet", i, 8, 0),
                           dms.data("addRet", i, 9, 0)}
                tblAdditions.AddRow(row, False, False)
            Next
            refreshmaint()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoQuickTools.LoadInitialData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RunOvernight()
        Try
            ' Let all service advisors know that if they choose to run the overnight selection program
            ' it will terminate their entire MIMETO session.

            If DmsMsgbox("This function will force the Main MIMETO window to close. " &
                        "Please confirm that you wish to continue:", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Warning!") = MsgBoxResult.Yes Then

                ' Display a wait message...
                dms.PleaseWait("Running Overnight Selection Program...")

                ' Ensure essential records exist...
                If Not dms.RecordExists("onight") Then dms.CreateRecordOnly("onight")
                ' The onightres record is reused across runs without a reset, so field 2 is read
                ' from whatever this call assigns to the record.
                If Not dms.RecordExists("onightres") Then dms.CreateRecordOnly("onightres")

                ' Call the selection program...
                dms.data("onight", 1, 0, 0) = "BLANK"
                ' The selection program receives only the literal "BLANK" in field 1 of its
                ' argument record.
                dms.record("onightres") = dms.CallProg("WIN.MIMETO.SELECTION", dms.record("onight"))

                ' Clear the wait message...
                dms.PleaseWaitClear()

                ' Show potential results...
                If dms.data("onightres", 2, 0, 0) <> "" Then
                    ' New records added so main MIMETO needs to close, car count has likely changed
                    CloseMain = True
                    ' The count shown comes from field 2 of the result. The text in front of it is
                    ' field 1 of the onight argument record, not the result.
                    DmsMsgbox(dms.data("onight", 1, 0, 0) & ". A total of " & dms.data("onightres", 2, 0, 0) & " new record(s) have been added to MIMETO. " &
                              "The main MIMETO program will now close, please reopen the program using the Navigator main menu!", MsgBoxStyle.Exclamation, "MIMETO Restart Required")
                    ' CloseMain is set before closing, so it is already True when the form's close
                    ' processing runs.
                    Me.Close()
                Else
                    ' No new records added, no need to close the main form.
                    DmsMsgbox("No new items selected", MsgBoxStyle.Information, "No MIMETO Restart Required")
                    CloseMain = False
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoQuickTools.RunOvernight - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Guarantees that the named record exists and is empty before a caller writes to it. Any error
    ''' is logged and not rethrown.
    ''' </summary>
    Private Sub CheckDmsRecord(ByVal RecName As String)
        Try
            If Not dms.RecordExists(RecName) Then
                dms.CreateRecordOnly(RecName)
            Else
                dms.resetrecord(RecName)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoQuickTools.CheckDmsRecord - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Event Handlers"
    Private Sub frmMimetoQuickTools_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' LoadInitialData catches its own exceptions, so PleaseWaitClear is still reached when
            ' loading fails.
            dms.PleaseWait("Reading data...")
            LoadInitialData()
            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoQuickTools.frmMimetoQuickTools_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click
        Try
            RunOvernight()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoQuickTools.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try of its own, so its exceptions go to the caller. LoadInitialData logs them, while
    ''' the delete handler does not catch them.
    ''' </summary>
    Private Sub refreshmaint()
        Application.DoEvents()
        ' Creates its records directly without checking whether they exist, unlike the other
        ' loaders.
        dms.CreateRecordOnly("Maintenance")
        dms.CreateRecordOnly("test")
        dms.record("Maintenance") = dms.CallProg("WIN.MIMETO.SYSTEM.REPORT", dms.record("test"))

        With DmsMaint
            .ColHeaderDesc(1) = "ID"
            .ColHeaderDesc(2) = "VRM"
            .ColHeaderDesc(3) = "Make"
            .ColHeaderDesc(4) = "Model"
            .ColHeaderDesc(5) = "Owner Name"
            .ColHeaderDesc(6) = "Follow Up Tipe"
            .ColHeaderDesc(7) = "Last MIMETO Contact Date"
            .ColHeaderDesc(8) = "Last Invoiced Date"
            .ColHeaderDesc(9) = "Last Service"
            .ColHeaderDesc(10) = "Last MOT"
        End With
        ' Each row's fields 1 to 10 map in order to the ten headers, and the first field is the ID
        ' that the delete handler reads back.
        For i As Integer = 1 To dms.Dcount("Maintenance", 0, 0)
            Dim row As String() = {dms.data("Maintenance", i, 1, 0), dms.data("Maintenance", i, 2, 0), dms.data("Maintenance", i, 3, 0), dms.data("Maintenance", i, 4, 0),
                       dms.data("Maintenance", i, 5, 0), dms.data("Maintenance", i, 6, 0), dms.data("Maintenance", i, 7, 0), dms.data("Maintenance", i, 8, 0),
                       dms.data("Maintenance", i, 9, 0), dms.data("Maintenance", i, 10, 0)}
            DmsMaint.AddRow(row, False, False)
        Next

    End Sub
    Private Sub Dmsdelete_Click(sender As Object, e As EventArgs) Handles Dmsdelete.Click
        Dim count As Integer
        Dim Idlist As String

        count = DmsMaint.RowCount
        Idlist = ""

        dms.CreateRecordOnly("deleterec")
        dms.CreateRecordOnly("result")
        ' Rows are numbered from 1 to RowCount. For example, if checked rows have IDs 12 and 40,
        ' the list becomes "12,40," with a trailing comma.
        For i As Integer = 1 To count
            If DmsMaint.RowChecked(i) Then
                Idlist &= DmsMaint.data(i, 1, 1) & ","
            End If
        Next
        ' When no rows are checked, an empty list is still sent.
        dms.data("deleterec", 1, 0, 0) = Idlist
        ' Deletion calls the same program as the report, with the ID list as its argument. The
        ' result record is not inspected here.
        dms.record("result") = dms.CallProg("WIN.MIMETO.SYSTEM.REPORT", dms.record("deleterec"))

        ' Reloads the grid so that it reflects the server state after the deletion call.
        refreshmaint()
    End Sub
#End Region
End Class
