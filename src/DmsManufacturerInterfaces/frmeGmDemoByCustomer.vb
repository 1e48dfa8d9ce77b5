''' <summary>
''' Shows the demo bookings for one enquiry. On load it reads this branch's GARSATRO.LOGIN
''' parameters into the "GarsatroLogin" record. It then asks the demo web service for bookings
''' matching field 1 of the "Enquiry" record and passes the reply to DmsReport1. The Enquiry
''' property should be set before the form loads, because the load handler reads it. The add button
''' passes that same record to frmeGMDemoBook.
''' </summary>
Public Class frmeGmDemoByCustomer
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Private Sub frmeGmDemoByCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Fields 1 and 2 of this branch's GARSATRO.LOGIN record are the first two arguments of
            ' every service call.
            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & TalvoTia.frmDmsBase.dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Exact)

            ' This call must come after createrecord, because populateDemos reads the login fields
            ' that createrecord loads.
            populateDemos()

        Catch ex As Exception
            ' Errors are logged and not rethrown, so the form still opens with an empty report.
            WriteDiagnostics("frmeGmDemoByCustomer_frmeGmDemoByCustomer_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property Enquiry() As PrideRel.DynamicArray
        Get

            Return dms.get_record("Enquiry")

        End Get
        Set(ByVal value As PrideRel.DynamicArray)

            ' Creates the "Enquiry" record, then fills it with value; populateDemos and
            ' btnAddDemo_Click both read it back from dms by this name.
            dms.CreateRecordOnly("Enquiry")

            dms.set_record("Enquiry", value)

        End Set
    End Property

    Private Sub populateDemos()
        Try
            Dim svc As New com.bribetor.demowebservice.egmdemologv2Service

            dms.CreateRecordOnly("XmlString")
            ' The service reply is a plain string, so it is stored in the "XmlString" record to be
            ' passed on as a record.
            dms.get_record("XmlString").StringVal = svc.getdemobookingsbyextdburn(dms.get_data("GarsatroLogin", 1, 0, 0), dms.get_data("GarsatroLogin", 2, 0, 0), dms.get_data("Enquiry", 1, 0, 0))

            Me.DmsReport1.PopulateCallAsync("WIN.GARSATRO.DEMOS.BY.CUSTOMER", dms.get_record("XmlString"), False)


        Catch ex As Exception
            WriteDiagnostics("frmeGmDemoByCustomer_populateDemos - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnAddDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDemo.Click

        Try
            ' The booking form shares this form's Enquiry record rather than taking separate
            ' fields.
            Dim demoBook As New frmeGMDemoBook(dms.get_record("Enquiry"))
            demoBook.ShowDialog()
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            demoBook.Dispose()


        Catch ex As Exception
            WriteDiagnostics("frmeGmDemoByCustomer_btnAddDemo_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub
End Class
