' Declares the fields and events of JangoMail, a SOAP client class that inherits
' SoapHttpClientProtocol, so the base class does the request serialization, the HTTP exchange and
' the raising of a SoapException when a fault comes back, for calls bound to the JangoMailSoap
' binding. Private SendOrPostCallback fields and public events follow the same operation names in
' the same order, so each callback slot lines up with the Completed event for its operation. The
' callback fields start as Nothing and the Boolean flag starts as False until something assigns
' them. Option Strict Off allows late binding and implicit narrowing conversions, while Option
' Explicit On still requires every variable to be declared. Events declared with Public Event can
' only be raised with RaiseEvent from inside JangoMail itself; derived classes and outside code
' can only subscribe to them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="JangoMailSoap", [Namespace]:="http://api.jangomail.com/")>  _
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback slot for GetTransactionalIDsFromRelayID, paired with the
        ''' GetTransactionalIDsFromRelayIDCompleted event. A SendOrPostCallback is a Sub that takes
        ''' one Object state argument. That is the shape SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted expect, so a completion routed through it can be
        ''' marshalled back to the context that started the call.
        ''' </summary>
        Private GetTransactionalIDsFromRelayIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every field here, it holds Nothing until it is assigned. Invoking it directly
        ''' before then would throw a NullReferenceException, so code that uses it must test for
        ''' Nothing or assign it first.
        ''' </summary>
        Private GetViewAsWebPageURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Naming rule kept by the fields below: the operation name plus OperationCompleted for the
        ''' callback, and the operation name plus Completed for the event. Keeping both names in
        ''' step when an operation is added or renamed is what makes each callback traceable to its
        ''' event.
        ''' </summary>
        Private GetSpamScoreOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These are instance fields, not Shared, so each JangoMail object holds its own callbacks.
        ''' Two client instances running uploads at the same time never overwrite each other's slot.
        ''' </summary>
        Private UploadAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the attachment callback above, so completions of UploadAsset and
        ''' UploadAttachment never share a delegate, and each feeds only its own event.
        ''' </summary>
        Private UploadAssetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The String, Dataset and XML variants of one report each get their own field. Completions
        ''' of different variants therefore never share a callback, and subscribers choose the
        ''' result shape by picking the matching event.
        ''' </summary>
        Private Reports_Transactional_GetSingleEmailStats_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Dataset here and DataSet in other names differ only in letter case. Visual Basic
        ''' identifiers are case-insensitive, so a new field whose name matched an existing one
        ''' except for case would be a duplicate declaration and fail to compile.
        ''' </summary>
        Private Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start of the transactional opens, clicks and recipients report callbacks, one per result
        ''' shape, each matched in the same position by an event further down.
        ''' </summary>
        Private Reports_Transactional_GetOpens_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetOpens_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetOpens_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Clicks variants mirror the opens variants above in order: DataSet, XML, then String.
        ''' </summary>
        Private Reports_Transactional_GetClicks_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetClicks_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetClicks_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the DataSet and XML recipients callbacks sit here; the String variant of this
        ''' report is declared further down after the transactional group fields.
        ''' </summary>
        Private Reports_Transactional_GetRecipients_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetRecipients_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bounce report callbacks for a transactional group. The unsuffixed trio here and the trio
        ''' ending in 2 below are distinct members with distinct events, so handling one does not
        ''' cover the other.
        ''' </summary>
        Private Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fields ending in 2 are separate members from the unsuffixed ones, each paired with its
        ''' own event ending in 2Completed.
        ''' </summary>
        Private Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks for transactional group management: delete, rename and ID lookup each hold
        ''' their own slot.
        ''' </summary>
        Private DeleteTransactionalGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TransactionalGroups_RenameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionalGroupIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Declared apart from its DataSet and XML siblings. Field order has no effect on
        ''' behaviour, and the event list follows the same order, so the pairing still holds.
        ''' </summary>
        Private Reports_Transactional_GetRecipients_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendTransactionalEmail, SendTransactionalEmailRaw and SendTransactionalEmailFromTemplate
        ''' each get a separate slot, so a pending completion of one send form cannot reach the
        ''' event of another.
        ''' </summary>
        Private SendTransactionalEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendTransactionalEmailRawOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddTransactionalGroup sits between the Raw and FromTemplate send callbacks, matching the
        ''' event order below.
        ''' </summary>
        Private AddTransactionalGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendTransactionalEmailFromTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group membership queries: member count and membership test each have a callback of their
        ''' own.
        ''' </summary>
        Private GetGroupMemberCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsMemberInGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four import callbacks, covering Data, Data2, File and File2, each backing a distinct
        ''' Completed event. Adding another import form means adding both a field and an event under
        ''' the naming rule.
        ''' </summary>
        Private ImportGroupMembersFromDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromData2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromFile2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' For the campaign recipients report the String variant comes first, then DataSet and XML.
        ''' Order differs between reports but carries no meaning.
        ''' </summary>
        Private Reports_GetRecipients_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipients_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipients_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Campaign-level opens and clicks report callbacks, one per result shape, in the order
        ''' DataSet, XML, String.
        ''' </summary>
        Private Reports_GetOpens_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetOpens_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetOpens_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAllClicks_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAllClicks_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAllClicks_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Clicks-by-URL callbacks are kept apart from the all-clicks trio above, so the two
        ''' reports raise separate events.
        ''' </summary>
        Private Reports_GetClicksByURL_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetClicksByURL_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetClicksByURL_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Complaints report callbacks; Dataset is spelled with a lower-case s here, which Visual
        ''' Basic treats as the same spelling for identifier-matching purposes.
        ''' </summary>
        Private Reports_GetComplaintsByCampaign_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks for listing groups in each of the three result shapes.
        ''' </summary>
        Private Groups_GetList_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetList_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetList_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribes-by-campaign callbacks run DataSet, String, XML, a different order from the
        ''' bounce trio that follows.
        ''' </summary>
        Private Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Campaign bounce callbacks, again split into an unsuffixed trio and a trio ending in 2,
        ''' giving six independent slots.
        ''' </summary>
        Private Reports_GetBouncesByCampaign_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Forwards and replies report callbacks, three each.
        ''' </summary>
        Private Reports_GetForwards_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetForwards_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetForwards_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Mass email information callbacks, with the same unsuffixed and 2 split as the bounce
        ''' reports: six slots, six events.
        ''' </summary>
        Private Reports_GetMassEmailInformation_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribes-all callbacks, six slots, with String placed before XML in both trios.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bulk member removal callbacks: delete-all and delete-bulk stay distinct, so a subscriber
        ''' to one is not notified for the other.
        ''' </summary>
        Private Groups_DeleteAllMembersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_DeleteBulkMembersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Single-member lookups by address, then by ID, each in DataSet and XML form; no String
        ''' variant is declared for these.
        ''' </summary>
        Private Groups_GetMember_ByAddress_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMember_ByAddress_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMember_ByID_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Placed between the by-ID DataSet and XML callbacks. The event list keeps the same
        ''' placement, so the positional pairing with events is preserved.
        ''' </summary>
        Private Reports_GetSentMessageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMember_ByID_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Member listing callbacks in DataSet, String and XML form.
        ''' </summary>
        Private Groups_GetMembers_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMembers_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMembers_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pause and resume of a mass email each have their own slot, so the two completions can be
        ''' told apart by which event fires.
        ''' </summary>
        Private PauseMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResumeMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Page view and mailbox-full report callbacks, spelled with Dataset in lower case like the
        ''' complaints report.
        ''' </summary>
        Private Reports_GetPageViews_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetPageViews_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetPageViews_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMailboxFull_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMailboxFull_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMailboxFull_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Rename for ordinary groups, separate from the TransactionalGroups_Rename callback near
        ''' the top of the list.
        ''' </summary>
        Private Groups_RenameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SMTP log callbacks for campaign and transactional mail are separate fields with separate
        ''' events.
        ''' </summary>
        Private Reports_GetSMTPLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSMTPLog_TransactionalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for AuthenticateUser; its completion is reported only through
        ''' AuthenticateUserCompleted.
        ''' </summary>
        Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Recipient actions and survey responses report callbacks, three result shapes each.
        ''' </summary>
        Private Reports_GetRecipientActions_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipientActions_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipientActions_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSurveyResponses_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSurveyResponses_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSurveyResponses_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A single String callback; no DataSet or XML counterpart is declared for this report.
        ''' </summary>
        Private GetMassEmailReport_Multiple_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Relay IP add and delete callbacks are kept apart, so each change reports through its own
        ''' event.
        ''' </summary>
        Private SMTPRelay_AddIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SMTPRelay_DeleteIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks for list merge, custom-ID lookup, account creation and local database profile
        ''' creation, one slot each.
        ''' </summary>
        Private MergeEmailListsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionalIDsFromCustomIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateLocalDBProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribe and bounce list entries each have add, check and delete callbacks, six slots
        ''' in total, every one with its own Completed event.
        ''' </summary>
        Private AddUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group creation and mass email status callbacks; status by custom campaign ID has a slot
        ''' separate from plain status.
        ''' </summary>
        Private AddGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMassEmailStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMassEmailStatus_CustomCampaignIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetGroupFieldListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribe list and bounce list retrieval callbacks, including the variants ending in 2
        ''' and the IncludePast variants, each its own member.
        ''' </summary>
        Private GetUnsubscribeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUnsubscribeList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormal_IncludePastOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListAll2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormal2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormal_IncludePast2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group deletion by ID and by name are split around the two member-edit callbacks,
        ''' matching the event order below.
        ''' </summary>
        Private DeleteGroupByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_EditMember_ByAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_EditMember_ByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group field callbacks: add, add big and delete each hold a separate slot.
        ''' </summary>
        Private AddGroupFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddGroupField_BigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteGroupFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Member add (string and plain forms) and member delete callbacks.
        ''' </summary>
        Private AddGroupMemberStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddGroupMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteGroupMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Mass email sending and management callbacks, covering send, the two previous-send forms,
        ''' raw send, delete and report, one slot per operation.
        ''' </summary>
        Private SendMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailPreviousOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailPrevious2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailRawOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last operation callback; its event, GetMassEmailReportCompleted, is also the last event
        ''' declared, which closes the one-to-one ordering between fields and events.
        ''' </summary>
        Private GetMassEmailReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts False, the default for a Boolean field. It is separate storage from the
        ''' UseDefaultCredentials property that the class inherits, so setting this flag does not by
        ''' itself change that property.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event GetTransactionalIDsFromRelayIDCompleted As GetTransactionalIDsFromRelayIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetViewAsWebPageURLCompleted As GetViewAsWebPageURLCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSpamScoreCompleted As GetSpamScoreCompletedEventHandler
        
        '''<remarks/>
        Public Event UploadAttachmentCompleted As UploadAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event UploadAssetCompleted As UploadAssetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetSingleEmailStats_StringCompleted As Reports_Transactional_GetSingleEmailStats_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetSingleEmailStats_DatasetCompleted As Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetSingleEmailStats_XMLCompleted As Reports_Transactional_GetSingleEmailStats_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetOpens_DataSetCompleted As Reports_Transactional_GetOpens_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetOpens_XMLCompleted As Reports_Transactional_GetOpens_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetOpens_StringCompleted As Reports_Transactional_GetOpens_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetClicks_DataSetCompleted As Reports_Transactional_GetClicks_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetClicks_XMLCompleted As Reports_Transactional_GetClicks_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetClicks_StringCompleted As Reports_Transactional_GetClicks_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetRecipients_DataSetCompleted As Reports_Transactional_GetRecipients_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetRecipients_XMLCompleted As Reports_Transactional_GetRecipients_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_DataSetCompleted As Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_XMLCompleted As Reports_GetBouncesByTransactionalGroup_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_StringCompleted As Reports_GetBouncesByTransactionalGroup_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_DataSet2Completed As Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_XML2Completed As Reports_GetBouncesByTransactionalGroup_XML2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByTransactionalGroup_String2Completed As Reports_GetBouncesByTransactionalGroup_String2CompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteTransactionalGroupCompleted As DeleteTransactionalGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event TransactionalGroups_RenameCompleted As TransactionalGroups_RenameCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTransactionalGroupIDCompleted As GetTransactionalGroupIDCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_Transactional_GetRecipients_StringCompleted As Reports_Transactional_GetRecipients_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event SendTransactionalEmailCompleted As SendTransactionalEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event SendTransactionalEmailRawCompleted As SendTransactionalEmailRawCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTransactionalGroupCompleted As AddTransactionalGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event SendTransactionalEmailFromTemplateCompleted As SendTransactionalEmailFromTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetGroupMemberCountCompleted As GetGroupMemberCountCompletedEventHandler
        
        '''<remarks/>
        Public Event IsMemberInGroupCompleted As IsMemberInGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportGroupMembersFromDataCompleted As ImportGroupMembersFromDataCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportGroupMembersFromData2Completed As ImportGroupMembersFromData2CompletedEventHandler
        
        '''<remarks/>
        Public Event ImportGroupMembersFromFileCompleted As ImportGroupMembersFromFileCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportGroupMembersFromFile2Completed As ImportGroupMembersFromFile2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipients_StringCompleted As Reports_GetRecipients_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipients_DataSetCompleted As Reports_GetRecipients_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipients_XMLCompleted As Reports_GetRecipients_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetOpens_DataSetCompleted As Reports_GetOpens_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetOpens_XMLCompleted As Reports_GetOpens_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetOpens_StringCompleted As Reports_GetOpens_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetAllClicks_DataSetCompleted As Reports_GetAllClicks_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetAllClicks_XMLCompleted As Reports_GetAllClicks_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetAllClicks_StringCompleted As Reports_GetAllClicks_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetClicksByURL_DataSetCompleted As Reports_GetClicksByURL_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetClicksByURL_XMLCompleted As Reports_GetClicksByURL_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetClicksByURL_StringCompleted As Reports_GetClicksByURL_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetComplaintsByCampaign_DatasetCompleted As Reports_GetComplaintsByCampaign_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetComplaintsByCampaign_XMLCompleted As Reports_GetComplaintsByCampaign_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetComplaintsByCampaign_StringCompleted As Reports_GetComplaintsByCampaign_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetList_DataSetCompleted As Groups_GetList_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetList_XMLCompleted As Groups_GetList_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetList_StringCompleted As Groups_GetList_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesByCampaign_DataSetCompleted As Reports_GetUnsubscribesByCampaign_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesByCampaign_StringCompleted As Reports_GetUnsubscribesByCampaign_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesByCampaign_XMLCompleted As Reports_GetUnsubscribesByCampaign_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_DataSetCompleted As Reports_GetBouncesByCampaign_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_XMLCompleted As Reports_GetBouncesByCampaign_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_StringCompleted As Reports_GetBouncesByCampaign_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_DataSet2Completed As Reports_GetBouncesByCampaign_DataSet2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_XML2Completed As Reports_GetBouncesByCampaign_XML2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetBouncesByCampaign_String2Completed As Reports_GetBouncesByCampaign_String2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetForwards_DataSetCompleted As Reports_GetForwards_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetForwards_XMLCompleted As Reports_GetForwards_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetForwards_StringCompleted As Reports_GetForwards_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetReplies_DataSetCompleted As Reports_GetReplies_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetReplies_StringCompleted As Reports_GetReplies_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetReplies_XMLCompleted As Reports_GetReplies_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_DataSetCompleted As Reports_GetMassEmailInformation_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_XMLCompleted As Reports_GetMassEmailInformation_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_StringCompleted As Reports_GetMassEmailInformation_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_DataSet2Completed As Reports_GetMassEmailInformation_DataSet2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_XML2Completed As Reports_GetMassEmailInformation_XML2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMassEmailInformation_String2Completed As Reports_GetMassEmailInformation_String2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_DataSetCompleted As Reports_GetUnsubscribesAll_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_StringCompleted As Reports_GetUnsubscribesAll_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_XMLCompleted As Reports_GetUnsubscribesAll_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_DataSet2Completed As Reports_GetUnsubscribesAll_DataSet2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_String2Completed As Reports_GetUnsubscribesAll_String2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetUnsubscribesAll_XML2Completed As Reports_GetUnsubscribesAll_XML2CompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_DeleteAllMembersCompleted As Groups_DeleteAllMembersCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_DeleteBulkMembersCompleted As Groups_DeleteBulkMembersCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMember_ByAddress_DataSetCompleted As Groups_GetMember_ByAddress_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMember_ByAddress_XMLCompleted As Groups_GetMember_ByAddress_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMember_ByID_DataSetCompleted As Groups_GetMember_ByID_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSentMessageCountCompleted As Reports_GetSentMessageCountCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMember_ByID_XMLCompleted As Groups_GetMember_ByID_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMembers_DataSetCompleted As Groups_GetMembers_DataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMembers_StringCompleted As Groups_GetMembers_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_GetMembers_XMLCompleted As Groups_GetMembers_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event PauseMassEmailCompleted As PauseMassEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event ResumeMassEmailCompleted As ResumeMassEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetPageViews_DatasetCompleted As Reports_GetPageViews_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetPageViews_XMLCompleted As Reports_GetPageViews_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetPageViews_StringCompleted As Reports_GetPageViews_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMailboxFull_DatasetCompleted As Reports_GetMailboxFull_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMailboxFull_XMLCompleted As Reports_GetMailboxFull_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetMailboxFull_StringCompleted As Reports_GetMailboxFull_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_RenameCompleted As Groups_RenameCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSMTPLogCompleted As Reports_GetSMTPLogCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSMTPLog_TransactionalCompleted As Reports_GetSMTPLog_TransactionalCompletedEventHandler
        
        '''<remarks/>
        Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipientActions_DatasetCompleted As Reports_GetRecipientActions_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipientActions_XMLCompleted As Reports_GetRecipientActions_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetRecipientActions_StringCompleted As Reports_GetRecipientActions_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSurveyResponses_DatasetCompleted As Reports_GetSurveyResponses_DatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSurveyResponses_XMLCompleted As Reports_GetSurveyResponses_XMLCompletedEventHandler
        
        '''<remarks/>
        Public Event Reports_GetSurveyResponses_StringCompleted As Reports_GetSurveyResponses_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMassEmailReport_Multiple_StringCompleted As GetMassEmailReport_Multiple_StringCompletedEventHandler
        
        '''<remarks/>
        Public Event SMTPRelay_AddIPCompleted As SMTPRelay_AddIPCompletedEventHandler
        
        '''<remarks/>
        Public Event SMTPRelay_DeleteIPCompleted As SMTPRelay_DeleteIPCompletedEventHandler
        
        '''<remarks/>
        Public Event MergeEmailListsCompleted As MergeEmailListsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTransactionalIDsFromCustomIDCompleted As GetTransactionalIDsFromCustomIDCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateAccountCompleted As CreateAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateLocalDBProfileCompleted As CreateLocalDBProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event AddUnsubscribeCompleted As AddUnsubscribeCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckUnsubscribeCompleted As CheckUnsubscribeCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteUnsubscribeCompleted As DeleteUnsubscribeCompletedEventHandler
        
        '''<remarks/>
        Public Event AddBounceCompleted As AddBounceCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckBounceCompleted As CheckBounceCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteBounceCompleted As DeleteBounceCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupCompleted As AddGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMassEmailStatusCompleted As GetMassEmailStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMassEmailStatus_CustomCampaignIDCompleted As GetMassEmailStatus_CustomCampaignIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetGroupFieldListCompleted As GetGroupFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUnsubscribeListCompleted As GetUnsubscribeListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUnsubscribeList2Completed As GetUnsubscribeList2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListNormalCompleted As GetBounceListNormalCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListNormal_IncludePastCompleted As GetBounceListNormal_IncludePastCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListAllCompleted As GetBounceListAllCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListAll2Completed As GetBounceListAll2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListNormal2Completed As GetBounceListNormal2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetBounceListNormal_IncludePast2Completed As GetBounceListNormal_IncludePast2CompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteGroupByIDCompleted As DeleteGroupByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_EditMember_ByAddressCompleted As Groups_EditMember_ByAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event Groups_EditMember_ByIDCompleted As Groups_EditMember_ByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteGroupByNameCompleted As DeleteGroupByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupFieldCompleted As AddGroupFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupField_BigCompleted As AddGroupField_BigCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteGroupFieldCompleted As DeleteGroupFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupMemberStringCompleted As AddGroupMemberStringCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupMemberCompleted As AddGroupMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteGroupMemberCompleted As DeleteGroupMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMassEmailCompleted As SendMassEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMassEmailPreviousCompleted As SendMassEmailPreviousCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMassEmailPrevious2Completed As SendMassEmailPrevious2CompletedEventHandler
        
        '''<remarks/>
        Public Event SendMassEmailRawCompleted As SendMassEmailRawCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteMassEmailCompleted As DeleteMassEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMassEmailReportCompleted As GetMassEmailReportCompletedEventHandler
        
    End Class
    
End Namespace
