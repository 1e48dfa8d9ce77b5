''' <summary>
''' Fiat CSI Report. The form is not in the tree; Fiat.csiReport opens it with ShowDialog and calls nothing
''' else on it. What it showed and which server programs it called are not known, so it stands
''' here as an empty form of the part's base class with its caption.
''' </summary>
Public Class frmFiatCsi
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        Me.Name = "frmFiatCsi"
        Me.Text = "Fiat CSI Report"
    End Sub

End Class
