' Reverses a parts invoice: the constructor creates the "Invoice" record, and Credit puts the
' user's branch in position 2 of "InvoiceNo" and passes that record to the host program. The
' program's reply replaces "Invoice", which callers read through the Invoice property after an OK
' result.
Imports DorleVo


Public Class frmPartsReverseInvoice
    Inherits TalvoTia.frmDmsBase

#Region "Form Specific Methods"
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Invoice")
    End Sub

    Private Sub frmPartsReverseInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCredit_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles btnCredit.Click

        Try
            dms.set_data("InvoiceNo", 2, 0, 0, dmsuser.BranchNo)

            dms.set_record("Invoice", dms.CallProg("WIN.PARTS.REVERSE.INVOICE", dms.get_record("InvoiceNo")))

            ' If position 47 of the reply is "0", the dialog stays open and shows the text from
            ' position 48. Any other value closes it with OK.
            If dms.get_data("Invoice", 47, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: ': " & dms.get_data("Invoice", 48, 0, 0), MsgBoxStyle.OkOnly, Nothing)
            Else
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            ' Errors are only logged, so the dialog stays open with no DialogResult set.
            WriteDiagnostics("frmPartsReverseInvoice_btnCredit_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles btnCancel.Click

        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPartsReverseInvoice_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Form Specific Properties"
    ''' <summary>
    ''' Holds the host's reply after a successful Credit. Before that, it holds the record created
    ''' in the constructor.
    ''' </summary>
    Public ReadOnly Property Invoice() As PrideRel.DynamicArray
        Get
            Return dms.get_record("Invoice")
        End Get
    End Property
#End Region

End Class
