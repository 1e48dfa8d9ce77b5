' Shows a dialog that edits an employment-history record held by dms under the key "propRec",
' starting either empty or from a caller's record. Callers read propRec after the dialog returns
' OK.
Imports PrideRel
Public Class frmEnquiryFinanceAddEmploymentHistory

    Public Property propRec As DynamicArray

    Sub New(vmc As Integer)
        InitializeComponent()
        dms.CreateRecordOnly("propRec")
        setVmc(vmc)
    End Sub

    Sub New(pRecord As DynamicArray, vmc As Integer)
        InitializeComponent()
        dms.CreateRecordOnly("propRec")
        ' Replaces the new empty record so the dialog edits the caller's record.
        dms.record("propRec") = pRecord
        setVmc(vmc)
    End Sub

    ''' <summary>
    ''' Gives all eight text boxes the same Vmc value.
    ''' </summary>
    Private Sub setVmc(vmc As Integer)
        DmsTextBox30.Vmc = vmc
        DmsTextBox31.Vmc = vmc
        DmsTextBox32.Vmc = vmc
        DmsTextBox33.Vmc = vmc
        DmsTextBox34.Vmc = vmc
        DmsTextBox35.Vmc = vmc
        DmsTextBox36.Vmc = vmc
        DmsTextBox37.Vmc = vmc
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' propRec is only assigned here, so after Cancel it stays Nothing unless a caller set it.
        propRec = dms.record("propRec")
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
