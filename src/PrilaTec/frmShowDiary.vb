''' <summary>
''' Shows one day's appointment listing for a branch as text lines, with a diary form embedded
''' beside it. Each date-taking constructor stores the date, and optionally a shift, in the "Date"
''' record and calls Populate. Populate sends date, branch and shift to the backend program and
''' lists each returned field on its own line. The day buttons shift the date by one and repopulate.
''' Populate keeps the embedded diary on the same date; that diary is built on Load and removed when
''' it raises CloseMe.
''' </summary>
Public Class frmShowDiary
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Defaults to the logged-in user's branch; only the constructors that take BranchNo replace
    ''' it.
    ''' </summary>
    Dim _BranchNo As String = dmsuser.BranchNo
    Dim frmMot As frmMotDiary
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal [Date] As String)
        MyBase.New()
        InitializeComponent()
        ' Populate and the Load handler both read field 1 of this record, so it must be filled
        ' before either runs.
        dms.CreateRecordOnly("Date")
        dms.data("Date", 1, 0, 0) = [Date]
        Populate()
    End Sub
    Public Sub New(ByVal [Date] As String, ByVal BranchNo As String)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Date")
        dms.data("Date", 1, 0, 0) = [Date]
        _BranchNo = BranchNo
        Populate()
    End Sub
    Public Sub New(ByVal [Date] As String, ByVal BranchNo As String, ByVal ShiftNo As String)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Date")
        dms.data("Date", 1, 0, 0) = [Date]
        ' Only this constructor sets field 2, which Populate sends as the shift.
        dms.data("Date", 2, 0, 0) = ShiftNo
        _BranchNo = BranchNo
        Populate()
    End Sub
    Private Sub Populate()
        Try
            txtDisplay.Clear()
            dms.CreateRecordOnly("Data")
            ' The same date goes into fields 1 and 2 of the request.
            dms.data("Data", 1, 0, 0) = dms.data("Date", 1, 0, 0)
            dms.data("Data", 2, 0, 0) = dms.data("Date", 1, 0, 0)
            dms.data("Data", 3, 0, 0) = _BranchNo
            dms.data("Data", 4, 0, 0) = dms.data("Date", 2, 0, 0)
            ' The reply replaces the whole request record, so the loop below reads only returned
            ' fields.
            dms.record("Data") = dms.CallProg("WIN.WORKS.DISPLAY.APPOINTMENTS", dms.record("Data"))
            ' If the reply has no fields, the loop does not run and the display stays empty.
            For i = 1 To dms.Dcount("Data", 0, 0)
                txtDisplay.Text = txtDisplay.Text & dms.data("Data", i, 0, 0) & vbCrLf
            Next i
            ' During construction this is still Nothing, because Populate runs before Load creates
            ' the diary. After CloseMot it is Nothing again.
            If Not IsNothing(frmMot) Then
                frmMot.RefreshDate(dms.data("Date", 1, 0, 0))
            End If

        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub frmShowDiary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The embedded diary opens on the date this form was built with.
            frmMot = New frmMotDiary(dms.data("Date", 1, 0, 0))
            frmMot.MakeContained()
            ' The diary's CloseMe event routes to CloseMot, which tears it down.
            AddHandler frmMot.CloseMe, AddressOf CloseMot
            GroupBox2.Controls.Add(frmMot)
            frmMot.Show()

        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_frmShowDiary_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub CloseMot()
        Try
            GroupBox2.Controls.Clear()
            GroupBox2.Visible = False
            frmMot.Close()
            ' Clearing the reference makes later Populate calls skip the diary refresh.
            frmMot = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_CloseMot - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Print()
    End Sub

    Private Sub Print()
        Try
            Dim PrintForm As EvlaTo.DmsForm = New EvlaTo.DmsForm
            PrintForm.SelectInvoicePrinter()
            ' Prints under the logged-in user's branch, not _BranchNo.
            PrintForm.PrintForm(PrintForm.ConvertTxtToInvoiceForm(txtDisplay.Text, dmsuser.BranchNo))
        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_Print - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnPrevDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevDay.Click
        Try
            ' Reads the date as a number and lowers it by one, so 20000 becomes 19999, then
            ' reloads the listing.
            dms.datanumeric("Date", 1, 0, 0) = dms.datanumeric("Date", 1, 0, 0) - 1
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_btnPrevDay_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnNextDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextDay.Click
        Try
            dms.datanumeric("Date", 1, 0, 0) = dms.datanumeric("Date", 1, 0, 0) + 1
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmShowDiary.vb_btnNextDay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Populate()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Print()
    End Sub

    Private Async Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' Uses the same branch and date as the current listing.
        Await JobCard.PrintBatchJobcard(_BranchNo, dms.data("Date", 1, 0, 0))
    End Sub
End Class
