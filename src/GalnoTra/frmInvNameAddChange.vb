''' <summary>
''' Edits an alternative details record: the caller sets AltRec before showing the form, the Shown
''' handler loads it, and OK saves the address and hands the record back, setting cancelled False.
''' </summary>
Public Class frmInvNameAddChange
    ''' <summary>
    ''' Stays True for every close except OK, including the window's close box.
    ''' </summary>
    Public cancelled As Boolean = True
    Public AltRec As PrideRel.DynamicArray ' Alternatice CSI details/addresses

    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("altdets")        ' Create ondemand details  
    End Sub

    Private Sub dmsBtnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnOK.Click
        cancelled = False
        dmsAdd.SaveAddress()
        AltRec = dms.record("altdets")          ' Assign back to caller
        Me.Close()
    End Sub

    Private Sub dmsBtnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnCancel.Click
        cancelled = True
        Me.Close()
    End Sub

    Private Sub frmInvNameAddChange_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs after the constructor's CreateRecordOnly, so the caller's AltRec replaces that
        ' freshly created record before the address fields are loaded.
        dms.record("altdets") = AltRec
        dmsAdd.GetAddress()
    End Sub
End Class
