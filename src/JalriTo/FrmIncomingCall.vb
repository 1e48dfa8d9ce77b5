''' <summary>
''' Builds a call popup whose title starts with the caller's phone number, then looks that number up
''' in the backend before the form is first shown. The search either binds several matches to a
''' multi-customer panel, or fills one customer's name and looks up a job for them by name. The
''' search stores the customer id and the job details in fields that the two buttons read later. The
''' form appears without taking focus.
''' </summary>
Public Class FrmIncomingCall
    Sub New(PhoneNumber As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Text = "Incoming Call - " & PhoneNumber
        SearchCustomer(PhoneNumber)
    End Sub
    ''' <summary>
    ''' Returning True lets the popup appear without taking focus from the window the user is typing
    ''' in.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Sub SearchCustomer(ByVal PhoneNumber As String)
        Dim ClsDmsData1 As New DorleVo.clsDmsData()
        ClsDmsData1.CreateRecordOnly("SearchPars")
        ClsDmsData1.CreateRecordOnly("Customer")
        ClsDmsData1.set_data("SearchPars", 7, 0, 0, 1)
        ClsDmsData1.set_data("SearchPars", 4, 0, 0, PhoneNumber)
        ClsDmsData1.set_data("SearchPars", 11, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
        ClsDmsData1.CreateRecordOnly("Result")
        ClsDmsData1.set_record("Result", ClsDmsData1.CallProg("POPULATE.CUSTOMER.TABLE", ClsDmsData1.get_record("SearchPars")))
        Dim Ids1 As String() = ClsDmsData1.get_record("Result").StringVal.Split(DorleVo.clsDmsData.AM)
        ' More than three attribute-mark fields in the result are treated as several customers and
        ' bound as a DataSet; otherwise field 3 is read as one customer.
        If ClsDmsData1.get_Dcount("Result") > 3 Then
            Dim Ds1 As DataSet = ClsDmsData1.BuildDataSet("Result")
            rptMultiCust.DataSource = Ds1.Tables(0).DefaultView
            PnlMultiCustomer.Dock = DockStyle.Fill
            PnlMultiCustomer.Visible = True
            LayoutControl1.Visible = False
        Else
            ' The title is replaced only when a customer id came back; otherwise it keeps the
            ' phone number set in the constructor.
            If ClsDmsData1.get_data("Result", 3, 1) <> "" Then
                LabelControl2.Visible = True
                CustomerId = ClsDmsData1.get_data("Result", 3, 1)
                Me.Text = "Incoming Call - " & ClsDmsData1.get_data("Result", 3, 2) & " " & ClsDmsData1.get_data("Result", 3, 3) & " " & ClsDmsData1.get_data("Result", 3, 4)
            End If
            PnlMultiCustomer.Visible = False
            LayoutControl1.Visible = True
            LayoutControl1.Dock = DockStyle.Fill
            LblCustName.Text = ClsDmsData1.get_data("Result", 3, 2) & " " & ClsDmsData1.get_data("Result", 3, 3) & " " & ClsDmsData1.get_data("Result", 3, 4)
            ' The job search is keyed on name values 3 and 4 joined by a space, not on the
            ' customer id.
            jobDetails = GetJobNumber(ClsDmsData1.get_data("Result", 3, 3) & " " & ClsDmsData1.get_data("Result", 3, 4))
            ' When no job is found the elements are Nothing, which VB compares as equal to "", so
            ' the job labels and button stay hidden.
            If jobDetails(0) <> "" Then
                LabelControl2.Visible = True
                LabelControl3.Visible = True
                DmsButton3.Visible = True
                LabelControl3.Text = jobDetails(0) & " - " & jobDetails(1)
            End If
            Dim enqNo As String = GetEnqNo(ClsDmsData1.get_data("Result", 3, 1))
            If enqNo <> "" Then
            End If
        End If

    End Sub

    Private Function HasNavigatorPhone() As Boolean
        Dim retVal As Boolean = False
        If dms.hasLicence("NavigatorPhone") Then
            retVal = True
        End If
        Return retVal
    End Function

    Private Function GetEnqNo(ByVal custId As String) As String
        Return ""
    End Function

    ''' <summary>
    ''' Reuses the shared dms object, overwriting its "Data" and "Result" records. Only a result of
    ''' exactly three fields fills the array, from values 2 and 10 of field 3.
    ''' </summary>
    Private Function GetJobNumber(ByVal custName As String) As String()
        ' ret(2) declares three elements, indexes 0 to 2, and only the first two are set.
        Dim ret(2) As String
        dms.CreateRecordOnly("Data")
        dms.CreateRecordOnly("Result")
        dms.set_data("Data", 1, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
        dms.set_data("Data", 2, 0, 0, 1)
        dms.set_data("Data", 5, 0, 0, custName)
        dms.set_data("Data", 7, 0, 0, "0")
        dms.set_record("Result", dms.CallProg("WIN.WORKS.RECEPTION.SCREEN", dms.get_record("Data")))
        Select Case dms.get_Dcount("Result")
            Case 3
                ret(0) = dms.get_data("Result", 3, 2)
                ret(1) = dms.get_data("Result", 3, 10)
            Case Is <= 3
                Return ret
            Case Else
                Dim parts As String() = dms.get_record("Result").StringVal.Split(DorleVo.clsDmsData.AM)
        End Select
        Return ret
    End Function
    Dim jobDetails As String()

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Dim custBrowser As New frmCustomerMain("")
            Try
                ' Text before the first dot becomes the main id, so "123.2" gives "123"; if the
                ' split throws, the whole id is used.
                MainCustomerId = CustomerId.Split(".")(0)
            Catch
                MainCustomerId = CustomerId
            End Try
            custBrowser.CustomerId = CustomerId
            custBrowser.Show()
        Catch ex As Exception
            ' Failures are only logged, so clicking gives no visible error.
            WriteDiagnostics("JalriTo.Customer.DisplayCustomerDialog - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ProcDisplayJob(JobNo As String)
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Dim myObject As Object = New Object
        Dim myType As Object
        ' The job card type is loaded late-bound from the DLL. This button is made visible only
        ' when a job number was found.
        myType = DmsObjects.Functions.LoadMeByName("PrilaTec.DLL", "PrilaTec.JobCard", Nothing)
        myType.DisplayJobProgress(jobDetails(0))
    End Sub

    Private Sub FrmIncomingCall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
