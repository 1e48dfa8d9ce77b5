''' <summary>
''' Holds a single Response element rather than a list of results.
''' </summary>
Public Class FgaLeadResponses
    Public Response As FgaLeadResponseItem
End Class
Public Class FgaLeadResponseItem
    Public LeadId As String ' DMS Lead Id
    Public CrmLeadId As String ' CDK Lead Id
    Public ResponseCode As String ' Result of lead submit process
    Public Position As String ' The lead submitted to the OEM
    Public ErrorMessage As String ' error info or additional information
End Class
