' Declares, inside the partial SOAP client class DMWS built on SoapHttpClientProtocol, one public
' completion event per web-service operation, each typed by its own delegate so a handler receives
' that operation's specific arguments. Partial merges these declarations into the single DMWS
' class at compile time. Option Strict Off lets late binding and implicit narrowing conversions
' compile in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, raising an event with no attached handlers does nothing, so subscribing
        ''' is optional; attach a handler with AddHandler or through a WithEvents field.
        ''' </summary>
        Public Event DeleteMailPackCompleted As DeleteMailPackCompletedEventHandler
        
        Public Event DeleteMailingListCompleted As DeleteMailingListCompletedEventHandler
        
        Public Event GetTemplateImageCompleted As GetTemplateImageCompletedEventHandler
        
        Public Event ProcessMailingCompleted As ProcessMailingCompletedEventHandler
        
        Public Event GetMailingDetailsCompleted As GetMailingDetailsCompletedEventHandler
        
        Public Event GetStatusCompleted As GetStatusCompletedEventHandler
        
        Public Event GetProofFileCompleted As GetProofFileCompletedEventHandler
        
        Public Event GetProofImageCompleted As GetProofImageCompletedEventHandler
        
        Public Event GetBalanceCompleted As GetBalanceCompletedEventHandler
        
        Public Event GetMailingGUIDFromOrderRefCompleted As GetMailingGUIDFromOrderRefCompletedEventHandler
        
        Public Event UserApproveMailingCompleted As UserApproveMailingCompletedEventHandler
        
        Public Event CancelMailingApprovalCompleted As CancelMailingApprovalCompletedEventHandler
        
        Public Event ListMailingsCompleted As ListMailingsCompletedEventHandler
        
        ''' <summary>
        ''' Each listing operation and its page-count counterpart have separate events, so a handler
        ''' on ListMailingsCompleted never receives page-count results.
        ''' </summary>
        Public Event ListMailingsPageCountCompleted As ListMailingsPageCountCompletedEventHandler
        
        Public Event ListLibraryTemplatesCompleted As ListLibraryTemplatesCompletedEventHandler
        
        Public Event ListLibraryTemplatesPageCountCompleted As ListLibraryTemplatesPageCountCompletedEventHandler
        
        Public Event ListLibraryBackgroundsCompleted As ListLibraryBackgroundsCompletedEventHandler
        
        Public Event ListLibraryBackgroundsPageCountCompleted As ListLibraryBackgroundsPageCountCompletedEventHandler
        
        Public Event ListLibraryMailPacksCompleted As ListLibraryMailPacksCompletedEventHandler
        
        Public Event ListLibraryMailPacksPageCountCompleted As ListLibraryMailPacksPageCountCompletedEventHandler
        
        Public Event ListLibraryMailingListsCompleted As ListLibraryMailingListsCompletedEventHandler
        
        ''' <summary>
        ''' Each delegate type is named here only, and its signature decides what arguments the
        ''' matching handler must accept.
        ''' </summary>
        Public Event ListLibraryMailingListsPageCountCompleted As ListLibraryMailingListsPageCountCompletedEventHandler
    End Class
    
End Namespace
