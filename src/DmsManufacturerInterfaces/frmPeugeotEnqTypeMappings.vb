' A dialog shows the caller-supplied LeadMethod and hands back a result in EnqType. Callers must
' set LeadMethod before the form loads, then read EnqType after it closes. DmsButton1 stores a
' value from dms.data, while DmsButton2 stores an empty string.
Imports DorleVo

Public Class frmPeugeotEnqTypeMappings
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Read only once, in Load, so later changes do not update the label.
    ''' </summary>
    Public LeadMethod As String
    ''' <summary>
    ''' Keeps its prior value if the form is closed without either button.
    ''' </summary>
    Public EnqType As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmPeugeotEnqTypeMappings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.pnlInner.BackColor = Color.White
            Me.pnlOuter.BackColor = Color.RoyalBlue

            lbltype.Text = LeadMethod

        Catch oEX As Exception
            WriteDiagnostics("frmPeugeotEnqTypeMappings_frmPeugeotEnqTypeMappings_Load - Error: " & oEX.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            ' If this read throws, the form stays open and EnqType is unchanged.
            EnqType = dms.data("data", 1, 0, 0)

            Me.Close()

        Catch oEX As Exception
            WriteDiagnostics("frmPeugeotEnqTypeMappings_DmsButton1_Click - Error: " & oEX.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try

            EnqType = String.Empty
            Me.Close()

        Catch oEX As Exception
            WriteDiagnostics("frmPeugeotEnqTypeMappings_DmsButton2_Click - Error: " & oEX.Message, Nothing)
        End Try
    End Sub
End Class
