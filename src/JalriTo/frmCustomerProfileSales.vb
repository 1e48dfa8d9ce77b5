Imports System.ComponentModel
Imports DorleVo
Imports DevExpress.XtraEditors

Public Class frmCustomerProfileSales
    Inherits TalvoTia.frmDmsBase
    Private _CustomerId As String
    Private _Cancel As Boolean = False

    Public Sub New(ByVal CustomerId As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Create the SalesProfile Record
        dms.createrecord("SalesProfile", "CUSTOMERS.PROFILE.SALES", CustomerId, DorleVo.clsDmsData.ReadAction.Update)
        ' Runs after the record is created so the bound controls show its values.
        dms.RefreshControls()

    End Sub

    Private Sub frmCustomerProfileParts_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            'Write the SalesProfile Record
            If _Cancel = False Then
                dms.WriteRecord("SalesProfile")
            End If

        Catch ex As Exception
            ' A failed write is logged and shown; the customer window still closes, so the edits are lost.
            WriteDiagnostics("JalriTo.frmCustomerProfileSales.frmCustomerProfileParts_Closing - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The sales profile could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Sets the flag before releasing, so a later close skips writing the released record.
    ''' </summary>
    Public Sub Cancel()
        Try
            'Set the flag to indicate that Cancel has been pressed
            _Cancel = True

            'Release the SalesProfile Record
            dms.ReleaseRecord("SalesProfile")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileSales.Cancel - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub frmCustomerProfileSales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
