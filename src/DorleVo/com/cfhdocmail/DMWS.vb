' Declares a public event for each named remote operation on a SOAP-over-HTTP client, which
' inherits its request machinery from SoapHttpClientProtocol, so callers can attach handlers to
' just the operations they care about. Option Strict Off permits late binding and implicit
' narrowing conversions in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event uses its own delegate type, which fixes the handler signature; with no custom
        ''' accessors, any number of handlers may attach, and RaiseEvent with none attached does
        ''' nothing.
        ''' </summary>
        Public Event AddTemplateFromOrderCompleted As AddTemplateFromOrderCompletedEventHandler
        
        Public Event AddMailPackFromLibraryCompleted As AddMailPackFromLibraryCompletedEventHandler
        
        Public Event AddMailPackFromOrderCompleted As AddMailPackFromOrderCompletedEventHandler
        
        Public Event AddDesignerTemplateCompleted As AddDesignerTemplateCompletedEventHandler
        
        Public Event AddDesignerImageCompleted As AddDesignerImageCompletedEventHandler
        
        Public Event AddDesignerStoredImageCompleted As AddDesignerStoredImageCompletedEventHandler
        
        Public Event AddDesignerTextCompleted As AddDesignerTextCompletedEventHandler
        
        Public Event SetMailPackVariableValueCompleted As SetMailPackVariableValueCompletedEventHandler
        
        Public Event SetTemplateVariableValueCompleted As SetTemplateVariableValueCompletedEventHandler
        
        Public Event AddTemplateUseRuleCompleted As AddTemplateUseRuleCompletedEventHandler
        
        Public Event AddTemplateBackgroundRuleCompleted As AddTemplateBackgroundRuleCompletedEventHandler
        
        Public Event AddMailingListFileCompleted As AddMailingListFileCompletedEventHandler
        
        Public Event AddMailingListStringCompleted As AddMailingListStringCompletedEventHandler
        
        Public Event AddMailingListFromLibraryCompleted As AddMailingListFromLibraryCompletedEventHandler
        
        Public Event AddMailingListFromOrderCompleted As AddMailingListFromOrderCompletedEventHandler
        
        Public Event AddAddressCompleted As AddAddressCompletedEventHandler
        
        ''' <summary>
        ''' AddSelf and AddAddress have separate events, so a handler attached to one is not called
        ''' for the other.
        ''' </summary>
        Public Event AddSelfCompleted As AddSelfCompletedEventHandler
        
        Public Event AutoCorrectAddressesCompleted As AutoCorrectAddressesCompletedEventHandler
        
        Public Event SetMailingListProofOptionCompleted As SetMailingListProofOptionCompletedEventHandler
        
        Public Event CancelMailingCompleted As CancelMailingCompletedEventHandler
        
        Public Event DeleteMailingCompleted As DeleteMailingCompletedEventHandler
        
        Public Event DeleteTemplateCompleted As DeleteTemplateCompletedEventHandler
    End Class
    
End Namespace
