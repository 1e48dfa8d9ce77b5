' Dialog for one address-history record that dms holds under the name "propRec", starting blank or
' from a passed record. Add copies that record into propRec and returns OK; Cancel returns Cancel.
Imports PrideRel

Public Class frmEnquiryFinanceAddAddressHistory

    Public Property propRec As DynamicArray

    Public Sub New(ByVal vmc As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("propRec")
        setVmc(vmc)
    End Sub

    Public Sub New(ByVal pRecord As DynamicArray, ByVal vmc As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("propRec")
        ' Replaces the record just created, so the fields start from the caller's values.
        dms.record("propRec") = pRecord
        setVmc(vmc)
    End Sub

    Private Sub setVmc(ByVal vmc As Integer)

        ' All nine text boxes get the same vmc.
        DmsTextBox16.Vmc = vmc
        DmsTextBox17.Vmc = vmc
        DmsTextBox18.Vmc = vmc
        DmsTextBox19.Vmc = vmc
        DmsTextBox20.Vmc = vmc
        DmsTextBox21.Vmc = vmc
        DmsTextBox22.Vmc = vmc
        DmsTextBox23.Vmc = vmc
        DmsTextBox24.Vmc = vmc

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        ' propRec is set only here, so after Cancel it stays Nothing.
        propRec = dms.record("propRec")
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        DialogResult = DialogResult.Cancel
        Close()

    End Sub

End Class
