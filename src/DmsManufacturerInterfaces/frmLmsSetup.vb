' A setup form that loads the lead-management mapping grids and dealer settings through the shared
' dms record store, lets the user edit them, and saves them through an LmsSetupService. On Load,
' five loaders run concurrently. Most of them fetch code rows into a named record, turn those rows
' into a LookupItem list for a grid's lookup source, and then fill that grid with its mapping
' routine. On Shown, and whenever the branch lookup changes, the dealer settings record is
' refilled from the service. Save runs six service calls together and closes the form only if none
' of them throws.
Imports DorleVo
Imports PrideRel
Imports Navigator.Core.Common

Public Class frmLmsSetup
    ''' <summary>
    ''' Built from the same dms object the form uses, so the service and the grids share one record
    ''' store; it is used for both reading dealer settings and all saves.
    ''' </summary>
    Private ReadOnly _mappingService As LmsSetupService

    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _mappingService = New LmsSetupService(dms)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overrides Async Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        ' The dealer settings record must exist before PopulateAsync reads its key field and
        ' writes the fetched settings back into it.
        dms.CreateRecordOnly(LmsRecordName.LmsDealerSettings)
        Await PopulateAsync()
    End Sub

    Private Async Sub frmLmsSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any loader that throws surfaces here and is only written to diagnostics, and the
            ' other grids may still be filled. With ConfigureAwait(False), the code after this
            ' await is not guaranteed to resume on the UI thread.
            Await Task.WhenAll(New List(Of Task) From {
                GetLeadTypeMappingsAsync(),
                GetEntryChannelMappingsAsync(),
                GetLeadOriginsAsync(),
                GetCustomerContactMappingsAsync(),
                GetLostSaleMappingsAsync()
            }).ConfigureAwait(False)
        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " & ex.Message)
        End Try
    End Sub

    Private Async Function GetLeadTypeMappingsAsync() As Task
        dms.CreateRecordOnly(LmsRecordName.LeadTypes)
        dms.CreateRecordOnly(LmsRecordName.LeadTypeCodes)

        ' The routine's result replaces the whole codes record; the lead types record is passed to
        ' it as the argument.
        dms.Record(LmsRecordName.LeadTypeCodes) = Await dms.CallProgAsync(RoutineCatalog.GetLeadTypeCodes, dms.Record(LmsRecordName.LeadTypes))
        Dim dcnt As Integer = dms.Dcount(LmsRecordName.LeadTypeCodes)
        Dim lookupData As New List(Of LookupItem)
        ' Rows 1 and 2 are skipped, and each later row gives field 1 as the Id and field 2 as the
        ' Description. For example, a Dcount of 5 yields three items from rows 3 to 5, while a
        ' Dcount below 3 leaves the list empty.
        For i As Integer = 3 To dcnt
            lookupData.Add(New LookupItem With {
                            .Id = dms.Data(LmsRecordName.LeadTypeCodes, i, 1),
                            .Description = dms.Data(LmsRecordName.LeadTypeCodes, i, 2)
                        })
        Next
        ' The lookup source is assigned before the grid is populated from the mapping routine.
        dmsReportLeadTypes.LookupDataSource = lookupData
        Await dmsReportLeadTypes.PopulateCallAsync(RoutineCatalog.GetLeadTypeMappings, dms.Record(LmsRecordName.LeadTypes))
    End Function

    Private Async Function GetLostSaleMappingsAsync() As Task
        dms.CreateRecordOnly(LmsRecordName.LostSaleTypes)
        dms.CreateRecordOnly(LmsRecordName.LostSaleCodes)

        dms.Record(LmsRecordName.LostSaleCodes) = Await dms.CallProgAsync(RoutineCatalog.GetLostSaleCodes, dms.Record(LmsRecordName.LostSaleTypes))
        Dim dcnt As Integer = dms.Dcount(LmsRecordName.LostSaleCodes)
        Dim lookupData As New List(Of LookupItem)
        For i As Integer = 3 To dcnt
            lookupData.Add(New LookupItem With {
                            .Id = dms.Data(LmsRecordName.LostSaleCodes, i, 1),
                            .Description = dms.Data(LmsRecordName.LostSaleCodes, i, 2)
                        })
        Next
        dmsReportLostSale.LookupDataSource = lookupData
        Await dmsReportLostSale.PopulateCallAsync(RoutineCatalog.GetLostSaleTypeMappings, dms.Record(LmsRecordName.LostSaleTypes))
    End Function

    Private Async Function GetCustomerContactMappingsAsync() As Task
        ' Unlike the other loaders, this one builds no lookup list and uses a literal record name
        ' and routine name.
        dms.CreateRecordOnly("CUSTOMERCONTACT")
        Await dmsReportCustomerContacts.PopulateCallAsync("WIN.VW.LMS.CUSTOMERCONTACTS.GET", dms.Record("CUSTOMERCONTACT"))
    End Function

    Private Async Function GetEntryChannelMappingsAsync() As Task
        dms.CreateRecordOnly(LmsRecordName.EntryChannels)
        dms.CreateRecordOnly(LmsRecordName.EnquirySources)

        ' The enquiry sources routine receives the "Data" record, not the entry channels record
        ' created above.
        dms.Record(LmsRecordName.EnquirySources) = Await dms.CallProgAsync(RoutineCatalog.GetEnquirySources, dms.Record("Data"))
        Dim dcnt As Integer = dms.Dcount(LmsRecordName.EnquirySources)
        Dim lookupData As New List(Of LookupItem)
        For i As Integer = 3 To dcnt
            lookupData.Add(New LookupItem With {
                            .Id = dms.Data(LmsRecordName.EnquirySources, i, 1),
                            .Description = dms.Data(LmsRecordName.EnquirySources, i, 2)
                        })
        Next
        dmsReportEntryChannels.LookupDataSource = lookupData
        Await dmsReportEntryChannels.PopulateCallAsync(RoutineCatalog.GetEntryChannels, dms.Record(LmsRecordName.EntryChannels))

    End Function

    Private Async Function GetLeadOriginsAsync() As Task
        dms.CreateRecordOnly(LmsRecordName.LeadOrigins)
        dms.CreateRecordOnly(LmsRecordName.EnquiryOrigins)

        dms.Record(LmsRecordName.EnquiryOrigins) = Await dms.CallProgAsync(RoutineCatalog.GetEnquiryOrigins, dms.Record(LmsRecordName.LeadOrigins))
        Dim dcnt As Integer = dms.Dcount(LmsRecordName.EnquiryOrigins)
        Dim lookupData As New List(Of LookupItem)
        For i As Integer = 3 To dcnt
            lookupData.Add(New LookupItem With {
                            .Id = dms.Data(LmsRecordName.EnquiryOrigins, i, 1),
                            .Description = dms.Data(LmsRecordName.EnquiryOrigins, i, 2)
                        })
        Next
        dmsReportLeadOrigins.LookupDataSource = lookupData
        Await dmsReportLeadOrigins.PopulateCallAsync(RoutineCatalog.GetLeadOriginMappings, dms.Record(LmsRecordName.LeadOrigins))
    End Function

    Private Async Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The six saves run concurrently in no fixed order. If one throws, the form stays open
            ' and the error is logged, but saves that already finished are not undone.
            Await Task.WhenAll(New List(Of Task) From {
                _mappingService.SetDealerSettings(dms.Record(LmsRecordName.LmsDealerSettings)),
                _mappingService.SaveEntryChannelMappingsAsync(dmsReportEntryChannels),
                _mappingService.SaveLostSaleMappingsAsync(dmsReportLostSale),
                _mappingService.SaveLeadOriginMappingsAsync(dmsReportLeadOrigins),
                _mappingService.SaveCustomerContactMappingsAsync(dmsReportCustomerContacts),
                _mappingService.SaveLeadTypeMappingsAsync(dmsReportLeadTypes)
            })

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("Error saving Setup form: " & ex.Message)
        End Try
    End Sub

    Private Async Function PopulateAsync() As Task
        ' The settings are looked up by field 0 of row 1 of the current settings record, and the
        ' result replaces the entire record.
        dms.Record(LmsRecordName.LmsDealerSettings) = Await _mappingService.GetDealerSettings(dms.Data(LmsRecordName.LmsDealerSettings, 1, 0))

    End Function

    ''' <summary>
    ''' Changing the branch re-reads the dealer settings through the same path used when the form is
    ''' shown.
    ''' </summary>
    Private Async Sub dmsLookupBranch_DmsChanged() Handles dmsLookupBranch.DmsChanged
        Await PopulateAsync()

    End Sub
End Class
