Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.DmsFileLibraryControl
Imports DorleVo.DmsNewFileLibrary
Imports DmsObjects
Imports PrideRel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

''' <summary>
''' Customer window hosting child pages as MDI children under a ribbon. It routes ribbon and menu
''' actions to pages or to other modules, and saves and closes all pages together.
''' </summary>
Public Class frmCustomerMain
#Region "Declarations"
    Private _Surname As String
    Private _Initial As String
    Private _PostCode As String
    Private _TelNo As String
    Private _RegNo As String
    Private _cisId As String

    Private _isNewCustomer As Boolean = False
    Private _NewCustomerCancelled As Boolean = False

    Public CustomerId As String         ' Holds Customer ID
    Public EnquiryId As String          ' Holds Enquiry ID

    ''' <summary>
    ''' Each page is created by Showform on first request and kept until closed. The WithEvents
    ''' fields raise events handled in this form.
    ''' </summary>
    Private WithEvents frm1 As frmCustomer
    Private WithEvents frm2 As frmCustomerBusiness
    Private WithEvents frm3 As frmCustomerVehicle
    Private frm4 As frmCustomerHistory
    Private WithEvents frm5 As frmCustomerContact
    Private frm6 As frmCustomerRequirements
    Private WithEvents frm7 As frmCustomerProfileParts
    Private WithEvents frm8 As frmCustomerProfileService
    Private WithEvents frm14 As frmCustomerUserDefined
    Private WithEvents frm9 As frmCustomerProfileSales
    Private WithEvents frm16 As frmCustomerProfileMarketing
    Private frm99 As frmCustomerAudit
    Private frm100 As frmCustomerCallHistory
    Private WithEvents frmLoyaltyCard As frmCustomerLoyaltyCard

    Public BusinessDetails As Boolean       ' Set if in Business database
    Private _nextContactDate As String = ""
    ''' <summary>
    ''' Held as a string and compared with page keys such as "5" and "5.1".
    ''' </summary>
    Private StartupForm As String = 1

    Public cancelMIMETO As Boolean = False


#End Region
#Region "New"
    Sub New(Optional ByVal FormNo As String = "1")
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        ' "" or "abc" fall back to page 1. "5.1" is numeric, so it is kept and opens the contact
        ' page linked to EnquiryId.
        If FormNo = "" Or IsNumeric(FormNo) = False Then FormNo = 1
        StartupForm = FormNo
        DialogResult = DialogResult.None

    End Sub
    Sub New(ByVal Surname As String, ByVal initial As String, ByVal postcode As String, ByVal telno As String, ByVal regno As String, Optional ByVal _isNew As Boolean = False)
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        StartupForm = 1 ' Always show details first.
        DialogResult = DialogResult.None
        _Surname = Surname
        _Initial = initial
        _PostCode = postcode
        _TelNo = telno
        _RegNo = regno
        _isNewCustomer = _isNew

    End Sub
#End Region

#Region "Properties"

    Public Property Surname() As String
        Get
            Return _Surname
        End Get
        Set(ByVal value As String)
            _Surname = value
        End Set
    End Property
    Public Property Initial() As String
        Get
            Return _Initial
        End Get
        Set(ByVal value As String)
            _Initial = value
        End Set
    End Property
    Public Property PostCode() As String
        Get
            Return _PostCode
        End Get
        Set(ByVal value As String)
            _PostCode = value
        End Set
    End Property
    Public Property TelNo() As String
        Get
            Return _TelNo
        End Get
        Set(ByVal value As String)
            _TelNo = value
        End Set
    End Property
    Public Property RegNo() As String
        Get
            Return _RegNo
        End Get
        Set(ByVal value As String)
            _RegNo = value
        End Set
    End Property
    Private _mergeUpdate(8) As String
    Public Property NextContactDate() As String
        Get
            Return _nextContactDate
        End Get
        Set(ByVal value As String)
            _nextContactDate = value
        End Set
    End Property
    Public ReadOnly Property NewCustomerCancelled() As Boolean
        Get
            Return _NewCustomerCancelled
        End Get
    End Property
    Public ReadOnly Property FullName() As String
        Get
            ' The "tmpCus" buffer is reloaded on every read of this property. When fields 1 to 3
            ' of the personal record are all empty, the business record is read into it instead.
            dms.createrecord("tmpCus", "CUSTOMERS", MainCustomerId)
            If dms.data("tmpCus", 1, 1, 0) & dms.data("tmpCus", 1, 2, 0) & dms.data("tmpCus", 1, 3, 0) = "" Then
                dms.createrecord("tmpCus", "CUSTOMERS.BUSINESS", MainCustomerId)
            End If

            ' Trimmed fields are joined with single spaces, e.g. "A", "B", "C" gives "A B C".
            Return Trim(dms.data("tmpCus", 1, 1, 0)) & " " & Trim(dms.data("tmpCus", 1, 2, 0)) & " " & Trim(dms.data("tmpCus", 1, 3, 0))
        End Get
    End Property
#End Region

#Region "Load and Display Controls"

    Private Sub frmCustomerMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RibbonControl1.SelectedPage = RibbonPage1
            checkSecurity()
            checkFleetSize()
            ' A business customer opened on the default page lands on the business page instead.
            ' Any other explicitly requested page is kept.
            If BusinessDetails = True And StartupForm = 1 Then StartupForm = 2
            Showform(StartupForm)
            ' The title is set after the page is shown, from whichever record FullName finds.
            Text = FullName
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.frmCustomerMain_Load - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub DmsShowDialog()
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Each action is enabled only with the privilege checked beside it. The loyalty card group is
    ''' visible only with the LoyaltyCard licence.
    ''' </summary>
    Private Sub checkSecurity()
        Try
            If TalvoTia.frmDmsBase.dmsuser.HasPrivilege("1250") = True Then
                mnuSalesOrder.Enabled = True
                btnCreateQuote.Enabled = True
            Else
                mnuSalesOrder.Enabled = False
                btnCreateQuote.Enabled = False
            End If
            If TalvoTia.frmDmsBase.dmsuser.HasPrivilege("980") = True Then
                mnuWorkshopAppointment.Enabled = True
                btnServiceAppointment.Enabled = True
            Else
                mnuWorkshopAppointment.Enabled = False
                btnServiceAppointment.Enabled = False
            End If
            If TalvoTia.frmDmsBase.dmsuser.HasPrivilege("452") = True Then
                btnDeleteCustomer.Enabled = True
            Else
                btnDeleteCustomer.Enabled = False
            End If

            If TalvoTia.frmDmsBase.dmsuser.HasLicence("LoyaltyCard") Then
                ribbonGrpLoyaltyCard.Visible = True
            Else
                ribbonGrpLoyaltyCard.Visible = False
            End If
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.checkSecurity - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub checkFleetSize()
        Try
            dms.CreateRecordOnly("FleetSize")
            dms.CreateRecordOnly("tmpFS")
            dms.data("tmpFS", 1, 0, 0) = MainCustomerId
            dms.record("FleetSize") = dms.callProg("WIN.CUSTOMER.COUNT.FLEETSIZE", dms.record("tmpFS"))
            ' A count of 3 shows "Fleet of 3 Vehicles". A count of 0 or 1 hides both the label and
            ' the button.
            If dms.data("FleetSize", 1, 0, 0) > 1 Then
                lblFleetSize.Text = "Fleet of " & dms.data("FleetSize", 1, 0, 0) & " Vehicles"
                lblFleetSize.Visible = True
                btnViewVehicles.Visible = True
            Else
                lblFleetSize.Visible = False
                btnViewVehicles.Visible = False
            End If

        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.checkFleetSize - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Routes a page key to a child page or an action. Pages are built on first request and reused
    ''' until closed. Keys "9", "16" and "17" run an action and return without showing a page. The
    ''' personal, business, sales and marketing pages take MainCustomerId, while the others take the
    ''' full CustomerId.
    ''' </summary>
    Private Sub Showform(ByRef formNo As String)
        Try
            Dim frm As Form = Nothing
            Select Case formNo
                Case "1"
                    If IsNothing(frm1) Then
                        frm1 = New frmCustomer(MainCustomerId, Surname, Initial, PostCode, TelNo)

                        ' An empty field 2 in the loaded customer data resets the page's address.
                        If jalriTo.customerData IsNot Nothing Then
                            If jalriTo.customerData.data("Customer", 2, 0, 0) = "" Then
                                frm1.resetAddress()
                            End If
                        End If
                    End If
                    frm1.Refresh()
                    dms.RefreshControls()
                    frm = frm1

                    ' The information sheet button stays disabled, and _cisId unchanged, unless
                    ' the personal page has a CisId.
                    If frm1.CisId Is Nothing OrElse frm1.CisId = String.Empty Then
                        Exit Select
                    End If

                    btnViewCIS.Enabled = True
                    _cisId = frm1.CisId

                Case "2"
                    If IsNothing(frm2) Then
                        frm2 = New frmCustomerBusiness(MainCustomerId)
                    End If
                    frm = frm2
                Case "3"
                    If IsNothing(frm3) Then frm3 = New frmCustomerVehicle(CustomerId, RegNo, _isNewCustomer, False)
                    frm = frm3
                Case "4"
                    If IsNothing(frm4) Then frm4 = New frmCustomerHistory(CustomerId)
                    frm = frm4
                Case "5"
                    If IsNothing(frm5) Then
                        Dim intCreateNew As Boolean = False
                        ' The contact page opens in create mode only when this window was started
                        ' on page "5".
                        If StartupForm = "5" Then
                            intCreateNew = True
                        End If
                        frm5 = New frmCustomerContact(CustomerId, intCreateNew, "", "", "")
                    End If
                    frm = frm5
                Case "5.1"
                    ' EnquiryId and the next contact date reach the page only if it is built here.
                    ' An existing contact page is reused as it is.
                    If IsNothing(frm5) Then frm5 = New frmCustomerContact(CustomerId, True, EnquiryId, "", _nextContactDate)
                    frm = frm5
                Case "6"
                    If IsNothing(frm6) Then frm6 = New frmCustomerRequirements(CustomerId)
                    frm = frm6
                Case "11"
                Case "12"

                Case "9"
                    ' Save & Close checks AllowClose on the personal page and then the business
                    ' page. The first page that refuses is shown and the window stays open. An
                    ' error while reading frm1 is swallowed, and the check goes on.
                    Try
                        If frm1.AllowClose = False Then
                            Showform("1")
                            Exit Sub
                        End If
                    Catch
                    End Try
                    Try
                        If Not IsNothing(frm2) Then
                            If frm2.allowClose = False Then
                                Showform("2")
                                Exit Sub
                            End If
                        End If

                    Catch ex As Exception

                    End Try

                    Close()
                    Exit Sub

                Case "90"
                    If IsNothing(frm7) Then frm7 = New frmCustomerProfileParts(CustomerId)
                    frm7.CustomerName = Initial & " " & Surname
                    frm = frm7
                Case "91"
                    If IsNothing(frm8) Then frm8 = New frmCustomerProfileService(CustomerId)
                    frm = frm8
                Case "14"
                    If IsNothing(frm14) Then frm14 = New frmCustomerUserDefined(CustomerId)
                    frm = frm14
                Case "92"
                    If IsNothing(frm9) Then frm9 = New frmCustomerProfileSales(MainCustomerId)
                    frm = frm9
                Case "93"
                    If IsNothing(frm16) Then frm16 = New frmCustomerProfileMarketing(MainCustomerId)
                    frm = frm16
                Case "16"
                    CancelUpdates()
                    Exit Sub
                Case "17"
                    PrintCustomer()
                    Exit Sub
                Case "94"
                    ' No page is set, so nothing is shown. The returned task is not awaited, so
                    ' Showform returns before the enquiry is created.
                    CreateNewEnquiry()

                Case "99"
                    ' The audit page is created anew on every request rather than reused.
                    frm99 = New frmCustomerAudit(CustomerId)
                    frm = frm99
                Case "95"
                    If IsNothing(frmLoyaltyCard) Then
                        frmLoyaltyCard = New frmCustomerLoyaltyCard(CustomerId)
                    End If
                    frm = frmLoyaltyCard
                Case "100"
                    If IsNothing(frm100) Then frm100 = New frmCustomerCallHistory(CustomerId)
                    frm = frm100

            End Select
            If Not IsNothing(frm) Then
                ' A hidden page is parented to this MDI window, sized to it, maximised and shown.
                ' A visible page is brought to the front instead. If the first attempt throws, it
                ' is retried without setting Size.
                If frm.Visible = False Then
                    Try

                        frm.MdiParent = Me
                        frm.Size = Me.Size
                        frm.WindowState = FormWindowState.Maximized
                        frm.Show()
                    Catch
                        Dim f = frm
                        f.MdiParent = Me
                        f.WindowState = FormWindowState.Maximized
                        f.Show()
                    End Try
                Else
                    frm.WindowState = FormWindowState.Maximized
                    frm.BringToFront()
                End If
            End If

        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.showform - Error: " & ex.Message)
        End Try
    End Sub


#End Region

    Private Sub WriteCustomerPersonalRecord(Optional ByVal noReset As Object = False)
        If Not IsNothing(frm1) Then frm1.WriteCustomerPersonalRecord(noReset)
    End Sub
    Private Sub WriteCustomerBusinessRecord()
        If Not IsNothing(frm2) Then frm2.WriteCustomerBusinessRecord()
    End Sub
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
        Try
            With e.Button
                Showform(.Tag)
            End With

        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.ToolBar1_ButtonClick - Error: " & ex.Message)
        End Try
    End Sub


#Region "Exit Form"

    Private Sub frmCustomerMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

            ' A page that refuses to close cancels the window close and is shown so the user can
            ' finish it.
            If frm1.AllowClose = False Then
                Showform("1")
                e.Cancel = True
                Exit Sub
            End If

            If Not (IsNothing(frm2)) Then
                If frm2.allowClose = False Then
                    Showform("2")
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' Reached only when both pages allow closing.
            CloseForms()

        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.frmCustomerMain_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub CloseIndividualForm(ByVal Frm As Object)
        Try
            Frm.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saves the personal page, closes every page and clears the references, then sends the
    ''' customer xref and GARSATRO new-customer calls. CloseIndividualForm swallows errors, so pages
    ''' never built are skipped. This runs on every window close, and also before a delete or a
    ''' merge.
    ''' </summary>
    Private Sub CloseForms()
        Try
            ' The save comes before the close so edits on the personal page are written.
            frm1.SaveRecord()
            CloseIndividualForm(frm1)
            CloseIndividualForm(frm2)
            CloseIndividualForm(frm3)
            CloseIndividualForm(frm4)
            CloseIndividualForm(frm5)
            CloseIndividualForm(frm6)
            CloseIndividualForm(frm7)
            CloseIndividualForm(frm8)
            CloseIndividualForm(frm9)
            CloseIndividualForm(frm14)
            CloseIndividualForm(frm16)
            CloseIndividualForm(frm99)
            CloseIndividualForm(frm100)

            Try
                frmLoyaltyCard.Close()
                frmLoyaltyCard = Nothing
            Catch
            End Try

            frm1 = Nothing
            frm2 = Nothing
            frm3 = Nothing
            frm4 = Nothing
            frm5 = Nothing
            frm6 = Nothing
            frm7 = Nothing
            frm14 = Nothing
            frm9 = Nothing
            frm16 = Nothing
            frm99 = Nothing
            frm100 = Nothing

            Dim d As New DorleVo.DmsRemotes
            Dim Arr As New PrideRel.DynamicArray
            Arr.Replace(1, MainCustomerId)
            Arr.Replace(2, CustomerId)
            ' The main id goes in position 1 and the full id in position 2.
            dms.CallProg("WIN.CUSTOMER.XREF", Arr)


            dms.CreateRecordOnly("GarsatroUpdate")
            dms.data("GarsatroUpdate", 1, 0, 0) = CustomerId
            dms.data("GarsatroUpdate", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            ' Sends the full CustomerId together with the user's branch.
            dms.CallProg("WIN.GARSATRO.NEW.CUSTOMER", dms.record("GarsatroUpdate"))
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.CloseForms - Error: " & ex.Message)
        End Try
    End Sub


#End Region

    Public Event contactCreated()

    Private Sub frm5_contactCreated() Handles frm5.contactCreated
        Try
            RaiseEvent contactCreated()
            ' Setting DialogResult on a form shown with ShowDialog closes it, so creating a
            ' contact ends the modal window with OK.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.frm5_contactCreated - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The main customer number is the part of CustomerId before the first dot, e.g. "12345.2"
    ''' gives "12345". An id with no dot comes back whole, as does one starting with "VL" or one
    ''' with a dot in first position (".5" stays ".5"). If reading CustomerId throws, for example
    ''' when it is Nothing, the error is logged and Nothing is returned.
    ''' </summary>
    Private ReadOnly Property MainCustomerId() As String
        Get
            Try
                If CustomerId.IndexOf(".") <> 0 AndAlso Not CustomerId.StartsWith("VL") Then
                    Return CustomerId.Split(".")(0)
                Else
                    Return CustomerId
                End If

            Catch ex As Exception
                writeDiagnostics("JalriTo.frmCustomerMain.MainCustomerId - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Private Sub frm5_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm5.Closed
        ' Cleared so that the next request builds a fresh contact page in the mode that request
        ' asks for.
        frm5 = Nothing
    End Sub

    Private Sub mnuPartsProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPartsProfile.Click
        Showform("90")
    End Sub

    Private Sub mnuServiceProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuServiceProfile.Click
        Showform("91")
    End Sub

    Private Sub mnuSalesProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalesProfile.Click
        Showform("92")
    End Sub

    Private Sub mnuMarketing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMarketing.Click
        Showform("93")
    End Sub

    Private Sub CancelUpdates()
        Try
            If clsDmsData.DmsMsgbox("Cancel Update", MsgBoxStyle.YesNo, "Customer") = MsgBoxResult.Yes Then
                If Not IsNothing(frm1) Then frm1.Cancel()
                If Not IsNothing(frm2) Then frm2.Cancel()
                If Not IsNothing(frm7) Then frm7.Cancel()
                If Not IsNothing(frm8) Then frm8.Cancel()
                If Not IsNothing(frm16) Then frm16.Cancel()
                If Not IsNothing(frm14) Then frm14.Cancel()
                If Not IsNothing(frm9) Then frm9.Cancel()
                If Not IsNothing(frm3) Then frm3.Cancel()

                ' NewCustomerCancelled becomes True only for windows opened as a new customer.
                If _isNewCustomer Then _NewCustomerCancelled = True
                cancelMIMETO = True

                ' Close still runs the Closing checks and CloseForms.
                Close()
            End If
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.CancelUpdates - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub savedata()
        Try
            ' Each open page is closed and rebuilt through Showform, so the personal and business
            ' pages are new instances before another module is loaded.
            If Not IsNothing(frm1) Then
                frm1.Close()
                frm1 = Nothing
                Showform("1")
            End If
            If Not IsNothing(frm2) Then
                frm2.Close()
                frm2 = Nothing
                Showform("2")
            End If
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.savedata - Error: " & ex.Message)
        End Try
    End Sub


#Region "PrintPages"

    Private Sub PrintCustomer()
        Try
            Dim docFunctions As New DmsObjects.Functions
            docFunctions.GetDocument("CUSTOMER", CustomerId, True, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.PrintCustomer - Error: " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub mnuSalesOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalesOrder.Click
        Try
            CreateSalesOrder()
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.mnuSalesOrder_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub CreateSalesOrder()
        Try

            savedata()
            ' The module is loaded by assembly and type name and used late bound. A load failure
            ' or a missing member surfaces as an exception and is logged.
            Dim fun As New Functions, load As Object = Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder")
            load.customerid = CustomerId
            load.create()
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.CreateSalesOrder - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub mnuWorkshopAppointment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWorkshopAppointment.Click
        Try
            CreateServiceAppointment()
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.mnuWorkshopAppointment_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub CreateServiceAppointment()
        Try
            savedata()
            Dim fun As New Functions, load As Object = Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")
            load.createappointment(CustomerId)
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.CreateServiceAppointment - Error: " & ex.Message)
        End Try
    End Sub


#Region "Button Press"

    Private Sub btnPersonal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPersonal.ItemClick
        Showform("1")
    End Sub

    Private Sub btnBusiness_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBusiness.ItemClick
        Showform("2")
    End Sub

    Private Sub btnVehicle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehicle.ItemClick
        Showform("3")
    End Sub

    Private Sub btnHistory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistory.ItemClick
        Showform("4")
    End Sub

    Private Sub btnRecordContact_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecordContact.ItemClick
        Showform("5")
    End Sub

    Private Sub btnUserDefined_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUserDefined.ItemClick
        Showform("14")
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Showform("17")
    End Sub

    Private Sub btnCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Showform("16")
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Showform("9")
    End Sub


    Private Sub btnPartsProfile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartsProfile.ItemClick
        Showform("90")
    End Sub

    Private Sub btnServiceProfile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServiceProfile.ItemClick
        Showform("91")
    End Sub

    Private Sub btnSalesProfile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesProfile.ItemClick
        Showform("92")
    End Sub

    Private Sub btnMarketingProfile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarketingProfile.ItemClick
        Showform("93")
    End Sub

    Private Sub btnServiceAppointment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServiceAppointment.ItemClick
        CreateServiceAppointment()
    End Sub

    Private Sub btnCreateQuote_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateQuote.ItemClick
        CreateSalesOrder()
    End Sub

    Private Sub btnCreateEnquiry_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateEnquiry.ItemClick
        Showform("94")
    End Sub
    Private Sub btnVehicleRequired_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehicleRequired.ItemClick
        Showform("6")
    End Sub


#End Region

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnDeleteCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteCustomer.ItemClick
        Try
            dms.CreateRecordOnly("check")
            dms.CreateRecordOnly("ResultOfCheck")
            dms.data("check", 1, 0, 0) = MainCustomerId
            dms.data("check", 2, 0, 0) = dms.data("Vehicle", 2, 0, 0)
            dms.record("ResultOfCheck") = dms.CallProg("WIN.CHECK.BEFORE.DELETE", dms.record("check"))
            ' A nonzero result blocks the deletion and is shown in the message as the job.
            If dms.data("ResultOfCheck", 1, 0, 0) <> 0 Then
                clsDmsData.DmsMsgbox("The vehicle with " & dms.data("check", 2, 0, 0) & " reg. number have a job (" & dms.data("ResultOfCheck", 1, 0, 0) & ") against him. Deleting customer is canceld.", MsgBoxStyle.Exclamation, "Transfer Vehicle")
                Exit Sub
            End If
            If DmsMsgbox("Delete this customer record?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then

                ' Pages are saved and closed, and the xref and GARSATRO calls run, before the delete
                ' call.
                CloseForms()

                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = MainCustomerId
                ' Prefixing "" turns a Nothing staff number into an empty string.
                dms.data("tmp", 2, 0, 0) = "" & TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.CallProg("WIN.CUSTOMER.DELETE", dms.record("tmp"))

                Me.Close()

            End If
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.btnDeleteCustomer_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoyaltyCard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoyaltyCard.ItemClick

        Showform("95")

    End Sub
    Private Sub btnAudit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAudit.ItemClick
        Showform("99")
    End Sub

    Private Sub bbtnJoinCust_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnJoinCust.ItemClick
        Try

            Dim newCustomerId As String = String.Empty
            Dim previousCustomerNumber As String = CustomerId
            If CustomerId = "" Then Exit Sub

            Dim fm As New frmCustomerSearch
            fm.btnNewCustomer.Enabled = False
            ' An Ignore or Yes result from the search both abandon the merge. Only other results
            ' go on to read fm.Customer.
            If fm.ShowDialog = DialogResult.Ignore Then
                fm.Dispose()
                fm = Nothing
                Exit Sub
            End If
            If fm.DialogResult = DialogResult.Yes Then
                fm.Dispose()
                fm = Nothing
                Exit Sub
            End If
            Try
                ' If the split throws, the raw value of fm.Customer is used.
                newCustomerId = fm.Customer.Split(".")(0)
            Catch
                newCustomerId = fm.Customer
            End Try

            previousCustomerNumber = CustomerId
            ' This strip also applies to ids starting with "VL", unlike MainCustomerId, so
            ' "VL12.3" becomes "VL12" here. A dot in first position leaves the id unchanged.
            If CustomerId.IndexOf(".") > 0 Then
                previousCustomerNumber = CustomerId.Split(".")(0)
            End If

            ' Main numbers are compared, so two ids that differ only after the dot count as the
            ' same record.
            If previousCustomerNumber = newCustomerId Then
                Dim msgText As String = String.Empty
                msgText = "It is not possible to merge the same Customer Record"
                clsDmsData.DmsMsgbox(msgText, MsgBoxStyle.Exclamation, "Merge Customer Records")
                Exit Sub
            End If


            Dim msg As String
            msg = "To prevent data corruption, the current record will be saved and closed " & ". Do you wish to continue?"
            If clsDmsData.DmsMsgbox(msg, MsgBoxStyle.YesNo, "Please Confirm") = MsgBoxResult.No Then Exit Sub

            dms.PleaseWait("Saving Current Data...")
            ' As the prompt says, the record is saved and every page closed before the merge data
            ' is read.
            CloseForms()
            dms.PleaseWaitClear()

            Dim partsMsg As String = String.Empty

            dms.CreateRecordOnly("mergefrom")
            dms.CreateRecordOnly("mergeinfo")
            ' The archiving id goes in field 1 and the kept id in field 2.
            dms.data("mergefrom", 1, 0, 0) = newCustomerId
            dms.data("mergefrom", 2, 0, 0) = previousCustomerNumber
            dms.record("mergeinfo") = dms.CallProg("WIN.CUSTOMER.GET.MERGE", dms.record("mergefrom"))

            Dim vehicleCount As Integer = 0
            Dim customerName As String = dms.data("mergeinfo", 1, 0, 0)
            Dim customerName2 As String = dms.data("mergeinfo", 2, 0, 0)

            Try
                ' Field 9 must parse as an integer before field 10 is read. If either fails to
                ' parse, the vehicle count stays 0 and no vehicle warning is added.
                Integer.Parse(dms.data("mergeinfo", 9, 0, 0))

                vehicleCount = Integer.Parse(dms.data("mergeinfo", 10, 0, 0))
            Catch

            End Try

            If vehicleCount > 0 Then
                partsMsg = "** NB There are currently "
                ' A count of 1 gives the ONE wording. A count of 3 gives "There are currently 3
                ' vehicle records...".
                If vehicleCount = 1 Then
                    partsMsg = "** NB There is currently ONE vehicle record attached to the customer being archived."
                Else
                    partsMsg &= vehicleCount & " vehicle records attched to the customer being archived."
                End If
            End If

            Dim nameText As String = customerName

            If customerName2 <> "" Then
                ' When both names are present they are joined with a backslash, e.g. "A\B". When
                ' only the second is present it is used alone.
                If nameText <> "" Then nameText &= "\"
                nameText &= customerName2
            End If

            Dim theMessage As String = "The following screen will present the details for " & nameText

            theMessage &= " in order to preserve any of their contact details, transferring "
            theMessage &= "them to the current customer record."

            If partsMsg <> "" Then theMessage &= Environment.NewLine & Environment.NewLine & partsMsg

            theMessage &= Environment.NewLine & Environment.NewLine & "Do you wish to proceed?"

            If clsDmsData.DmsMsgbox(theMessage, MsgBoxStyle.YesNo, "Confirm Merge") = MsgBoxResult.Yes Then
                Dim forma As New frmMergeCustomerRecords
                ' The record open in this window is kept, and the one picked in the search is
                ' archived.
                forma.KeepingID = previousCustomerNumber
                forma.ArchivingID = newCustomerId
                forma.MergeInfo = dms.record("mergeinfo").StringVal
                forma.ShowDialog()
                forma.Dispose()
            End If


        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.bbtnJoinCust_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Cancels the same pages as CancelUpdates, but with no prompt and no change to
    ''' NewCustomerCancelled or cancelMIMETO.
    ''' </summary>
    Private Sub frm3_CloseCustomer() Handles frm3.CloseCustomer
        If Not IsNothing(frm1) Then frm1.Cancel()
        If Not IsNothing(frm2) Then frm2.Cancel()
        If Not IsNothing(frm7) Then frm7.Cancel()
        If Not IsNothing(frm8) Then frm8.Cancel()
        If Not IsNothing(frm16) Then frm16.Cancel()
        If Not IsNothing(frm14) Then frm14.Cancel()
        If Not IsNothing(frm9) Then frm9.Cancel()
        If Not IsNothing(frm3) Then frm3.Cancel()

        Close()
    End Sub

    Private Sub btnViewVehicles_Click(sender As Object, e As EventArgs) Handles btnViewVehicles.Click
        Try
            Dim fm As New frmCustomerMultiVehicleSelect(MainCustomerId)
            fm.ShowDialog()
            If fm.DialogResult = DialogResult.Cancel Then
                Try
                    fm.Dispose()
                    fm = Nothing
                Catch
                End Try
                Exit Sub
            Else
                ' CustomerId takes the selected id and only the vehicle page is rebuilt. Pages
                ' already built keep the id they were given.
                CustomerId = fm.CustomerID

                Try
                    RegNo = fm.RegNo
                    fm.Dispose()
                    fm = Nothing
                Catch
                End Try
                If Not IsNothing(frm3) Then frm3.Dispose()
                frm3 = Nothing
                Showform("3")
            End If
        Catch ex As Exception
            writeDiagnostics("JalriTo.frmCustomerMain.btnViewVehicles_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim frm As New DorleVo.DmsNewFileLibrary
        frm.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.Customer
        frm.refershList(MainCustomerId)
        Dim dlg As New XtraDialogArgs(Nothing, frm, "Archive Documents", {Windows.Forms.DialogResult.OK}, 0)
        AddHandler dlg.Showing, AddressOf OnShowing
        XtraDialog.Show(dlg)
    End Sub
    Public Sub OnShowing(ByVal sender As Object, ByVal e As XtraMessageShowingArgs)
        ' The attachments dialog is shown without its OK button.
        e.Buttons(Windows.Forms.DialogResult.OK).Visible = False
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Showform("100")
    End Sub
    Private Sub frm3_VehicleIdChanged(NewCustomerId As String) Handles frm3.VehicleIdChanged
        ' Only CustomerId changes here. Pages already built keep the id they were given.
        CustomerId = NewCustomerId
    End Sub

    Private Sub BtnViewCIS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewCIS.ItemClick
        ShowCisForm()
    End Sub

    Private Sub ShowCisForm()
        ' _cisId is set only when the personal page has a CisId. Until then the button stays
        ' disabled.
        Using frm As New frmEnquiryCIS("", "", _cisId)
            frm.ShowDialog()
        End Using
    End Sub
    Private Async Function CreateNewEnquiry() As Task
        ' The personal record is written with noReset True and the business record is written
        ' before the enquiry is created for the main id.
        WriteCustomerPersonalRecord(True)
        WriteCustomerBusinessRecord()
        Dim objEnquiry As New Enquiry()
        Await objEnquiry.CreateEnquiryFromAction(MainCustomerId)
    End Function
End Class
