''' <summary>
''' Takes the caller's data object and an id, then waits for a button press in the embedded view,
''' stores the parsed price in the enquiry record and closes the form.
''' </summary>
Public Class frmAutotraderValtionsPx
    Public Sub New(ByRef dmss As DorleVo.clsDmsData, id As String)
        dms = dmss
        InitializeComponent()
        dms.CreateRecordOnly("id")
        dms.set_data("id", 1, 0, 0, id)
    End Sub

    Private Sub DmsReact1_ButtonPressed(sender As Object, e As DorleVo.JsonEventArgs) Handles DmsReact1.ButtonPressed
        Dim newPrice As String = e.Json("data")("newPrice")
        ' Stored as the price times 100, so "125.50" becomes 12550. Non-numeric text is ignored.
        Dim price As Double
        ' With invariant culture, "1,250.50" parses as 1250.5 whatever the machine's locale.
        If Not Double.TryParse(newPrice, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, Globalization.CultureInfo.InvariantCulture, price) Then Return
        dms.set_data("enquiry", 58, 0, 0, price * 100)
        ' A failed parse returns earlier, leaving the form open.
        Me.Close()
    End Sub
End Class
