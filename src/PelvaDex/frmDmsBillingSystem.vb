' Shows a customer list fetched through a server call and acts as a launcher that opens modal
' dialogs for billing, training, relicensing, implementation and transaction work. Loading the
' form and pressing the include-old toggle both run populate. Populate writes the _includeOld flag
' as "1" or "0" into a record named "junk" and passes that record to rptCustomers with the call
' name "WIN.DMS.CUSTOMER.LIST". Selecting a row opens frmJalriToSetup for that customer, and
' btnSetup opens the same form with "New". Most handlers catch exceptions and log them through
' WriteDiagnostics.
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DmsObjects
Imports Navigator.Core.Common


Public Class frmDmsBillingSystem
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' This flag is shared by populate and the BarButtonItem2 toggle. It starts False, so the first
    ''' load sends "0".
    ''' </summary>
    Private _includeOld As Boolean = False

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub rptCustomers_RowSelected(RowNo As Integer) Handles rptCustomers.RowSelected
        Try
            ' Column 0 of the selected row holds the customer id that frmJalriToSetup opens.
            Dim uId As String = rptCustomers.Item(RowNo, 0)
            Dim alForm As New frmJalriToSetup(uId)
            ' ShowDialog blocks until the setup form closes. The list is not repopulated
            ' afterwards.
            alForm.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_rptCustomers_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetup.ItemClick
        Try
            ' The literal "New" goes to the same constructor that row selection feeds with a
            ' customer id.
            Dim alForm As New frmJalriToSetup("New")
            alForm.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnSetup_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The handler is Async Sub so that loading the list does not block the UI thread. Failures
    ''' inside populate are logged there rather than raised here.
    ''' </summary>
    Private Async Sub frmDmsBillingSystem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await populate()
    End Sub

    Private Async Function populate() As Threading.Tasks.Task(Of Threading.Tasks.Task())
        Try

            ' The "junk" record only carries the request parameter. Position (1,0,0) holds the
            ' include-old flag that the customer-list call receives.
            dms.CreateRecordOnly("junk")
            If _includeOld Then
                dms.Data("junk", 1, 0, 0) = "1"
            Else
                dms.Data("junk", 1, 0, 0) = "0"
            End If
            ' Example: after one press of the toggle, _includeOld is True, so the record carries
            ' "1" and the list is fetched again with that value.
            Await rptCustomers.PopulateCallAsync("WIN.DMS.CUSTOMER.LIST", dms.Record("junk"), False)

        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_frmDmsBillingSystem_Load - Error: " & ex.Message, Nothing)
        End Try

    End Function

    Private Sub btnExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExport.ItemClick
        Try
            ' The export covers whatever rptCustomers currently holds. It therefore follows the
            ' flag used by the last populate.
            rptCustomers.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnExport_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDmsBilling_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDmsBilling.ItemClick
        Try
            Dim alForm As New frmDmsMonthlyBilling
            alForm.ShowDialog()


        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnDmsBilling_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCreateTraining_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateTraining.ItemClick
        Try
            Dim alForm As New frmDmsTrainingLog
            alForm.ShowDialog()


        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnCreateTraining_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnActiveTrainingLogs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActiveTrainingLogs.ItemClick
        Try
            Dim alForm As New frmDmsTrainingProgress
            alForm.ShowDialog()


        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnActiveTrainingLogs_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRelicence_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelicence.ItemClick
        Try
            Dim alForm As New frmDmsRelicence
            alForm.ShowDialog()


        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnRelicence_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' This button opens the implementation system dialog, although its log message repeats
            ' the relicence label.
            Dim alForm As New frmDmsImplementationSystem
            alForm.ShowDialog()


        Catch ex As Exception
            WriteDiagnostics("frmDmsBillingSystem_btnRelicence_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnTransactionBillingSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransactionBillingSetup.ItemClick
        Try
            Dim alForm As New frmDmsTransactionSetup
            alForm.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnTransactionBilling_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransactionBilling.ItemClick
        Try
            Dim alForm As New frmDmsTransactionBilling
            alForm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim alForm As New frmDmsBillAdditionalItems
        alForm.ShowDialog()
    End Sub

    Private Async Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Each press flips _includeOld and sets the button's Down state to match, so a pressed
        ' button means the flag is True. Example: False becomes True with Down True, and a second
        ' press returns both to False. The list is then rebuilt with the new flag.
        If _includeOld Then
            _includeOld = False
            BarButtonItem2.Down = False
        Else
            _includeOld = True
            BarButtonItem2.Down = True
        End If

        Await populate()
    End Sub
End Class
