''' <summary>
''' Shows one of two setup forms modally, then disposes it and forces two garbage collections, each
''' followed by a wait for finalizers.
''' </summary>
Public Class Sage

    Public Sub DisplaySageParameters()
        Dim RefSet As New frmSageSetup
        RefSet.ShowDialog()
        RefSet.Dispose()
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
        ' The second pass reclaims objects whose finalizers only ran during the first wait.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Public Sub DisplaySage200Parameters()
        Dim SubSet As New frmSage200Setup
        SubSet.ShowDialog()
        SubSet.Dispose()
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub
End Class
