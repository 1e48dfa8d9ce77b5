' Generated web-service client pieces (Completed delegates and event args) restored for this part's own
' proxy copy: written from the operations declared in the other files of this folder.
Option Strict Off
Option Explicit On

Namespace uk.co.data8.webservices.mobilevalidation
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CodeVerifyCompletedEventHandler(ByVal sender As Object, ByVal e As CodeVerifyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CodeVerifySimpleCompletedEventHandler(ByVal sender As Object, ByVal e As CodeVerifySimpleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub IsValidCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub IsValidMultipleCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidMultipleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub IsValidSimpleCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidSimpleCompletedEventArgs)
    '''<remarks/> Result of the IsValid calls (missing from this copy; the member its callers use).
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Enum MobileValidationStatus
        
        '''<remarks/>
        Invalid
    End Enum
End Namespace
