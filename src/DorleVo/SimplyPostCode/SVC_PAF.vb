' Three event-argument classes carry the outcome of asynchronous web-service calls. Each one
' passes the exception, the cancellation flag and the user state to AsyncCompletedEventArgs, and
' keeps the results array from its constructor. Result is a typed view of the array's first
' element. Reading Result first rethrows any recorded failure or cancellation, so handlers should
' check Error or Cancelled before reading it.
Namespace SimplyPostCode
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUrlforPrefuredMapCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's return values. Only element 0 is ever read, so the array needs at least one
    ''' element when Result is accessed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores these three values, and RaiseExceptionIfNecessary consults them
        ' later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException wrapping Error when an error was recorded, or
            ' InvalidOperationException when Cancelled is true, so the cast is never reached on a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SearchForThoroughfareAddressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DorleVo.SimplyPostCode.PL_AddressRecord
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields Nothing if element 0 is Nothing, and throws InvalidCastException if it holds
            ' some other type.
            Return CType(Me.results(0),DorleVo.SimplyPostCode.PL_AddressRecord)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SearchForPostZonDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built the same way as the thoroughfare variant, and its Result is also a PL_AddressRecord.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DorleVo.SimplyPostCode.PL_AddressRecord
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DorleVo.SimplyPostCode.PL_AddressRecord)
        End Get
    End Property
End Class
End Namespace
