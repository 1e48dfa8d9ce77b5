''' <summary>
''' Runs an action on a Windows Forms control's owning thread: off that thread it goes through the
''' blocking Control.Invoke, otherwise it runs directly. currUser is shared module state.
''' </summary>
Module DmsModule
    Public currUser As String

    '******************************************************************
    ' Invoke Delegate
    '   Manages the delegation of Windows Forms Control Invocation
    '******************************************************************
    Public Sub Invoke(ByVal control As Control, ByVal action As System.Action)
        If control.InvokeRequired Then
            control.Invoke(New System.Windows.Forms.MethodInvoker(Sub() action.Invoke))
        Else
            action.Invoke()
        End If
    End Sub

End Module
