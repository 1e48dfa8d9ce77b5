' Generated web-service client pieces (Completed delegates) restored for this part's own proxy
' copy: written from the operations declared in email.nav.Reference.vb.
Option Strict Off
Option Explicit On

Namespace email.nav

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
	Public Delegate Sub PicCompletedEventHandler(ByVal sender As Object, ByVal e As PicCompletedEventArgs)

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
	Public Delegate Sub LinkCompletedEventHandler(ByVal sender As Object, ByVal e As LinkCompletedEventArgs)

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
	Public Delegate Sub CLCompletedEventHandler(ByVal sender As Object, ByVal e As CLCompletedEventArgs)

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
	Public Delegate Sub RLCompletedEventHandler(ByVal sender As Object, ByVal e As RLCompletedEventArgs)

End Namespace
