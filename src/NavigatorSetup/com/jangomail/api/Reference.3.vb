Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMembers_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_RenameCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_RenameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ImportGroupMembersFromData2CompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromData2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ImportGroupMembersFromDataCompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromDataCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ImportGroupMembersFromFile2CompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromFile2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ImportGroupMembersFromFileCompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub IsMemberInGroupCompletedEventHandler(ByVal sender As Object, ByVal e As IsMemberInGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub MergeEmailListsCompletedEventHandler(ByVal sender As Object, ByVal e As MergeEmailListsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub PauseMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As PauseMassEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetAccountUsage_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAccountUsage_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetAccountUsage_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAccountUsage_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetAllClicks_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetAllClicks_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetAllClicks_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_String2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_XML2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_String2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_XML2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetForwards_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetForwards_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetForwards_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSet2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSet3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSet3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_String2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_String3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_String3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XML2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XML3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XML3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetOpens_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetOpens_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetOpens_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetPageViews_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetPageViews_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetPageViews_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipients_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipients_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetRecipients_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetReplies_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetReplies_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetReplies_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSMTPLogCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSMTPLogCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSMTPLog_TransactionalCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSMTPLog_TransactionalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSentMessageCountCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSentMessageCountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_String2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_XML2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetReport_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetReport_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ResumeMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ResumeMassEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SMTPRelay_AddIPCompletedEventHandler(ByVal sender As Object, ByVal e As SMTPRelay_AddIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SMTPRelay_DeleteIPCompletedEventHandler(ByVal sender As Object, ByVal e As SMTPRelay_DeleteIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMassEmailPrevious2CompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailPrevious2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMassEmailPreviousCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailPreviousCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMassEmailRawCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailRawCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendTransactionalEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendTransactionalEmailFromTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailFromTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendTransactionalEmailRawCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailRawCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Settings_ExternallyLaunchedEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As Settings_ExternallyLaunchedEmailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub TransactionalGroups_RenameCompletedEventHandler(ByVal sender As Object, ByVal e As TransactionalGroups_RenameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UploadAssetCompletedEventHandler(ByVal sender As Object, ByVal e As UploadAssetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UploadAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As UploadAttachmentCompletedEventArgs)
    
End Namespace
