Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NavigatorSetup.NavigatorSetup
        End Sub
    End Class
End Namespace
