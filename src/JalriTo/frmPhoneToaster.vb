' Shows a borderless, always-on-top popup for an incoming phone number and lets the user open the
' matching customer, job or enquiry. On load it looks up the number with WIN.GET.CTIPOP and keeps
' the reply in the shared tmpCti record. When that reply reports exactly one match, it fetches
' details asynchronously and reveals the job and enquiry buttons. The buttons read tmpCti and
' Result, so they depend on the load lookup having run first. The popup closes itself after eight
' seconds unless a button was clicked.
Imports DorleVo
Imports PrideRel

Public Class frmPhoneToaster
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Used as the lookup key on load and to prefill the customer search.
    ''' </summary>
    Private _PhoneNo As String
    ''' <summary>
    ''' Set by every button so the auto-close timer leaves the form open while the user acts on it.
    ''' </summary>
    Private _viewClicked As Boolean = False
    Public Sub New(PhoneNo As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.Manual
        Me.TopMost = True
        Me.Size = New Size(400, 240)
        ' Anchors the 400x240 window to the bottom-right of the primary working area; for example,
        ' a right edge of 1920 and a bottom of 1040 give a location of (1520, 800).
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Right - 400, Screen.PrimaryScreen.WorkingArea.Bottom - 240)
        _PhoneNo = PhoneNo
    End Sub

    Private Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        _viewClicked = True
        ' The first field of tmpCti acts as a match count; with exactly one match, field 2 value 1
        ' holds the customer id.
        If dms.data("tmpCti") = 1 Then
            dms.record("Customer") = dms.record("tmpCti")
            Dim oApp As New Customer
            ' The customer form runs its own message loop on a separate STA thread, so it keeps
            ' running after this popup closes.
            Dim PickThread As Threading.Thread = New Threading.Thread(Sub()
                                                                          Application.Run(New JalriTo.frmCustomerMain("1") With {.CustomerId = dms.data("tmpCti", 2, 1)})

                                                                      End Sub)
            PickThread.SetApartmentState(Threading.ApartmentState.STA)
            PickThread.IsBackground = True
            PickThread.Start()
            oApp.Dispose()

        Else
            Dim fFind As New frmCustomerSearch
            fFind.PhoneNumber = _PhoneNo
            fFind.noCreatePhone = True
            If fFind.ShowDialog() = DialogResult.OK Then
                Using c As New Customer
                    c.CustomerId = fFind.Customer
                    ' Copied into a local so the thread's lambda captures the chosen id.
                    Dim selectedCustomer = fFind.Customer


                    Dim PickThread As Threading.Thread = New Threading.Thread(Sub()
                        Application.Run(New JalriTo.frmCustomerMain("1") With {.CustomerId = selectedCustomer})


                                                                              End Sub)
                    PickThread.SetApartmentState(Threading.ApartmentState.STA)
                    PickThread.IsBackground = True
                    PickThread.Start()

                End Using

            End If
            fFind.Dispose()

        End If

        Me.Close()
    End Sub
    Private Sub btnViewJob_Click(sender As Object, e As EventArgs) Handles btnViewJob.Click
        _viewClicked = True
        Me.Hide()

        Dim t As Object = New Object
        ' The method call is late-bound because t is typed as Object.
        t = DmsObjects.Functions.LoadMeByName("PrilaTec.DLL", "PrilaTec.JobCard", Nothing)
        t.DisplayJobProgress(dms.data("Result"))
        Me.Close()

    End Sub
    Private Sub btnViewEnquiry_Click(sender As Object, e As EventArgs) Handles btnViewEnquiry.Click
        _viewClicked = True
        Me.Hide()
        Dim eq As New Enquiry
        ' The hidden popup closes only when the enquiry raises EnquiryClosed.
        AddHandler eq.EnquiryClosed, Sub()
                                         Me.Close()
                                     End Sub
        eq.RetrieveEnquiry(dms.data("Result", 2))

    End Sub
    Private Async Sub frmPhoneToaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _PhoneNo
        dms.CreateRecordOnly("Customer")
        dms.CreateRecordOnly("tmpCti")
        dms.record("tmpCti") = dms.CallProg("WIN.GET.CTIPOP", dms.record("tmp"))
        dms.data("Customer", 1) = _PhoneNo
        If dms.data("tmpCti") = 1 Then
            dms.data("Customer", 2) = dms.data("tmpCti", 2, 2)
            Await populateData()
        Else
            ' For example, a count of 3 displays "3 records found".
            dms.data("Customer", 2) = dms.data("tmpCti") & " records found"

        End If



        Dim timer As New Windows.Forms.Timer()
        timer.Interval = 8000
        AddHandler timer.Tick, Sub()
                                   ' Stopping first makes the Tick handler run only once.
                                   timer.Stop()
                                   If _viewClicked = False Then
                                       Me.Close()
                                   End If
                               End Sub
        timer.Start()

    End Sub
    Private Async Function populateData() As Task(Of Task())
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dms.data("tmpCti", 2, 1)
        dms.CreateRecordOnly("Result")
        dms.record("Result") = Await dms.CallProgAsync("WIN.CTI.CUSTOMER.DETAILS", dms.record("tmp"))

        ' A non-empty first field shows the job button, and a non-empty second field shows the
        ' enquiry button.
        If dms.data("Result") <> "" Then
            btnViewJob.Visible = True
        End If
        If dms.data("Result", 2) <> "" Then
            btnViewEnquiry.Visible = True
        End If
    End Function


End Class
