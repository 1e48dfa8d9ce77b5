''' <summary>
''' One model code of the vehicle price list, opened from VehiclePriceList: shows the model's
''' VEHICLE.MODELS fields 1 to 8 (make to model year) and saves them through VehicleOptionsService.
''' Written for the build: the form is used by the code but was not in the tree.
''' </summary>
Public Class frmModelCode
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _service As VehicleOptionsService
    Private ReadOnly _fields(7) As TextBox
    Private WithEvents btnSave As New Button With {.Text = "Save", .Dock = DockStyle.Bottom}

    Public Sub New(ByVal ModelCode As String)
        MyBase.New()
        Me.Text = "Model " & ModelCode
        _service = New VehicleOptionsService(dms, ModelCode)
        Dim captions() As String = {"Make", "Model", "Derivative", "Engine Size", "Engine Type", "Transmission", "Body Style", "Model Year"}
        Dim grid As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2}
        For x = 0 To 7
            _fields(x) = New TextBox With {.Width = 300, .Text = dms.get_data("Model", x + 1, 0, 0)}
            grid.Controls.Add(New Label With {.Text = captions(x), .AutoSize = True})
            grid.Controls.Add(_fields(x))
        Next
        Me.Controls.Add(grid)
        Me.Controls.Add(btnSave)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        For x = 0 To 7
            dms.set_data("Model", x + 1, 0, 0, _fields(x).Text)
        Next
        Dim result = _service.SaveModel()
        If result.Success Then Me.Close() Else clsDmsData.DmsMsgbox(result.Message, MsgBoxStyle.OkOnly, "Model")
    End Sub
End Class
