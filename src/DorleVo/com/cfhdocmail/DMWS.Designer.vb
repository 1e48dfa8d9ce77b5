Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DMWSSoap", [Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExtendedProperty()))>  _
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CreateFileMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDeliveryAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMailingOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateBackgroundFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateFromLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateFromOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailPackFromLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailPackFromOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDesignerTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDesignerImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDesignerStoredImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDesignerTextOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetMailPackVariableValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTemplateVariableValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateUseRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateBackgroundRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListFromLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListFromOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddSelfOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AutoCorrectAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetMailingListProofOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteMailPackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteMailingListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTemplateImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProcessMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMailingDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProofFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProofImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMailingGUIDFromOrderRefOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UserApproveMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelMailingApprovalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMailingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMailingsPageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryTemplatesPageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryBackgroundsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryBackgroundsPageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryMailPacksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryMailPacksPageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryMailingListsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListLibraryMailingListsPageCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMailingFilterCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMailingFiltersForCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListTemplateVariablesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMailingVariableValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListProductTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListDocumentTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddUserOrganisationStructureLinkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddUserSignupDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListFileToLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListStringToLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateFileToLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddBackgroundFileToLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailPackToLibraryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateToLibraryMailPackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListStringForAddressCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailingListFileForAddressCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PollMailingListAddressCountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMailingPriceEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPriceEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMailPackZipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMailingListZipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExtendedCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExtendedCallDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DorleVo_com_cfhdocmail_DMWS
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CreateFileMailingCompleted As CreateFileMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateMailingCompleted As CreateMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event AddMailingFilterCompleted As AddMailingFilterCompletedEventHandler
        
        '''<remarks/>
        Public Event AddDeliveryAddressCompleted As AddDeliveryAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateMailingOptionsCompleted As UpdateMailingOptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTemplateFileCompleted As AddTemplateFileCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTemplateBackgroundFileCompleted As AddTemplateBackgroundFileCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTemplateFromLibraryCompleted As AddTemplateFromLibraryCompletedEventHandler
        
    End Class


End Namespace
