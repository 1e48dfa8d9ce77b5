''' <summary>
''' Seat CSS Extract. The form is not in the tree; Volkswagen.SeatCssExtract opens it with ShowDialog and calls nothing
''' else on it. What it showed and which server programs it called are not known, so it stands
''' here as an empty form of the part's base class with its caption.
''' </summary>
Public Class frmSeatCssExtract
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        Me.Name = "frmSeatCssExtract"
        Me.Text = "Seat CSS Extract"
    End Sub

End Class
