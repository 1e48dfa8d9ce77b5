' Supplies fixed record-name strings as public functions, grouped by interface, so callers share
' one spelling of each name. Each function takes no arguments and returns the same literal on
' every call, with no state or call order involved.
Imports DorleVo

Public Module LmsRecordName

#Region "LeadTypeMapping"
    Public Function LeadTypeMappings() As String
        Return "LEADTYPE_MAPPINGS"
    End Function
#End Region

#Region "LmsDealerSettings Interface"
    ''' <summary>
    ''' The literal itself is the name callers get, so changing the spelling changes the name used
    ''' everywhere this function is called.
    ''' </summary>
    Public Function LmsDealerSettings() As String
        Return "LMS_DEALERSETTINGS"
    End Function
#End Region

#Region "LeadTypes Interface"
    Public Function LeadTypes() As String
        Return "LEAD_TYPES"
    End Function

    ''' <summary>
    ''' LEADTYPE_CODES and LEAD_TYPES differ only in word order and underscores, so pick the
    ''' function rather than retyping either literal.
    ''' </summary>
    Public Function LeadTypeCodes() As String
        Return "LEADTYPE_CODES"
    End Function
#End Region

#Region "EnquirySources Interface"
    Public Function EnquirySources() As String
        Return "ENQUIRYSOURCES"
    End Function

    Public Function EntryChannels() As String
        Return "ENTRYCHANNELS"
    End Function

    Public Function EntryChannelMappings() As String
        Return "ENTRYCHANNELMAPPINGS"
    End Function

    Public Function EnquiryOrigins() As String
        Return "ENQUIRY_ORIGINS"
    End Function
#End Region

#Region "LeadOrigins Interface"
    Public Function LeadOrigins() As String
        Return "LEADORIGINS"
    End Function

    Public Function LeadOriginMappings() As String
        Return "LEADORIGINMAPPINGS"
    End Function
#End Region

#Region "LostSaleTypes Interface"
    Public Function LostSaleTypes() As String
        Return "LOSTSALETYPES"
    End Function

    Public Function LostSaleCodes() As String
        Return "LOSTSALE_CODES"
    End Function

    Public Function LostSaleMappings() As String
        Return "LOSTSALE_MAPPINGS"
    End Function
#End Region

#Region "LMS Interface"
    Public Function LmsQueued() As String
        Return "LMS_QUEUED"
    End Function

#End Region

#Region "LVW.LEADS.TOREPLAY Interface"
    Public Function LeadsToReplay() As String
        Return "LEADS_TOREPLAY"
    End Function

#End Region

End Module
