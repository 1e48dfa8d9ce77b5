' A modal dialog for a mail-order record: the constructor places the caller's record in the dms
' "MailOrder" slot and gives three controls a Vmc position, and the buttons set DialogResult and
' close. The caller then reads the record back through MailOrderRecord.
Imports DorleVo
Imports PrideRel

Public Class frmMailOrderDeliveryDetails

    Public Sub New(ByVal MailOrderRecord As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("MailOrder")

        dms.record("MailOrder") = MailOrderRecord

        Dim Vmc As Integer = dms.Dcount("MailOrder", 45, 0) + 1

        DmsLookup1.Vmc = Vmc
        DmsLookup2.Vmc = Vmc
        DmsTextBox1.Vmc = Vmc

    End Sub

    Private Sub frmMailOrderDeliveryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try

            ' Setting DialogResult first lets the caller tell Confirm from Cancel.
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmMailOrderDeliveryDetails_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the dms slot, not a copy.
    ''' </summary>
    Public Property MailOrderRecord() As DynamicArray
        Get
            Return dms.record("MailOrder")
        End Get
        Set(ByVal value As DynamicArray)
            dms.record("MailOrder") = value
        End Set
    End Property

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try

            ' Cancel leaves the dms slot as it stands.
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmMailOrderDeliveryDetails_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
