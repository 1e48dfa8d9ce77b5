' Loads a list of vehicle records through a report call and then looks up the MOT for each row,
' either at once or after a countdown. On load, the branch and staff numbers are put into the
' "extra" record, which DmsButton1 passes to the report. When the report finishes, the record
' count and the time entry box appear. btnCheck then either calls CheckMots directly or starts
' Timer1, whose ticks count hourSet down to zero before calling CheckMots. CheckMots reads each
' row's key, updates the matching vehicle record and puts the formatted result back into the
' report.
Partial Public Class frmMassMot
    Private MotDate As String
    Private hourSet As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        If TimeBox.Text = "" Then
            btnCheck.Visible = False
            TimeBox.Visible = False
            CheckMots()
        Else
            Try
                ' The entry is multiplied by 60 to give the count of timer ticks, so 2 becomes
                ' 120. A non-numeric entry makes CInt throw, and the message is shown instead.
                hourSet = CInt(TimeBox.Text)
                hourSet = hourSet * 60
                Timer1.Enabled = True
                Me.btnCheck.Visible = False
                Me.TimeBox.Visible = False
            Catch ex As Exception
                clsDmsData.DmsMsgbox("The time is in not good format", MsgBoxStyle.OkOnly, Nothing)
            End Try
        End If
    End Sub

    Private Sub frmMassMot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("extra")
        dms.data("extra", 1, 1, 0) = CStr(dmsuser.BranchNo)
        dms.data("extra", 1, 2, 0) = dmsuser.StaffNo
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Report1.PopulateCallAsync("WIN.MOT.HPI.CHECK", dms.record("extra"), False)
    End Sub

    Private Sub Report1_PopulateComplete(ByVal Sender As DorleVo.DmsReport) Handles Report1.PopulateComplete
        Me.btnCheck.Visible = True
        Me.NumberRec.Text = "The number of records: " & Report1.DataRowCount
        Me.TimeBox.Visible = True
        Me.DmsLabel1.Visible = True
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' At zero the timer is disabled before CheckMots is called, so the check starts only once
        ' per countdown.
        hourSet -= 1
        Me.LabelControl1.Text = hourSet
        If hourSet <= 0 Then
            Timer1.Enabled = False
            CheckMots()
        End If
    End Sub
    Public Async Sub CheckMots()
        Dim mot As New MinoZa.MotCheck
        Dim row As Integer
        Dim val, MotRes As String
        row = Report1.DataRowCount
        For I As Integer = 0 To row - 1
            ' Pending UI messages are processed and the loop waits 200 ms before each row.
            Application.DoEvents()
            System.Threading.Thread.Sleep(200)
            val = Report1.Item(I, 0)
            LabelControl1.Text = "Checking " & I & "of " & row
            LabelControl1.Refresh()
            dms.createrecord("Data", "CUSTOMERS.VEHICLES", val, clsDmsData.ReadAction.None)
            ' The MOT search uses attribute 2 of the vehicle record.
            MotRes = Await mot.MotSearchAsync(dms.data("Data", 2, 0, 0))
            ' A blank result leaves attribute 20, value 6 unchanged, but the record is still
            ' written and column 7 is still set.
            If Not String.IsNullOrWhiteSpace(MotRes) Then dms.data("Data", 20, 6, 0) = MotRes
            dms.WriteRecord("Data")
            Report1.Item(I, 7) = dms.oconv(MotRes, "D4/")
        Next
        Report1.Refresh()
    End Sub

End Class
