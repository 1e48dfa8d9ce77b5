' Generated web-service client pieces (Completed delegates and event args) restored for this part's own
' proxy copy: written from the operations declared in the other files of this folder.
Option Strict Off
Option Explicit On

Namespace com.cfhdocmail
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddAddressCompletedEventHandler(ByVal sender As Object, ByVal e As AddAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddBackgroundFileToLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddBackgroundFileToLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddDeliveryAddressCompletedEventHandler(ByVal sender As Object, ByVal e As AddDeliveryAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddDesignerImageCompletedEventHandler(ByVal sender As Object, ByVal e As AddDesignerImageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddDesignerStoredImageCompletedEventHandler(ByVal sender As Object, ByVal e As AddDesignerStoredImageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddDesignerTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As AddDesignerTemplateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddDesignerTextCompletedEventHandler(ByVal sender As Object, ByVal e As AddDesignerTextCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailPackFromLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailPackFromLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailPackFromOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailPackFromOrderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailPackToLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailPackToLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingFilterCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingFilterCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListFileCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListFileForAddressCountCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListFileForAddressCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListFileToLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListFileToLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListFromLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListFromLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListFromOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListFromOrderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListStringCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListStringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListStringForAddressCountCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListStringForAddressCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddMailingListStringToLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailingListStringToLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddSelfCompletedEventHandler(ByVal sender As Object, ByVal e As AddSelfCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateBackgroundFileCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateBackgroundFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateBackgroundRuleCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateBackgroundRuleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateFileCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateFileToLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateFileToLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateFromLibraryCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateFromLibraryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateFromOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateFromOrderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateToLibraryMailPackCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateToLibraryMailPackCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTemplateUseRuleCompletedEventHandler(ByVal sender As Object, ByVal e As AddTemplateUseRuleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddUserCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddUserOrganisationStructureLinkCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserOrganisationStructureLinkCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddUserSignupDataCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserSignupDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AutoCorrectAddressesCompletedEventHandler(ByVal sender As Object, ByVal e As AutoCorrectAddressesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CancelMailingCompletedEventHandler(ByVal sender As Object, ByVal e As CancelMailingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CancelMailingApprovalCompletedEventHandler(ByVal sender As Object, ByVal e As CancelMailingApprovalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CreateFileMailingCompletedEventHandler(ByVal sender As Object, ByVal e As CreateFileMailingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CreateMailingCompletedEventHandler(ByVal sender As Object, ByVal e As CreateMailingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteMailPackCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMailPackCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteMailingCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMailingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteMailingListCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMailingListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTemplateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ExtendedCallCompletedEventHandler(ByVal sender As Object, ByVal e As ExtendedCallCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ExtendedCallDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As ExtendedCallDefinitionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As GetBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMailPackZipCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailPackZipCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMailingDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailingDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMailingGUIDFromOrderRefCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailingGUIDFromOrderRefCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMailingListZipCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailingListZipCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMailingPriceEstimateCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailingPriceEstimateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetPriceEstimateCompletedEventHandler(ByVal sender As Object, ByVal e As GetPriceEstimateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetProofFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetProofFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetProofImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetProofImageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetTemplateImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateImageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListDocumentTypesCompletedEventHandler(ByVal sender As Object, ByVal e As ListDocumentTypesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryBackgroundsCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryBackgroundsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryBackgroundsPageCountCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryBackgroundsPageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryMailPacksCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryMailPacksCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryMailPacksPageCountCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryMailPacksPageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryMailingListsCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryMailingListsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryMailingListsPageCountCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryMailingListsPageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryTemplatesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListLibraryTemplatesPageCountCompletedEventHandler(ByVal sender As Object, ByVal e As ListLibraryTemplatesPageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListMailingFilterCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As ListMailingFilterCategoriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListMailingFiltersForCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As ListMailingFiltersForCategoryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListMailingVariableValuesCompletedEventHandler(ByVal sender As Object, ByVal e As ListMailingVariableValuesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListMailingsCompletedEventHandler(ByVal sender As Object, ByVal e As ListMailingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListMailingsPageCountCompletedEventHandler(ByVal sender As Object, ByVal e As ListMailingsPageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListProductTypesCompletedEventHandler(ByVal sender As Object, ByVal e As ListProductTypesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ListTemplateVariablesCompletedEventHandler(ByVal sender As Object, ByVal e As ListTemplateVariablesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub PollMailingListAddressCountsCompletedEventHandler(ByVal sender As Object, ByVal e As PollMailingListAddressCountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ProcessMailingCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessMailingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SetMailPackVariableValueCompletedEventHandler(ByVal sender As Object, ByVal e As SetMailPackVariableValueCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SetMailingListProofOptionCompletedEventHandler(ByVal sender As Object, ByVal e As SetMailingListProofOptionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SetTemplateVariableValueCompletedEventHandler(ByVal sender As Object, ByVal e As SetTemplateVariableValueCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub UpdateMailingOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMailingOptionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub UserApproveMailingCompletedEventHandler(ByVal sender As Object, ByVal e As UserApproveMailingCompletedEventArgs)
End Namespace
