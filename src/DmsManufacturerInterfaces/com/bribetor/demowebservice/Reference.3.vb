' Declares the delegate types that handlers must match for the completion events of the
' demo-booking service's asynchronous operations. Each delegate takes the raising object and that
' operation's completed-event arguments from this namespace.
Namespace com.bribetor.demowebservice
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub adddemobookingCompletedEventHandler(ByVal sender As Object, ByVal e As adddemobookingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub addeditvehicleCompletedEventHandler(ByVal sender As Object, ByVal e As addeditvehicleCompletedEventArgs)
    
    ''' <summary>
    ''' The identifier keeps the service's lowercase operation name, including its leading digit
    ''' after get, and its argument type follows the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub get3rdpartybookingsCompletedEventHandler(ByVal sender As Object, ByVal e As get3rdpartybookingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getcoloursCompletedEventHandler(ByVal sender As Object, ByVal e As getcoloursCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getdemobookingsCompletedEventHandler(ByVal sender As Object, ByVal e As getdemobookingsCompletedEventArgs)
    
    ''' <summary>
    ''' A matching handler is declared, for example, as Sub OnBookings(sender As Object, e As
    ''' getdemobookingsbyextdburnCompletedEventArgs), and attached through this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getdemobookingsbyextdburnCompletedEventHandler(ByVal sender As Object, ByVal e As getdemobookingsbyextdburnCompletedEventArgs)
    
End Namespace
