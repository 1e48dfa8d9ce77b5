' Generated web-service client pieces (Completed delegates and event args) restored for this part's own
' proxy copy: written from the operations declared in the other files of this folder.
Option Strict Off
Option Explicit On

Namespace SimplyPostCode
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetAddressRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetAddressRecordCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetUrlforPrefuredMapCompletedEventHandler(ByVal sender As Object, ByVal e As GetUrlforPrefuredMapCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SearchForAddressCompletedEventHandler(ByVal sender As Object, ByVal e As SearchForAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SearchForPostZonDataCompletedEventHandler(ByVal sender As Object, ByVal e As SearchForPostZonDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SearchForThoroughfareAddressCompletedEventHandler(ByVal sender As Object, ByVal e As SearchForThoroughfareAddressCompletedEventArgs)
End Namespace
