' Declares the completion events that this SOAP-over-HTTP client proxy exposes for its service
' operations, one event per operation, each typed by its own handler delegate. DMWS is Partial and
' inherits SoapHttpClientProtocol, so these events join the class's other declarations. Callers
' attach handlers with AddHandler or a WithEvents field. Option Strict Off lets this file use late
' binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each List...Completed event below has its own delegate type, so a handler method must
        ''' match that delegate's signature to be attached.
        ''' </summary>
        Public Event ListMailingFilterCategoriesCompleted As ListMailingFilterCategoriesCompletedEventHandler
        
        Public Event ListMailingFiltersForCategoryCompleted As ListMailingFiltersForCategoryCompletedEventHandler
        
        Public Event ListTemplateVariablesCompleted As ListTemplateVariablesCompletedEventHandler
        
        Public Event ListMailingVariableValuesCompleted As ListMailingVariableValuesCompletedEventHandler
        
        Public Event ListProductTypesCompleted As ListProductTypesCompletedEventHandler
        
        Public Event ListDocumentTypesCompleted As ListDocumentTypesCompletedEventHandler
        
        ''' <summary>
        ''' Handlers for account and user setup receive whatever event argument their delegate type
        ''' defines.
        ''' </summary>
        Public Event CreateAccountCompleted As CreateAccountCompletedEventHandler
        
        Public Event AddUserCompleted As AddUserCompletedEventHandler
        
        Public Event AddUserOrganisationStructureLinkCompleted As AddUserOrganisationStructureLinkCompletedEventHandler
        
        Public Event AddUserSignupDataCompleted As AddUserSignupDataCompletedEventHandler
        
        ''' <summary>
        ''' The File and String variants for mailing lists are separate events, so a handler on one
        ''' is never called for the other.
        ''' </summary>
        Public Event AddMailingListFileToLibraryCompleted As AddMailingListFileToLibraryCompletedEventHandler
        
        Public Event AddMailingListStringToLibraryCompleted As AddMailingListStringToLibraryCompletedEventHandler
        
        Public Event AddTemplateFileToLibraryCompleted As AddTemplateFileToLibraryCompletedEventHandler
        
        Public Event AddBackgroundFileToLibraryCompleted As AddBackgroundFileToLibraryCompletedEventHandler
        
        Public Event AddMailPackToLibraryCompleted As AddMailPackToLibraryCompletedEventHandler
        
        Public Event AddTemplateToLibraryMailPackCompleted As AddTemplateToLibraryMailPackCompletedEventHandler
        
        ''' <summary>
        ''' These three address-count events each keep their own subscriber list, so subscribing to
        ''' an add event does not deliver poll completions.
        ''' </summary>
        Public Event AddMailingListStringForAddressCountCompleted As AddMailingListStringForAddressCountCompletedEventHandler
        
        Public Event AddMailingListFileForAddressCountCompleted As AddMailingListFileForAddressCountCompletedEventHandler
        
        Public Event PollMailingListAddressCountsCompleted As PollMailingListAddressCountsCompletedEventHandler
        
        ''' <summary>
        ''' The two price-estimate events are independent, so a handler must be attached to each one
        ''' it should hear.
        ''' </summary>
        Public Event GetMailingPriceEstimateCompleted As GetMailingPriceEstimateCompletedEventHandler
        
        Public Event GetPriceEstimateCompleted As GetPriceEstimateCompletedEventHandler
    End Class
    
End Namespace
