Imports DorleVo
Imports System.Globalization

Public Class ReactForm

    Public Sub New(ByRef dmss As clsDmsData, ByVal id As String)

        ' This call is required by the designer.
        InitializeComponent()

        Me.dms = dmss

        dms.CreateRecordOnly("id")
        dms.data("id", 1, 0, 0) = id

    End Sub

    Private Sub DmsReact1_ButtonPressed(ByVal sender As Object, ByVal e As DorleVo.JsonEventArgs) Handles DmsReact1.ButtonPressed
        Dim request As String = e.Json("data")("newPrice")
        ' The price is stored in hundredths, so "12499.5" becomes 1249950. Non-numeric text is
        ' ignored.
        Dim price As Double
        If Not Double.TryParse(request, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, price) Then Return
        dms.data("vehicle", 30, 0, 0) = price * 100
    End Sub
End Class
