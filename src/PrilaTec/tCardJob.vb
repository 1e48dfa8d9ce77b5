' A user control that shows one job line of a DorleVo.clsDmsData reply as a small card. The card
' shows labels for tag, registration, customer and job number, plus a one-letter progress box, and
' all five share one summary tooltip. The DmsControl and LineNo setters both call RefreshData,
' which reads every field by position from the "JobList" data and sets texts and colours. Colours
' mark acknowledged, due-in, overdue and warranty jobs. Double-clicking any label or the card
' opens the job's progress view.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DmsObjects.clsGenericNotes

Public Class tCardJob

    ' DorleVo.clsDmsData has no JobListFields; this class holds the value positions of a job line
    ' (attribute 3 on) of the WIN.WORKS.RECEPTION.SCREEN reply that this card reads as
    ' clsDmsData.JobListFields. Seen in the tree: job number in 2 (frmSearchJob, 032 FrmIncomingCall,
    ' 038 DmsServiceJobService), board status in 17 (frmReceptionTCard; 1/2 = appointment). Also
    ' taken: 3 receptionist, 8 internal date, 10 status text, 13 a status, 25 desk.
    Private NotInheritable Class clsDmsData
        Public Enum JobListFields
            JobNo = 2
            JobCardStatus = 17
            ' Guessed: no reader or writer of these positions is in the tree (free slots, in reading
            ' order). The same program's report grid (frmSearchJob) hides columns 0, 7 and 11-16,
            ' i.e. fields 1, 8 and 12-17 if column n is field n+1 (job number column 1 = field 2).
            TagNo = 4
            Registration1 = 5
            Customer = 6
            Acknowledged = 7
            WorkStarted = 9
            WorkCompleted = 11
            VehicleDescription = 12
            DueDate = 14
            Components = 15
            WorksAllocated = 16
            WarrantyJob = 18
        End Enum
    End Class

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub


    ''' <summary>
    ''' Setting DmsControl first runs RefreshData while _LineNo is still 0, so that call exits at
    ''' once. Setting LineNo next fills the card, so both values must be given for the card to show
    ''' anything.
    ''' </summary>
    Public Sub New(ByVal DmsCtl As DorleVo.clsDmsData, ByVal JobLineNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DmsControl = DmsCtl
        Me.LineNo = JobLineNo
    End Sub


    ''' <summary>
    ''' The data object shared with whatever built the card. The card only reads from it and
    ''' re-reads it on every refresh.
    ''' </summary>
    Private dms As DorleVo.clsDmsData
    Public Property DmsControl() As DorleVo.clsDmsData
        Get
            Return dms
        End Get
        Set(ByVal Value As DorleVo.clsDmsData)
            dms = Value
            RefreshData()
        End Set
    End Property
    ''' <summary>
    ''' Zero means no line is chosen yet. RefreshData treats it as "nothing to show".
    ''' </summary>
    Private _LineNo As Integer
    Public Property LineNo() As Integer
        Get
            Return _LineNo
        End Get
        Set(ByVal Value As Integer)
            _LineNo = Value
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' Only stored here. RefreshData reads the warranty field from the data directly and never
    ''' reads or sets this flag.
    ''' </summary>
    Private _WarrantyJob As Boolean = False
    Public Property WarrantyJob() As Boolean
        Get
            Return _WarrantyJob
        End Get
        Set(ByVal Value As Boolean)
            _WarrantyJob = Value
        End Set
    End Property


    ''' <summary>
    ''' Any exception in the main block stops the refresh where it occurred, leaving earlier labels
    ''' filled and later ones unchanged. The exception is then passed to WriteDiagnostics.
    ''' </summary>
    Private Sub RefreshData()
        Try
            If _LineNo = 0 Or IsNothing(dms) Then Exit Sub


            Me.lblTag.Text = dms.data("JobList", LineNo, clsDmsData.JobListFields.TagNo)
            Me.lblReg.Text = dms.data("JobList", LineNo, clsDmsData.JobListFields.Registration1)
            Me.lblName.Text = dms.data("JobList", LineNo, clsDmsData.JobListFields.Customer)
            ' The status label shows the job number, not a status text.
            Me.lblStatus.Text = dms.data("JobList", LineNo, clsDmsData.JobListFields.JobNo)

            ' Blue is the default for the progress box. An acknowledged job ("1") darkens the box,
            ' status and tag to dark blue.
            Me.txtWaiting.BackColor = Color.Blue
            If dms.data("JobList", LineNo, clsDmsData.JobListFields.Acknowledged) = "1" Then
                Me.lblStatus.BackColor = Color.DarkBlue
                Me.txtWaiting.BackColor = Color.DarkBlue
                Me.lblTag.BackColor = Color.DarkBlue
            End If


            If dms.data("JobList", LineNo, clsDmsData.JobListFields.WorkStarted) = "1" Then
                Me.txtWaiting.Text = "W"
            ElseIf dms.datanumeric("JobList", LineNo, clsDmsData.JobListFields.WorkStarted) + dms.datanumeric("JobList", LineNo, clsDmsData.JobListFields.WorkCompleted) Then
                Me.txtWaiting.Text = "C"
            Else
                Me.txtWaiting.Text = ""
            End If


            Dim Tooltip1String As String = ""
            Tooltip1String = "Job No: " & dms.data("JobList", LineNo, clsDmsData.JobListFields.JobNo) & " Customer: " & dms.data("JobList", LineNo, clsDmsData.JobListFields.Customer) & vbCrLf
            Tooltip1String = Tooltip1String & "Reg: " & dms.data("JobList", LineNo, clsDmsData.JobListFields.Registration1) & " Vehicle: " & dms.data("JobList", LineNo, clsDmsData.JobListFields.VehicleDescription) & vbCrLf
            ' The field text is compared as a number with 2. Statuses 1 or 2 read "Due In" and
            ' grey the name; anything higher reads "Due Out". Non-numeric text throws, which ends
            ' the whole refresh.
            If dms.data("JobList", LineNo, clsDmsData.JobListFields.JobCardStatus) <= 2 Then
                Tooltip1String = Tooltip1String & "Due In: "
                Me.lblName.BackColor = Color.LightGray
                ' Color.Empty makes the label take its parent's foreground colour again.
                Me.lblName.ForeColor = Nothing
            Else
                Tooltip1String = Tooltip1String & "Due Out: "
            End If

            ' '#' marks are stripped from the due date before it is shown and before the overdue
            ' check below.
            Tooltip1String = Tooltip1String & dms.data("JobList", LineNo, clsDmsData.JobListFields.DueDate).Replace("#", "")
            Tooltip1String = Tooltip1String & vbCrLf & dms.data("JobList", LineNo, clsDmsData.JobListFields.Components)
            Tooltip1String = Tooltip1String & vbCrLf & dms.data("JobList", LineNo, clsDmsData.JobListFields.WorksAllocated)
            Me.ToolTip1.SetToolTip(Me.lblTag, Tooltip1String)
            Me.ToolTip1.SetToolTip(Me.lblReg, Tooltip1String)
            Me.ToolTip1.SetToolTip(Me.lblStatus, Tooltip1String)
            Me.ToolTip1.SetToolTip(Me.lblName, Tooltip1String)
            Me.ToolTip1.SetToolTip(Me.txtWaiting, Tooltip1String)

            'Turn header red if the job is overdue
            Try
                ' An empty or unparseable date throws here and is swallowed, so the job is simply
                ' not marked overdue and the refresh carries on.
                Dim PromisedDate As Date = dms.data("JobList", LineNo, clsDmsData.JobListFields.DueDate).Replace("#", "")
                ' A negative difference means the promised time has passed. For example, due 09:00
                ' and now 10:00 gives -3600, so the name turns red on white, overriding the due-in
                ' grey.
                If DateDiff(DateInterval.Second, Now, PromisedDate) < 0 Then
                    Me.lblName.BackColor = Color.Red
                    Me.lblName.ForeColor = Color.White
                End If
            Catch

            End Try

            'Highlight warranty jobs
            If dms.data("JobList", LineNo, clsDmsData.JobListFields.WarrantyJob) = "1" Then
                ' Warranty jobs tint the whole card background, not just one label.
                Me.BackColor = Color.Blue
            End If
        Catch ex As Exception
            WriteDiagnostics("tCardJob.vb_RefreshData - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Read from the data on every call, so it follows the current LineNo.
    ''' </summary>
    Public ReadOnly Property JobNo() As String
        Get
            Return dms.data("JobList", LineNo, clsDmsData.JobListFields.JobNo)

        End Get
    End Property


    Private Sub tCardJob_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, lblReg.DoubleClick, lblName.DoubleClick, lblTag.DoubleClick, lblStatus.DoubleClick
        Dim temp As New JobCard

        Dim CurrentUser As New DmsObjects.User(False)
        ' The key is job number, a dot, then the user's branch number. For example, job "12345" at
        ' branch 2 gives "12345.2".
        JobCard.DisplayJobProgress(Me.JobNo & "." & CurrentUser.BranchNo)
    End Sub


    Private Sub lblStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblStatus.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWaiting.Click

    End Sub

    Private Sub lblName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblName.Click

    End Sub

    Private Sub lblReg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReg.Click

    End Sub

    Private Sub tCardJob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
