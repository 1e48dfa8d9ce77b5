''' <summary>
''' Form built on the shared base form that starts with its dialog result set to Cancel, so closing
''' it without an explicit result reports cancellation.
''' </summary>
Public Class frmClaimSearch
    Inherits TalvoTia.frmDmsBase


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


    Private Sub frmClaimSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try


            ' make def response CANCEL...           
            DialogResult = System.Windows.Forms.DialogResult.Cancel


        Catch ex As Exception
            ' A failure while loading is only logged with a form-and-method prefix, so the form
            ' still opens.
            WriteDiagnostics("frmClaimSearch.vb_frmClaimSearch_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected


    End Sub

    
End Class
