' Reads and saves dealer lead-management settings in the DMS by filling named records in a shared
' clsDmsData instance and passing them to server routines. Each save method creates one record,
' copies a two-column DmsReport into it row by row, and then hands the whole record to one routine
' in a single call. Reading dealer settings follows the same pattern, but it also keeps the
' routine's reply in a second record and returns that. Record names are fixed, so repeated calls
' of a method on one instance reuse the same record name.
Imports DorleVo
Imports PrideRel
Imports Navigator.Core.Common

Public Class LmsSetupService

    ''' <summary>
    ''' The caller's record store. Every record built here is created and read by name inside it.
    ''' </summary>
    Private ReadOnly _dms As clsDmsData

    Sub New(ByRef dms As clsDmsData)
        _dms = dms
    End Sub

    ' Read the dealer settings for a branch
    Public Async Function GetDealerSettings(branchNo As String) As Task(Of DynamicArray)
        Dim lookupRecord As String = "dealerLookup"
        Dim resultRecord As String = "dealerSettingsResult"
        _dms.CreateRecordOnly(resultRecord)
        _dms.CreateRecordOnly(lookupRecord)
        ' The branch number goes in attribute 1 of the lookup record, which is the only input the
        ' routine receives.
        _dms.Data(lookupRecord, 1, 0, 0) = branchNo
        ' The reply is stored under the result name and then read back, so the returned array is
        ' whatever that record holds after the call.
        _dms.Record(resultRecord) = Await _dms.CallProgAsync(RoutineCatalog.GetDealerSettings, _dms.Record(lookupRecord))
        Return _dms.Record(resultRecord)
    End Function

    ' Save the dealer settings
    Public Async Function SetDealerSettings(record As DynamicArray) As Task
        Await _dms.CallProgAsync(RoutineCatalog.SaveDealerSettings, record)
    End Function

    ' Save the LeadOrigin Mappings
    Public Async Function SaveLeadOriginMappingsAsync(dmsReportLeadOrigins As DmsReport) As Task

        _dms.CreateRecordOnly(LmsRecordName.LeadOriginMappings)
        For i = 0 To dmsReportLeadOrigins.DataRowCount - 1
            ' Report row i goes to value position i+1 in both attributes, so row 0 fills value 1
            ' and row 2 fills value 3. This keeps each pair aligned across attributes 1 and 2. An
            ' empty report skips the loop and sends the record as created.
            _dms.Data(LmsRecordName.LeadOriginMappings, 1, i + 1, 0) = dmsReportLeadOrigins(i, "Vw Lead Origin")
            _dms.Data(LmsRecordName.LeadOriginMappings, 2, i + 1, 0) = dmsReportLeadOrigins(i, "Enquiry Origin")
        Next
        Await _dms.CallProgAsync(RoutineCatalog.SetLeadOriginMappings, _dms.Record(LmsRecordName.LeadOriginMappings))
    End Function

    ' Save the CustomerContactMapping Mappings
    Public Async Function SaveCustomerContactMappingsAsync(dmsReportCustomerContactMappings As DmsReport) As Task

        ' Unlike the other save methods, this one names its record and routine with literal
        ' strings rather than LmsRecordName and RoutineCatalog.
        _dms.CreateRecordOnly("CUSTOMERCONTACTMAPPINGS")
        For i = 0 To dmsReportCustomerContactMappings.DataRowCount - 1
            _dms.Data("CUSTOMERCONTACTMAPPINGS", 1, i + 1, 0) = dmsReportCustomerContactMappings(i, "Vw Lead Origin")
            _dms.Data("CUSTOMERCONTACTMAPPINGS", 2, i + 1, 0) = dmsReportCustomerContactMappings(i, "Enquiry Type")
        Next
        Await _dms.CallProgAsync("WIN.VW.LMS.CUSTOMERCONTACTS.SET", _dms.Record("CUSTOMERCONTACTMAPPINGS"))
    End Function

    ' Save the LostSaleMappings Mappings
    Public Async Function SaveLostSaleMappingsAsync(dmsReportLostSale As DmsReport) As Task

        _dms.CreateRecordOnly(LmsRecordName.LostSaleMappings)
        For i = 0 To dmsReportLostSale.DataRowCount - 1
            ' Cells are read by their heading text. The status goes in attribute 1 and the reason
            ' in attribute 2.
            _dms.Data(LmsRecordName.LostSaleMappings, 1, i + 1, 0) = dmsReportLostSale(i, "Vw Status")
            _dms.Data(LmsRecordName.LostSaleMappings, 2, i + 1, 0) = dmsReportLostSale(i, "Lost Sale Reason")
        Next
        Await _dms.CallProgAsync(RoutineCatalog.SetLostSaleTypeMappings, _dms.Record(LmsRecordName.LostSaleMappings))
    End Function

    'Save the EntryChannel Mappings
    Public Async Function SaveEntryChannelMappingsAsync(dmsReportEntryChannels As DmsReport) As Task

        _dms.CreateRecordOnly(LmsRecordName.EntryChannelMappings)
        For i = 0 To dmsReportEntryChannels.DataRowCount - 1
            ' The same row-to-value layout as the other mappings, with the entry channel in
            ' attribute 1 and the enquiry source in attribute 2.
            _dms.Data(LmsRecordName.EntryChannelMappings, 1, i + 1, 0) = dmsReportEntryChannels(i, "Vw Entry Channel")
            _dms.Data(LmsRecordName.EntryChannelMappings, 2, i + 1, 0) = dmsReportEntryChannels(i, "Enquiry Source")
        Next
        Await _dms.CallProgAsync(RoutineCatalog.SetEntryChannels, _dms.Record(LmsRecordName.EntryChannelMappings))
    End Function

    'Save the LeadType Mappings
    Public Async Function SaveLeadTypeMappingsAsync(dmsReportLeadTypes As DmsReport) As Task

        _dms.CreateRecordOnly(LmsRecordName.LeadTypeMappings)
        For i = 0 To dmsReportLeadTypes.DataRowCount - 1
            ' The lead type goes in attribute 1 and the enquiry type in attribute 2, one value
            ' position per report row.
            _dms.Data(LmsRecordName.LeadTypeMappings, 1, i + 1, 0) = dmsReportLeadTypes(i, "Vw Type")
            _dms.Data(LmsRecordName.LeadTypeMappings, 2, i + 1, 0) = dmsReportLeadTypes(i, "Enquiry Type")
        Next
        Await _dms.CallProgAsync(RoutineCatalog.SetLeadTypeMappings, _dms.Record(LmsRecordName.LeadTypeMappings))
    End Function


End Class
