' Declares a SOAP client proxy class for the web service binding named in its WebServiceBinding
' attribute. The class inherits SoapHttpClientProtocol, which supplies the HTTP transport, the
' endpoint Url and the XML serialization of requests and replies. For each remote operation it
' keeps two members, tied to each other only by name: a private SendOrPostCallback slot ending in
' OperationCompleted and a public event ending in Completed. One Boolean flag is the only state
' that is not a delegate. DebuggerStepThrough makes the debugger step over this class's code, and
' Option Strict Off lets the file use implicit narrowing conversions and late binding, which are
' checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="JangoMailSoap", [Namespace]:="http://api.jangomail.com/")>  _
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every SendOrPostCallback field in this class is a private slot that belongs to one proxy
        ''' instance and starts as Nothing until it is assigned. SendOrPostCallback is the delegate
        ''' type that SynchronizationContext.Post and Send accept. A completion routed through a
        ''' captured context therefore runs on that context's thread. Under Windows Forms that is
        ''' the UI thread that started the call, so a handler reached that way can touch controls
        ''' directly.
        ''' </summary>
        Private Reports_GetMassEmailInformation_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The trailing digit marks a separate service operation, not an overload.
        ''' Reports_GetMassEmailInformation_DataSet2 and _DataSet3 each keep their own callback
        ''' field and their own completion event. A handler attached to one of them is never run
        ''' when the other completes.
        ''' </summary>
        Private Reports_GetMassEmailInformation_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Third slot of the numbered-2 trio for the mass-email information report, beside DataSet2
        ''' and String2. With the unnumbered forms and the numbered-3 forms, nine slots serve this
        ''' report family: three formats times three variants.
        ''' </summary>
        Private Reports_GetMassEmailInformation_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' String2 closes the numbered-2 trio. Only the shared name stem links a slot to its event,
        ''' so renaming one of these without its matching event breaks the pairing.
        ''' </summary>
        Private Reports_GetMassEmailInformation_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Result-format suffixes follow the same rule as the digits. The _DataSet, _String and
        ''' _XML forms of one report are three independent operations with three fields and three
        ''' events. Code that switches to another format must also switch the event it listens to.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The all-unsubscribes report has six slots: DataSet, String and XML, then the same three
        ''' formats with the digit 2. This slot pairs with
        ''' Reports_GetUnsubscribesAll_StringCompleted.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The hidden backing field of the matching event ends in CompletedEvent, so it cannot
        ''' collide with this name, which ends in OperationCompleted.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of the numbered unsubscribe trio. Here the order is DataSet2, String2, XML2, while
        ''' other reports list DataSet2, XML2, String2. The pairing does not depend on either order.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesAll_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Reports_GetUnsubscribesAll_XML2Completed, the sixth of the six
        ''' unsubscribe-report slots.
        ''' </summary>
        Private Reports_GetUnsubscribesAll_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for removing every member of a group. It is distinct from the bulk-delete slot that
        ''' follows, so each delete operation completes only through its own event.
        ''' </summary>
        Private Groups_DeleteAllMembersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bulk member deletion reports only through Groups_DeleteBulkMembersCompleted and never
        ''' through the delete-all event.
        ''' </summary>
        Private Groups_DeleteBulkMembersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Looking up one member by address comes in only two formats here, DataSet and XML. No
        ''' String slot exists for this lookup.
        ''' </summary>
        Private Groups_GetMember_ByAddress_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' XML counterpart of the by-address member lookup, paired with
        ''' Groups_GetMember_ByAddress_XMLCompleted.
        ''' </summary>
        Private Groups_GetMember_ByAddress_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lookup by ID also has only a DataSet and an XML slot. Its XML slot comes after the
        ''' sent-message-count field.
        ''' </summary>
        Private Groups_GetMember_ByID_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Declaration order carries no meaning here. This field sits among the Groups members but
        ''' pairs with a report operation, and moving or sorting these declarations changes nothing
        ''' at run time. Only the name ties a field to its operation.
        ''' </summary>
        Private Reports_GetSentMessageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Groups_GetMember_ByID_XMLCompleted. The by-address XML event is separate and
        ''' does not fire for this lookup.
        ''' </summary>
        Private Groups_GetMember_ByID_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unlike the single-member lookups, the member listing has all three formats: DataSet
        ''' here, then String and XML.
        ''' </summary>
        Private Groups_GetMembers_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMembers_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetMembers_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for pausing a mass email. ResumeMassEmailOperationCompleted, just below, is a
        ''' separate slot with its own event.
        ''' </summary>
        Private PauseMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResumeMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so the "Dataset" spelling here and the
        ''' "DataSet" spelling used elsewhere differ only as text. A new member spelled
        ''' Reports_GetPageViews_DataSetOperationCompleted would clash with this one as a duplicate
        ''' declaration instead of adding a second field.
        ''' </summary>
        Private Reports_GetPageViews_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Page views come in three forms: the Dataset-spelled slot above, this XML slot and the
        ''' String slot below.
        ''' </summary>
        Private Reports_GetPageViews_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetPageViews_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The mailbox-full report's String form comes later, between the settings slot and the
        ''' group-rename slot. All three forms still pair with their events by name.
        ''' </summary>
        Private Reports_GetMailboxFull_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMailboxFull_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Third numbered variant of the mass-email information report. Like the 2 variants, it has
        ''' its own DataSet, XML and String slots and never shares completions with them.
        ''' </summary>
        Private Reports_GetMassEmailInformation_DataSet3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_XML3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMassEmailInformation_String3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The only operation with the Settings prefix in this class. Its event is
        ''' Settings_ExternallyLaunchedEmailsCompleted.
        ''' </summary>
        Private Settings_ExternallyLaunchedEmailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetMailboxFull_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group rename and TransactionalGroups_RenameOperationCompleted are different slots
        ''' despite the shared verb. The prefix decides which operation a slot serves.
        ''' </summary>
        Private Groups_RenameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SMTP log has this plain slot and a _Transactional slot below it, and each has its
        ''' own event.
        ''' </summary>
        Private Reports_GetSMTPLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSMTPLog_TransactionalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for the user authentication operation, paired with AuthenticateUserCompleted.
        ''' </summary>
        Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Recipient actions come in Dataset, XML and String forms, declared in that order.
        ''' </summary>
        Private Reports_GetRecipientActions_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipientActions_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipientActions_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Survey responses follow the same three-format pattern as recipient actions, with the
        ''' Dataset spelling for the first form.
        ''' </summary>
        Private Reports_GetSurveyResponses_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSurveyResponses_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetSurveyResponses_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This _Multiple_String operation has its own field. It is not a grouping of the
        ''' GetMassEmailReport field declared further down, and completions of one never arrive
        ''' through the other's slot.
        ''' </summary>
        Private GetMassEmailReport_Multiple_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adding and deleting a relay IP each have their own slot. A caller that starts both gets
        ''' two independent completions, one per event.
        ''' </summary>
        Private SMTPRelay_AddIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SMTPRelay_DeleteIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for merging email lists, paired with MergeEmailListsCompleted.
        ''' </summary>
        Private MergeEmailListsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Transactional IDs can be looked up from a custom ID or from a relay ID. Each lookup has
        ''' its own slot and event.
        ''' </summary>
        Private GetTransactionalIDsFromCustomIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionalIDsFromRelayIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetViewAsWebPageURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSpamScoreOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Attachments and assets are uploaded through separate operations.
        ''' UploadAssetOperationCompleted, just below, does not receive attachment completions.
        ''' </summary>
        Private UploadAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadAssetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Single-email transactional stats have String, Dataset and XML slots, declared in that
        ''' order.
        ''' </summary>
        Private Reports_Transactional_GetSingleEmailStats_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Account usage has only XML and String slots. No DataSet form is declared for it.
        ''' </summary>
        Private Reports_GetAccountUsage_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAccountUsage_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The transactional report exists here only in XML form: one slot and one event.
        ''' </summary>
        Private Reports_Transactional_GetReport_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Complaints across the account come in XML, DataSet and String forms. The
        ''' by-transactional-group and by-campaign complaint reports below have their own slots.
        ''' </summary>
        Private Reports_GetComplaintsAll_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsAll_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsAll_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByTransactionalGroup_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByTransactionalGroup_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Transactional opens and the transactional clicks after them each have DataSet, XML and
        ''' String slots. These are separate from the campaign opens and clicks slots further down.
        ''' </summary>
        Private Reports_Transactional_GetOpens_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetOpens_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetOpens_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetClicks_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetClicks_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetClicks_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Transactional recipients have DataSet and XML slots here. Their String slot comes after
        ''' the transactional group ID slot.
        ''' </summary>
        Private Reports_Transactional_GetRecipients_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetRecipients_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bounces by transactional group follow the campaign bounce reports: six slots, three
        ''' formats unnumbered and three with the digit 2.
        ''' </summary>
        Private Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByTransactionalGroup_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for deleting a transactional group. Adding one uses
        ''' AddTransactionalGroupOperationCompleted further down.
        ''' </summary>
        Private DeleteTransactionalGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TransactionalGroups_RenameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for fetching a transactional group ID, paired with
        ''' GetTransactionalGroupIDCompleted.
        ''' </summary>
        Private GetTransactionalGroupIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_Transactional_GetRecipients_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Transactional sending has three slots: this plain one, Raw just below, and FromTemplate
        ''' after the add-group slot.
        ''' </summary>
        Private SendTransactionalEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendTransactionalEmailRawOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTransactionalGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendTransactionalEmailFromTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Account creation and local DB profile creation each have a slot of their own.
        ''' </summary>
        Private CreateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateLocalDBProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribe entries have add, check and delete slots. The bounce entries below repeat
        ''' the same three verbs with their own slots.
        ''' </summary>
        Private AddUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteUnsubscribeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteBounceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for adding a group. Deleting a group has two slots, by ID and by name.
        ''' </summary>
        Private AddGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Mass-email status can be requested in two ways, plain or through the _CustomCampaignID
        ''' operation, and each has its own slot.
        ''' </summary>
        Private GetMassEmailStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMassEmailStatus_CustomCampaignIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetGroupFieldListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUnsubscribeList and GetUnsubscribeList2 are separate operations with separate slots.
        ''' </summary>
        Private GetUnsubscribeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUnsubscribeList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetBounceListNormal, GetBounceListNormal2, _IncludePast and _IncludePast2 are four
        ''' distinct operations, and each needs its own field. A further variant would need a new
        ''' field and a new event whose names match each other.
        ''' </summary>
        Private GetBounceListNormal_IncludePastOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The full bounce lists come as GetBounceListAll and GetBounceListAll2, apart from the
        ''' four normal-bounce variants.
        ''' </summary>
        Private GetBounceListAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListAll2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormal2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBounceListNormal_IncludePast2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group deletion by ID and by name complete through different events,
        ''' DeleteGroupByIDCompleted and DeleteGroupByNameCompleted.
        ''' </summary>
        Private DeleteGroupByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Editing a member by address and by ID are two operations with two slots, matching the
        ''' by-address and by-ID lookups above.
        ''' </summary>
        Private Groups_EditMember_ByAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_EditMember_ByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddGroupFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _Big variant is a separate operation from AddGroupField and keeps its own completion
        ''' slot. Callers choosing between the two must listen for the matching event.
        ''' </summary>
        Private AddGroupField_BigOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Removing a group field has one slot, while adding one has both the plain and the _Big
        ''' slot.
        ''' </summary>
        Private DeleteGroupFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddGroupMemberString and AddGroupMember share a prefix but are unrelated names to the
        ''' compiler, with separate fields and events.
        ''' </summary>
        Private AddGroupMemberStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with AddGroupMemberCompleted. The String-suffixed operation above never completes
        ''' through this slot.
        ''' </summary>
        Private AddGroupMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for removing one group member. Deleting all or bulk members uses the Groups_ slots
        ''' at the top.
        ''' </summary>
        Private DeleteGroupMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Mass email has four send operations: this plain one, Previous, Previous2 and Raw. Each
        ''' has its own slot.
        ''' </summary>
        Private SendMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailPreviousOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailPrevious2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMassEmailRawOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for deleting a mass email, paired with DeleteMassEmailCompleted.
        ''' </summary>
        Private DeleteMassEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The single-report slot. The _Multiple_String slot declared earlier belongs to another
        ''' operation.
        ''' </summary>
        Private GetMassEmailReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Member count and membership test are separate operations, and each completes through its
        ''' own event.
        ''' </summary>
        Private GetGroupMemberCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsMemberInGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The data-based and file-based imports each come in a plain and a 2 variant, four slots
        ''' in all.
        ''' </summary>
        Private ImportGroupMembersFromDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromData2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportGroupMembersFromFile2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' General recipient report in String, DataSet and XML forms. The transactional recipients
        ''' slots above are separate.
        ''' </summary>
        Private Reports_GetRecipients_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipients_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetRecipients_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Campaign opens in DataSet, XML and String forms, apart from the transactional opens
        ''' slots.
        ''' </summary>
        Private Reports_GetOpens_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetOpens_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetOpens_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' All clicks and clicks by URL are two report operations, each with three format slots.
        ''' </summary>
        Private Reports_GetAllClicks_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAllClicks_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetAllClicks_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetClicksByURL_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetClicksByURL_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetClicksByURL_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Complaints by campaign use the Dataset spelling for their first slot. The XML and String
        ''' slots follow.
        ''' </summary>
        Private Reports_GetComplaintsByCampaign_DatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetComplaintsByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The group list comes in DataSet, XML and String forms.
        ''' </summary>
        Private Groups_GetList_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetList_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Groups_GetList_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unsubscribes by campaign list DataSet, String, XML, an order that differs from the other
        ''' reports around it.
        ''' </summary>
        Private Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetUnsubscribesByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bounces by campaign: six slots, the three formats unnumbered here and then the same
        ''' three with the digit 2.
        ''' </summary>
        Private Reports_GetBouncesByCampaign_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_DataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_XML2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetBouncesByCampaign_String2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Forwards and replies each have three format slots. Replies list String before XML.
        ''' </summary>
        Private Reports_GetForwards_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetForwards_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetForwards_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_StringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reports_GetReplies_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unnumbered DataSet form of the mass-email information report. Its String sibling is the
        ''' first field in this class.
        ''' </summary>
        Private Reports_GetMassEmailInformation_DataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' XML form of that unnumbered trio, paired with
        ''' Reports_GetMassEmailInformation_XMLCompleted, the last event declared.
        ''' </summary>
        Private Reports_GetMassEmailInformation_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is a Boolean field, so it is False in every new instance until something assigns
        ''' it. A freshly built proxy always starts with it cleared, whatever another instance
        ''' holds.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Visual Basic gives each event declared with an existing delegate type a hidden private
        ''' field named after the event plus "Event", here
        ''' Reports_GetMassEmailInformation_StringCompletedEvent. Declaring any other member with
        ''' such a name in this class, or in another part of this partial class, is a compile error.
        ''' RaiseEvent on an event with no handlers attached does nothing, so these events need no
        ''' Nothing check before being raised.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_StringCompleted As Reports_GetMassEmailInformation_StringCompletedEventHandler
        
        ''' <summary>
        ''' Each event uses its own delegate type. AddHandler with AddressOf builds a delegate of
        ''' the event's type, so one method with a fitting signature can serve several events. A
        ''' delegate instance already created for one event type cannot be handed to an event of
        ''' another type.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_DataSet2Completed As Reports_GetMassEmailInformation_DataSet2CompletedEventHandler
        
        ''' <summary>
        ''' A handler must match the signature of the
        ''' Reports_GetMassEmailInformation_XML2CompletedEventHandler delegate type. It hears only
        ''' completions of the XML2 operation.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_XML2Completed As Reports_GetMassEmailInformation_XML2CompletedEventHandler
        
        Public Event Reports_GetMassEmailInformation_String2Completed As Reports_GetMassEmailInformation_String2CompletedEventHandler
        
        ''' <summary>
        ''' A caller subscribes with AddHandler proxy.Reports_GetUnsubscribesAll_DataSetCompleted,
        ''' AddressOf OnDone. To use a Handles clause instead, the proxy must be held in a field
        ''' declared WithEvents.
        ''' </summary>
        Public Event Reports_GetUnsubscribesAll_DataSetCompleted As Reports_GetUnsubscribesAll_DataSetCompletedEventHandler
        
        Public Event Reports_GetUnsubscribesAll_StringCompleted As Reports_GetUnsubscribesAll_StringCompletedEventHandler
        
        Public Event Reports_GetUnsubscribesAll_XMLCompleted As Reports_GetUnsubscribesAll_XMLCompletedEventHandler
        
        ''' <summary>
        ''' Only code inside this class can raise this event. Visual Basic does not let even a
        ''' derived class use RaiseEvent on it.
        ''' </summary>
        Public Event Reports_GetUnsubscribesAll_DataSet2Completed As Reports_GetUnsubscribesAll_DataSet2CompletedEventHandler
        
        Public Event Reports_GetUnsubscribesAll_String2Completed As Reports_GetUnsubscribesAll_String2CompletedEventHandler
        
        Public Event Reports_GetUnsubscribesAll_XML2Completed As Reports_GetUnsubscribesAll_XML2CompletedEventHandler
        
        ''' <summary>
        ''' When several handlers are attached, they run in the order they were attached, because
        ''' the multicast delegate invokes its list in sequence.
        ''' </summary>
        Public Event Groups_DeleteAllMembersCompleted As Groups_DeleteAllMembersCompletedEventHandler
        
        ''' <summary>
        ''' If one handler throws, the handlers after it in the invocation list do not run for that
        ''' raise.
        ''' </summary>
        Public Event Groups_DeleteBulkMembersCompleted As Groups_DeleteBulkMembersCompletedEventHandler
        
        ''' <summary>
        ''' Code outside this class can only add or remove handlers on this event. It cannot read,
        ''' assign or clear the delegate list.
        ''' </summary>
        Public Event Groups_GetMember_ByAddress_DataSetCompleted As Groups_GetMember_ByAddress_DataSetCompletedEventHandler
        
        Public Event Groups_GetMember_ByAddress_XMLCompleted As Groups_GetMember_ByAddress_XMLCompletedEventHandler
        
        Public Event Groups_GetMember_ByID_DataSetCompleted As Groups_GetMember_ByID_DataSetCompletedEventHandler
        
        ''' <summary>
        ''' Events here are instance members. Handlers attached on one proxy instance are not run
        ''' for calls made through another instance, so a second proxy needs its own subscriptions.
        ''' </summary>
        Public Event Reports_GetSentMessageCountCompleted As Reports_GetSentMessageCountCompletedEventHandler
        
        ''' <summary>
        ''' Lookup by ID reports here. A handler on the by-address XML event is not called for this
        ''' operation.
        ''' </summary>
        Public Event Groups_GetMember_ByID_XMLCompleted As Groups_GetMember_ByID_XMLCompletedEventHandler
        
        Public Event Groups_GetMembers_DataSetCompleted As Groups_GetMembers_DataSetCompletedEventHandler
        
        ''' <summary>
        ''' The three member-listing events share no handler list. Switching the call from DataSet
        ''' to String also means moving the handler.
        ''' </summary>
        Public Event Groups_GetMembers_StringCompleted As Groups_GetMembers_StringCompletedEventHandler
        
        Public Event Groups_GetMembers_XMLCompleted As Groups_GetMembers_XMLCompletedEventHandler
        
        ''' <summary>
        ''' Pause and resume complete through separate events, and nothing in these declarations
        ''' orders one completion before the other. A caller that starts both back to back should
        ''' not assume the pause notice arrives first.
        ''' </summary>
        Public Event PauseMassEmailCompleted As PauseMassEmailCompletedEventHandler
        
        ''' <summary>
        ''' Resume completions arrive only here, never through PauseMassEmailCompleted.
        ''' </summary>
        Public Event ResumeMassEmailCompleted As ResumeMassEmailCompletedEventHandler
        
        ''' <summary>
        ''' Because Visual Basic matches names without regard to case, code may refer to this event
        ''' as Reports_GetPageViews_DataSetCompleted and still compile against this declaration.
        ''' </summary>
        Public Event Reports_GetPageViews_DatasetCompleted As Reports_GetPageViews_DatasetCompletedEventHandler
        
        ''' <summary>
        ''' Page-view XML results come through this event alone.
        ''' </summary>
        Public Event Reports_GetPageViews_XMLCompleted As Reports_GetPageViews_XMLCompletedEventHandler
        
        Public Event Reports_GetPageViews_StringCompleted As Reports_GetPageViews_StringCompletedEventHandler
        
        Public Event Reports_GetMailboxFull_DatasetCompleted As Reports_GetMailboxFull_DatasetCompletedEventHandler
        
        ''' <summary>
        ''' The mailbox-full String event comes later, after the settings event.
        ''' </summary>
        Public Event Reports_GetMailboxFull_XMLCompleted As Reports_GetMailboxFull_XMLCompletedEventHandler
        
        Public Event Reports_GetMassEmailInformation_DataSet3Completed As Reports_GetMassEmailInformation_DataSet3CompletedEventHandler
        
        ''' <summary>
        ''' Numbered-3 XML event, separate from XML2 and from the unnumbered XML event.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_XML3Completed As Reports_GetMassEmailInformation_XML3CompletedEventHandler
        
        Public Event Reports_GetMassEmailInformation_String3Completed As Reports_GetMassEmailInformation_String3CompletedEventHandler
        
        ''' <summary>
        ''' Settings completion event, paired with
        ''' Settings_ExternallyLaunchedEmailsOperationCompleted.
        ''' </summary>
        Public Event Settings_ExternallyLaunchedEmailsCompleted As Settings_ExternallyLaunchedEmailsCompletedEventHandler
        
        Public Event Reports_GetMailboxFull_StringCompleted As Reports_GetMailboxFull_StringCompletedEventHandler
        
        ''' <summary>
        ''' Group rename and transactional group rename raise different events. A handler on this
        ''' one does not hear TransactionalGroups_RenameCompleted.
        ''' </summary>
        Public Event Groups_RenameCompleted As Groups_RenameCompletedEventHandler
        
        Public Event Reports_GetSMTPLogCompleted As Reports_GetSMTPLogCompletedEventHandler
        
        ''' <summary>
        ''' Transactional SMTP log completions arrive here and not through
        ''' Reports_GetSMTPLogCompleted.
        ''' </summary>
        Public Event Reports_GetSMTPLog_TransactionalCompleted As Reports_GetSMTPLog_TransactionalCompletedEventHandler
        
        ''' <summary>
        ''' An event holds a reference to the target of every attached handler. A form that
        ''' subscribes stays reachable for as long as the proxy does. If the proxy outlives the
        ''' form, detach with RemoveHandler when the form closes.
        ''' </summary>
        Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
        
        Public Event Reports_GetRecipientActions_DatasetCompleted As Reports_GetRecipientActions_DatasetCompletedEventHandler
        
        ''' <summary>
        ''' Recipient-action XML results only. The Dataset and String forms have their own events.
        ''' </summary>
        Public Event Reports_GetRecipientActions_XMLCompleted As Reports_GetRecipientActions_XMLCompletedEventHandler
        
        Public Event Reports_GetRecipientActions_StringCompleted As Reports_GetRecipientActions_StringCompletedEventHandler
        
        Public Event Reports_GetSurveyResponses_DatasetCompleted As Reports_GetSurveyResponses_DatasetCompletedEventHandler
        
        Public Event Reports_GetSurveyResponses_XMLCompleted As Reports_GetSurveyResponses_XMLCompletedEventHandler
        
        Public Event Reports_GetSurveyResponses_StringCompleted As Reports_GetSurveyResponses_StringCompletedEventHandler
        
        ''' <summary>
        ''' Completion of the multiple-report string operation. GetMassEmailReportCompleted, further
        ''' down, fires only for the single-report operation.
        ''' </summary>
        Public Event GetMassEmailReport_Multiple_StringCompleted As GetMassEmailReport_Multiple_StringCompletedEventHandler
        
        ''' <summary>
        ''' Relay IP add and delete report through two events, so a caller tracking both must
        ''' subscribe to each.
        ''' </summary>
        Public Event SMTPRelay_AddIPCompleted As SMTPRelay_AddIPCompletedEventHandler
        
        Public Event SMTPRelay_DeleteIPCompleted As SMTPRelay_DeleteIPCompletedEventHandler
        
        Public Event MergeEmailListsCompleted As MergeEmailListsCompletedEventHandler
        
        Public Event GetTransactionalIDsFromCustomIDCompleted As GetTransactionalIDsFromCustomIDCompletedEventHandler
        
        Public Event GetTransactionalIDsFromRelayIDCompleted As GetTransactionalIDsFromRelayIDCompletedEventHandler
        
        Public Event GetViewAsWebPageURLCompleted As GetViewAsWebPageURLCompletedEventHandler
        
        ''' <summary>
        ''' Spam score completions arrive through this event alone.
        ''' </summary>
        Public Event GetSpamScoreCompleted As GetSpamScoreCompletedEventHandler
        
        Public Event UploadAttachmentCompleted As UploadAttachmentCompletedEventHandler
        
        ''' <summary>
        ''' Asset uploads report here, attachment uploads through UploadAttachmentCompleted.
        ''' </summary>
        Public Event UploadAssetCompleted As UploadAssetCompletedEventHandler
        
        ''' <summary>
        ''' Single-email transactional stats have String, Dataset and XML events, declared in that
        ''' order.
        ''' </summary>
        Public Event Reports_Transactional_GetSingleEmailStats_StringCompleted As Reports_Transactional_GetSingleEmailStats_StringCompletedEventHandler
        
        Public Event Reports_Transactional_GetSingleEmailStats_DatasetCompleted As Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventHandler
        
        Public Event Reports_Transactional_GetSingleEmailStats_XMLCompleted As Reports_Transactional_GetSingleEmailStats_XMLCompletedEventHandler
        
        Public Event Reports_GetAccountUsage_XMLCompleted As Reports_GetAccountUsage_XMLCompletedEventHandler
        
        Public Event Reports_GetAccountUsage_StringCompleted As Reports_GetAccountUsage_StringCompletedEventHandler
        
        ''' <summary>
        ''' The lone XML event of the transactional report. No other format event exists for it.
        ''' </summary>
        Public Event Reports_Transactional_GetReport_XMLCompleted As Reports_Transactional_GetReport_XMLCompletedEventHandler
        
        Public Event Reports_GetComplaintsAll_XMLCompleted As Reports_GetComplaintsAll_XMLCompletedEventHandler
        
        Public Event Reports_GetComplaintsAll_DataSetCompleted As Reports_GetComplaintsAll_DataSetCompletedEventHandler
        
        Public Event Reports_GetComplaintsAll_StringCompleted As Reports_GetComplaintsAll_StringCompletedEventHandler
        
        Public Event Reports_GetComplaintsByTransactionalGroup_XMLCompleted As Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventHandler
        
        Public Event Reports_GetComplaintsByTransactionalGroup_DataSetCompleted As Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventHandler
        
        ''' <summary>
        ''' Last of the three complaints-by-transactional-group events.
        ''' </summary>
        Public Event Reports_GetComplaintsByTransactionalGroup_StringCompleted As Reports_GetComplaintsByTransactionalGroup_StringCompletedEventHandler
        
        Public Event Reports_Transactional_GetOpens_DataSetCompleted As Reports_Transactional_GetOpens_DataSetCompletedEventHandler
        
        Public Event Reports_Transactional_GetOpens_XMLCompleted As Reports_Transactional_GetOpens_XMLCompletedEventHandler
        
        Public Event Reports_Transactional_GetOpens_StringCompleted As Reports_Transactional_GetOpens_StringCompletedEventHandler
        
        Public Event Reports_Transactional_GetClicks_DataSetCompleted As Reports_Transactional_GetClicks_DataSetCompletedEventHandler
        
        Public Event Reports_Transactional_GetClicks_XMLCompleted As Reports_Transactional_GetClicks_XMLCompletedEventHandler
        
        ''' <summary>
        ''' String form of transactional clicks, separate from the campaign click events.
        ''' </summary>
        Public Event Reports_Transactional_GetClicks_StringCompleted As Reports_Transactional_GetClicks_StringCompletedEventHandler
        
        Public Event Reports_Transactional_GetRecipients_DataSetCompleted As Reports_Transactional_GetRecipients_DataSetCompletedEventHandler
        
        ''' <summary>
        ''' The String event for transactional recipients comes after
        ''' GetTransactionalGroupIDCompleted.
        ''' </summary>
        Public Event Reports_Transactional_GetRecipients_XMLCompleted As Reports_Transactional_GetRecipients_XMLCompletedEventHandler
        
        Public Event Reports_GetBouncesByTransactionalGroup_DataSetCompleted As Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventHandler
        
        Public Event Reports_GetBouncesByTransactionalGroup_XMLCompleted As Reports_GetBouncesByTransactionalGroup_XMLCompletedEventHandler
        
        Public Event Reports_GetBouncesByTransactionalGroup_StringCompleted As Reports_GetBouncesByTransactionalGroup_StringCompletedEventHandler
        
        Public Event Reports_GetBouncesByTransactionalGroup_DataSet2Completed As Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventHandler
        
        Public Event Reports_GetBouncesByTransactionalGroup_XML2Completed As Reports_GetBouncesByTransactionalGroup_XML2CompletedEventHandler
        
        ''' <summary>
        ''' Sixth of the transactional-group bounce events.
        ''' </summary>
        Public Event Reports_GetBouncesByTransactionalGroup_String2Completed As Reports_GetBouncesByTransactionalGroup_String2CompletedEventHandler
        
        Public Event DeleteTransactionalGroupCompleted As DeleteTransactionalGroupCompletedEventHandler
        
        Public Event TransactionalGroups_RenameCompleted As TransactionalGroups_RenameCompletedEventHandler
        
        ''' <summary>
        ''' Completion of the transactional group ID lookup.
        ''' </summary>
        Public Event GetTransactionalGroupIDCompleted As GetTransactionalGroupIDCompletedEventHandler
        
        Public Event Reports_Transactional_GetRecipients_StringCompleted As Reports_Transactional_GetRecipients_StringCompletedEventHandler
        
        ''' <summary>
        ''' AddHandler does not check for duplicates. Attaching the same handler twice makes it run
        ''' twice per completion, which for a send notification can mean duplicate follow-up work.
        ''' </summary>
        Public Event SendTransactionalEmailCompleted As SendTransactionalEmailCompletedEventHandler
        
        ''' <summary>
        ''' The Raw and FromTemplate send events are separate from SendTransactionalEmailCompleted,
        ''' so each send style needs its own subscription.
        ''' </summary>
        Public Event SendTransactionalEmailRawCompleted As SendTransactionalEmailRawCompletedEventHandler
        
        Public Event AddTransactionalGroupCompleted As AddTransactionalGroupCompletedEventHandler
        
        Public Event SendTransactionalEmailFromTemplateCompleted As SendTransactionalEmailFromTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Account creation completes here. Local DB profile creation uses the next event.
        ''' </summary>
        Public Event CreateAccountCompleted As CreateAccountCompletedEventHandler
        
        Public Event CreateLocalDBProfileCompleted As CreateLocalDBProfileCompletedEventHandler
        
        Public Event AddUnsubscribeCompleted As AddUnsubscribeCompletedEventHandler
        
        ''' <summary>
        ''' Unsubscribe and bounce checks report through CheckUnsubscribeCompleted and
        ''' CheckBounceCompleted, one event each.
        ''' </summary>
        Public Event CheckUnsubscribeCompleted As CheckUnsubscribeCompletedEventHandler
        
        Public Event DeleteUnsubscribeCompleted As DeleteUnsubscribeCompletedEventHandler
        
        Public Event AddBounceCompleted As AddBounceCompletedEventHandler
        
        Public Event CheckBounceCompleted As CheckBounceCompletedEventHandler
        
        Public Event DeleteBounceCompleted As DeleteBounceCompletedEventHandler
        
        Public Event AddGroupCompleted As AddGroupCompletedEventHandler
        
        ''' <summary>
        ''' Status by custom campaign ID completes through the next event, not this one.
        ''' </summary>
        Public Event GetMassEmailStatusCompleted As GetMassEmailStatusCompletedEventHandler
        
        Public Event GetMassEmailStatus_CustomCampaignIDCompleted As GetMassEmailStatus_CustomCampaignIDCompletedEventHandler
        
        Public Event GetGroupFieldListCompleted As GetGroupFieldListCompletedEventHandler
        
        Public Event GetUnsubscribeListCompleted As GetUnsubscribeListCompletedEventHandler
        
        Public Event GetUnsubscribeList2Completed As GetUnsubscribeList2CompletedEventHandler
        
        ''' <summary>
        ''' Six bounce-list events follow: the four normal variants plus All and All2.
        ''' </summary>
        Public Event GetBounceListNormalCompleted As GetBounceListNormalCompletedEventHandler
        
        Public Event GetBounceListNormal_IncludePastCompleted As GetBounceListNormal_IncludePastCompletedEventHandler
        
        Public Event GetBounceListAllCompleted As GetBounceListAllCompletedEventHandler
        
        Public Event GetBounceListAll2Completed As GetBounceListAll2CompletedEventHandler
        
        Public Event GetBounceListNormal2Completed As GetBounceListNormal2CompletedEventHandler
        
        Public Event GetBounceListNormal_IncludePast2Completed As GetBounceListNormal_IncludePast2CompletedEventHandler
        
        ''' <summary>
        ''' Deleting by ID and deleting by name raise different events.
        ''' </summary>
        Public Event DeleteGroupByIDCompleted As DeleteGroupByIDCompletedEventHandler
        
        Public Event Groups_EditMember_ByAddressCompleted As Groups_EditMember_ByAddressCompletedEventHandler
        
        ''' <summary>
        ''' Editing a member by ID reports here, and by address through the event just above.
        ''' </summary>
        Public Event Groups_EditMember_ByIDCompleted As Groups_EditMember_ByIDCompletedEventHandler
        
        Public Event DeleteGroupByNameCompleted As DeleteGroupByNameCompletedEventHandler
        
        Public Event AddGroupFieldCompleted As AddGroupFieldCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the _Big field-add operation.
        ''' </summary>
        Public Event AddGroupField_BigCompleted As AddGroupField_BigCompletedEventHandler
        
        Public Event DeleteGroupFieldCompleted As DeleteGroupFieldCompletedEventHandler
        
        Public Event AddGroupMemberStringCompleted As AddGroupMemberStringCompletedEventHandler
        
        ''' <summary>
        ''' Pairs with AddGroupMemberOperationCompleted.
        ''' </summary>
        Public Event AddGroupMemberCompleted As AddGroupMemberCompletedEventHandler
        
        Public Event DeleteGroupMemberCompleted As DeleteGroupMemberCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler takes away one attachment of the given handler per call. Removing a
        ''' handler that was never attached does nothing and raises no error.
        ''' </summary>
        Public Event SendMassEmailCompleted As SendMassEmailCompletedEventHandler
        
        Public Event SendMassEmailPreviousCompleted As SendMassEmailPreviousCompletedEventHandler
        
        ''' <summary>
        ''' Previous2 has its own event apart from SendMassEmailPreviousCompleted.
        ''' </summary>
        Public Event SendMassEmailPrevious2Completed As SendMassEmailPrevious2CompletedEventHandler
        
        Public Event SendMassEmailRawCompleted As SendMassEmailRawCompletedEventHandler
        
        Public Event DeleteMassEmailCompleted As DeleteMassEmailCompletedEventHandler
        
        ''' <summary>
        ''' Single mass-email report completions. The _Multiple_String event is separate.
        ''' </summary>
        Public Event GetMassEmailReportCompleted As GetMassEmailReportCompletedEventHandler
        
        Public Event GetGroupMemberCountCompleted As GetGroupMemberCountCompletedEventHandler
        
        ''' <summary>
        ''' Membership-test results arrive here, member counts through GetGroupMemberCountCompleted.
        ''' </summary>
        Public Event IsMemberInGroupCompleted As IsMemberInGroupCompletedEventHandler
        
        ''' <summary>
        ''' ImportGroupMembersFromData, ImportGroupMembersFromData2, ImportGroupMembersFromFile and
        ''' ImportGroupMembersFromFile2 are four separate operations with four completion events. A
        ''' handler on one does not hear the others.
        ''' </summary>
        Public Event ImportGroupMembersFromDataCompleted As ImportGroupMembersFromDataCompletedEventHandler
        
        Public Event ImportGroupMembersFromData2Completed As ImportGroupMembersFromData2CompletedEventHandler
        
        Public Event ImportGroupMembersFromFileCompleted As ImportGroupMembersFromFileCompletedEventHandler
        
        Public Event ImportGroupMembersFromFile2Completed As ImportGroupMembersFromFile2CompletedEventHandler
        
        ''' <summary>
        ''' General recipient report events, separate from the transactional recipient events.
        ''' </summary>
        Public Event Reports_GetRecipients_StringCompleted As Reports_GetRecipients_StringCompletedEventHandler
        
        Public Event Reports_GetRecipients_DataSetCompleted As Reports_GetRecipients_DataSetCompletedEventHandler
        
        Public Event Reports_GetRecipients_XMLCompleted As Reports_GetRecipients_XMLCompletedEventHandler
        
        Public Event Reports_GetOpens_DataSetCompleted As Reports_GetOpens_DataSetCompletedEventHandler
        
        Public Event Reports_GetOpens_XMLCompleted As Reports_GetOpens_XMLCompletedEventHandler
        
        ''' <summary>
        ''' String form of campaign opens. The transactional opens events do not fire for it.
        ''' </summary>
        Public Event Reports_GetOpens_StringCompleted As Reports_GetOpens_StringCompletedEventHandler
        
        Public Event Reports_GetAllClicks_DataSetCompleted As Reports_GetAllClicks_DataSetCompletedEventHandler
        
        Public Event Reports_GetAllClicks_XMLCompleted As Reports_GetAllClicks_XMLCompletedEventHandler
        
        Public Event Reports_GetAllClicks_StringCompleted As Reports_GetAllClicks_StringCompletedEventHandler
        
        Public Event Reports_GetClicksByURL_DataSetCompleted As Reports_GetClicksByURL_DataSetCompletedEventHandler
        
        Public Event Reports_GetClicksByURL_XMLCompleted As Reports_GetClicksByURL_XMLCompletedEventHandler
        
        ''' <summary>
        ''' Last of the clicks-by-URL events.
        ''' </summary>
        Public Event Reports_GetClicksByURL_StringCompleted As Reports_GetClicksByURL_StringCompletedEventHandler
        
        ''' <summary>
        ''' This event keeps the "Dataset" casing while the complaints events above use "DataSet".
        ''' Both spellings name the same kind of result, and either casing of this exact name
        ''' resolves to this one declaration.
        ''' </summary>
        Public Event Reports_GetComplaintsByCampaign_DatasetCompleted As Reports_GetComplaintsByCampaign_DatasetCompletedEventHandler
        
        Public Event Reports_GetComplaintsByCampaign_XMLCompleted As Reports_GetComplaintsByCampaign_XMLCompletedEventHandler
        
        Public Event Reports_GetComplaintsByCampaign_StringCompleted As Reports_GetComplaintsByCampaign_StringCompletedEventHandler
        
        ''' <summary>
        ''' The group list has DataSet, XML and String events.
        ''' </summary>
        Public Event Groups_GetList_DataSetCompleted As Groups_GetList_DataSetCompletedEventHandler
        
        Public Event Groups_GetList_XMLCompleted As Groups_GetList_XMLCompletedEventHandler
        
        Public Event Groups_GetList_StringCompleted As Groups_GetList_StringCompletedEventHandler
        
        Public Event Reports_GetUnsubscribesByCampaign_DataSetCompleted As Reports_GetUnsubscribesByCampaign_DataSetCompletedEventHandler
        
        Public Event Reports_GetUnsubscribesByCampaign_StringCompleted As Reports_GetUnsubscribesByCampaign_StringCompletedEventHandler
        
        ''' <summary>
        ''' Unsubscribes-by-campaign XML completions arrive here.
        ''' </summary>
        Public Event Reports_GetUnsubscribesByCampaign_XMLCompleted As Reports_GetUnsubscribesByCampaign_XMLCompletedEventHandler
        
        Public Event Reports_GetBouncesByCampaign_DataSetCompleted As Reports_GetBouncesByCampaign_DataSetCompletedEventHandler
        
        Public Event Reports_GetBouncesByCampaign_XMLCompleted As Reports_GetBouncesByCampaign_XMLCompletedEventHandler
        
        Public Event Reports_GetBouncesByCampaign_StringCompleted As Reports_GetBouncesByCampaign_StringCompletedEventHandler
        
        ''' <summary>
        ''' The numbered bounce events pair with the unnumbered ones only by name. A subscriber to
        ''' Reports_GetBouncesByCampaign_DataSetCompleted is not notified when the DataSet2
        ''' operation completes.
        ''' </summary>
        Public Event Reports_GetBouncesByCampaign_DataSet2Completed As Reports_GetBouncesByCampaign_DataSet2CompletedEventHandler
        
        Public Event Reports_GetBouncesByCampaign_XML2Completed As Reports_GetBouncesByCampaign_XML2CompletedEventHandler
        
        ''' <summary>
        ''' Sixth of the campaign bounce events.
        ''' </summary>
        Public Event Reports_GetBouncesByCampaign_String2Completed As Reports_GetBouncesByCampaign_String2CompletedEventHandler
        
        Public Event Reports_GetForwards_DataSetCompleted As Reports_GetForwards_DataSetCompletedEventHandler
        
        Public Event Reports_GetForwards_XMLCompleted As Reports_GetForwards_XMLCompletedEventHandler
        
        Public Event Reports_GetForwards_StringCompleted As Reports_GetForwards_StringCompletedEventHandler
        
        Public Event Reports_GetReplies_DataSetCompleted As Reports_GetReplies_DataSetCompletedEventHandler
        
        Public Event Reports_GetReplies_StringCompleted As Reports_GetReplies_StringCompletedEventHandler
        
        ''' <summary>
        ''' Replies list String before XML. Pairing with the slots is by name only.
        ''' </summary>
        Public Event Reports_GetReplies_XMLCompleted As Reports_GetReplies_XMLCompletedEventHandler
        
        ''' <summary>
        ''' Unnumbered DataSet event of the mass-email information report.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_DataSetCompleted As Reports_GetMassEmailInformation_DataSetCompletedEventHandler
        
        ''' <summary>
        ''' Last event declared. Its slot is Reports_GetMassEmailInformation_XMLOperationCompleted.
        ''' </summary>
        Public Event Reports_GetMassEmailInformation_XMLCompleted As Reports_GetMassEmailInformation_XMLCompletedEventHandler
        
    End Class
    
End Namespace
