''' <summary>
''' Edits a term and residual value that live only in the "Pcp" record of dms. The constructor seeds
''' field 1 with the term and field 2 with the residual value, and both properties read and write
''' those same slots. DmsButton1 confirms and closes the dialog, and any error there is logged
''' instead of thrown.
''' </summary>
Public Class frmVehiclePcpRate
    Public Sub New(ByVal Term As String, ByVal ResidualValue As String)
        InitializeComponent()

        ' Runs before the two writes, so they and any later property access work on this one Pcp
        ' record.
        dms.CreateRecordOnly("Pcp")
        dms.Data("Pcp", 1, 0, 0) = Term
        dms.Data("Pcp", 2, 0, 0) = ResidualValue

    End Sub

    Property Term() As String
        Get
            Term = dms.Data("Pcp", 1, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.Data("Pcp", 1, 0, 0) = value
        End Set
    End Property
    Property ResidualValue() As String
        Get
            ResidualValue = dms.Data("Pcp", 2, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.Data("Pcp", 2, 0, 0) = value
        End Set
    End Property

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Setting OK before Close lets a ShowDialog caller detect confirmation and then read
            ' Term and ResidualValue.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehiclePcpRate.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
