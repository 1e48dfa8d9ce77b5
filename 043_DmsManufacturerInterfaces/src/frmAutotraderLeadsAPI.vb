''' <summary>
''' AutoTrader Leads API. The form is not in the tree; autotrader.ShowAutoTraderLeedsAPI and ShowInterfaces.ShowAutoTraderLeedsManagementSettings opens it with ShowDialog and calls nothing
''' else on it. What it showed and which server programs it called are not known, so it stands
''' here as an empty form of the part's base class with its caption.
''' </summary>
Public Class frmAutotraderLeadsAPI
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        Me.Name = "frmAutotraderLeadsAPI"
        Me.Text = "AutoTrader Leads API"
    End Sub

End Class
