Public Class frmSetupProvenance


    ''' <summary>
    ''' The controls bind to this record by RecordName "Provenance"; Amc 1, 2 and 3 hold supplier,
    ''' user ID and password.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Provenance", "PARAMETERS", "PROVENANCE.API", DorleVo.clsDmsData.ReadAction.Undefined)
    End Sub

    Private Sub frmSetupProvenance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dms.NoEvents = False
        dms.RefreshControls()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dms.WriteRecord("Provenance")
        Me.Close()
    End Sub
End Class
