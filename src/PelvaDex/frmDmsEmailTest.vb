' Runs a repeated statement email send from a form whose "emailpars" record holds the message
' count in field 1, the sender address in field 2 and a progress log in field 3. The Go button
' toggles between Start and Stop. Start locks the inputs, RunTest checks the fields and sets
' _running, and ProcessEmails sends the emails in a loop on the UI thread. A Stop click is handled
' through DoEvents inside that loop and clears _running, which ends the loop at its next check.
Imports System.Text
Public Class frmDmsEmailTest
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Shared between the Stop branch of EmailTest and the loop in ProcessEmails; the loop only
    ''' keeps going while this is True.
    ''' </summary>
    Dim _running As Boolean = False

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Private Sub frmDmsEmailTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults are a count of 1000 and a fixed sender address, shown through RefreshControls.
        dms.CreateRecordOnly("emailpars")
        dms.data("emailpars", 1) = "1000"
        dms.data("emailpars", 2) = "tester@devteam.example"
        dms.RefreshControls()
        dmsBtnGo.Text = "Start"
        dmsTxtInfo.MultiLineSeperator = Environment.NewLine
    End Sub

    Private Sub EmailTest()
        Try
            ' The part after the first "@" is compared case-insensitively with a fixed domain, and
            ' any other domain does nothing. An address with no "@" makes the index throw, which
            ' is caught and logged below.
            If Not dms.data("emailpars", 2).Split("@")(1).ToUpper.Equals("DEVTEAM.EXAMPLE") Then Exit Sub
            If dmsBtnGo.Text = "Start" Then
                dmsBtnGo.Text = "Stop"
                SetLock(True)
                RunTest()
                ' The inputs are unlocked only if the text is back to "Start". ProcessEmails
                ' resets it when it finishes, and the Stop branch resets it when clicked during
                ' the loop.
                If dmsBtnGo.Text = "Start" Then SetLock(False)
            Else
                dmsBtnGo.Text = "Start"
                dms.data("emailpars", 3) = String.Empty
                SetLock(False)
                ' The Stop branch is reached through a click processed by DoEvents while
                ' ProcessEmails is still running, so clearing the flag here ends that loop.
                Me._running = False
            End If
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmDmsEmailTest_EmailTest - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnGo_Click(sender As Object, e As EventArgs) Handles dmsBtnGo.Click
        ' Only a user whose staff number is "1" can start or stop the test.
        If frmDmsBase.dmsuser.StaffNo = "1" Then EmailTest()
    End Sub

    Private Sub SetLock(Flag As Boolean)
        Try
            dmsTxtEmailAdd.Enabled = Not Flag
            dmsTxtNoEmails.Enabled = Not Flag
        Catch ex As Exception
            WriteDiagnostics("frmDmsEmailTest_SetLock - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RunTest()
        Try
            If dms.data("emailpars", 1).Length > 0 And dms.data("emailpars", 2).Length > 0 Then
                dms.data("emailpars", 3) = String.Empty
                dms.RefreshControls()

                ' A non-numeric count silently skips the run.
                If IsNumeric(dms.data("emailpars", 1)) Then
                    Me._running = True
                    ProcessEmails()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsEmailTest_RunTest - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ProcessEmails()
        Dim x As Integer = 0
        Dim Info As New StringBuilder
        Dim DmsEmail As DmsObjects.Functions
        Dim dmsData As DorleVo.clsDmsData
        Dim FromEmail As String = dms.data("emailpars", 2)
        Dim AccName As String = String.Empty
        Try
            ' CInt rounds fractional text, so "2.5" becomes 2. Zero or negative counts send
            ' nothing, "1500" is capped to 1000, and a value too large for Integer throws into the
            ' outer Catch.
            Dim NumberOfEmails As Integer = CInt(dms.data("emailpars", 1))
            If NumberOfEmails > 0 Then
                If NumberOfEmails > 1000 Then NumberOfEmails = 1000
                If Not dms.RecordExists("Details") Then dms.CreateRecordOnly("Details")
                If Not dms.RecordExists("AccountList") Then dms.CreateRecordOnly("AccountList")
                ' Only the first value of fields 2, 4 and 5 of this list is used, so every pass
                ' emails the same account.
                dms.record("AccountList") = dms.CallProg("WIN.TEST.SL.STATEMENTS", dms.record("Details"))
                ' The parameter record is keyed by company number. With its VM separators turned
                ' into carriage returns, it supplies the last text argument of every EmailDocument
                ' call.
                If Not dms.RecordExists("StatementEmail") Then dms.createrecord("StatementEmail", "PARAMETERS", "SL.STATEMENT.EMAIL." & frmDmsBase.dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.Read)
                If Not dms.RecordExists("tmp") Then dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 1) = dms.data("AccountList", 2, 1)
                dms.data("tmp", 1, 2) = frmDmsBase.dmsuser.CompanyNo
                AccName = dms.data("AccountList", 4, 1)
                Dim AccNo As String = dms.data("AccountList", 5, 1)
                Try
                    dmsBtnGo.Text = "Stop"
                    For x = 1 To NumberOfEmails
                        ' Pending clicks, including Stop, are handled here. The check right after
                        ' exits before the next send, skipping the final log write and the button
                        ' reset.
                        Application.DoEvents()
                        If Not Me._running Then Exit Sub
                        DmsEmail = New DmsObjects.Functions
                        dmsData = New DorleVo.clsDmsData
                        Info.Append(Environment.NewLine & Date.Now.ToShortTimeString & ": Email Number " & x)
                        DmsEmail.EmailDocument("SLSTATEMENT", dms.record("tmp").StringVal, frmDmsBase.dmsuser.BranchNo,
                                               FromEmail, "Account Statement for " & AccName,
                                               dms.record("StatementEmail").StringVal.Replace(DorleVo.clsDmsData.VM, vbCr), True)
                        dms.data("emailpars", 3) = Info.ToString
                        dms.RefreshControls()
                        ' The loop runs on the UI thread, so repaints are forced here and pending
                        ' messages are handled at the top of each pass.
                        dmsTxtInfo.Refresh()
                        Refresh()

                        ' Invoice copies are sent only when the account number is non-empty.
                        If AccNo <> "" Then
                            dmsData.CreateRecordOnly("tmp")
                            dmsData.CreateRecordOnly("InvoiceList")
                            dmsData.data("tmp", 1, 0) = dms.data("AccountList", 2, 1)
                            dmsData.data("tmp", 2, 0) = frmDmsBase.dmsuser.CompanyNo
                            dmsData.CreateRecordOnly("InvoiceList")
                            dmsData.record("InvoiceList") = dmsData.CallProg("WIN.SL.OUTSTANDING.INVOICES", dmsData.record("tmp"))

                            Dim i As Integer
                            ' This counts the values in field 2 of the invoice list. With 3 values
                            ' the log reads "1 of 3" to "3 of 3", and with 0 the inner loop is
                            ' skipped.
                            Dim lc As Integer = dmsData.Dcount("InvoiceList", 2)
                            For i = 1 To lc
                                Info.Append(Environment.NewLine & Date.Now.ToShortTimeString & ": Copy Invoices  " & i & " of " & lc)
                                If FromEmail <> "" Then DmsEmail.EmailDocument("INVOICE", dmsData.data("InvoiceList", 2, i), frmDmsBase.dmsuser.BranchNo,
                                                   FromEmail, "Invoice No: " & dmsData.data("InvoiceList", 2, i),
                                                   dms.record("StatementEmail").StringVal.Replace(DorleVo.clsDmsData.VM, vbCr), True)
                            Next
                            dms.data("emailpars", 3) = Info.ToString
                            dms.RefreshControls()
                            DmsEmail = Nothing
                            dmsData = Nothing
                            GC.Collect()
                        End If

                    Next
                Catch EX2 As Exception
                    ' A failure ends the remaining passes. It is written to the on-screen log
                    ' instead of diagnostics, after which the log is saved and the button reset.
                    Info.Append(Environment.NewLine & Date.Now.ToShortTimeString & ": Error - " & EX2.Message)
                End Try
                dms.data("emailpars", 3) = Info.ToString
                dms.RefreshControls()

                ' Setting the button back to "Start" lets EmailTest unlock the inputs once RunTest
                ' returns.
                dmsBtnGo.Text = "Start"
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsEmailTest_ProcessEmails - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
