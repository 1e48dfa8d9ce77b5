''' <summary>
''' A vehicle's service history (WIN.GET.SERVICE.HISTORY for the customer and registration), in a
''' DmsServiceHistory grid: selecting an invoice row prints it, a row with a link opens the link.
''' The desktop counterpart of frmServiceHistoryTablet.
''' </summary>
Public Class frmServiceHistory
    Inherits TalvoTia.frmDmsBase

    Private WithEvents rptServiceHistory As DmsServiceHistory

    Public Sub New(CustomerID As String, regNo As String)
        rptServiceHistory = New DmsServiceHistory()
        rptServiceHistory.Dock = DockStyle.Fill
        rptServiceHistory.Name = "rptServiceHistory"
        Me.Controls.Add(rptServiceHistory)
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Service History for reg: " & regNo

        ' The grid populates once it has a data control, a customer and a registration.
        rptServiceHistory.DmsDataControl = dms
        rptServiceHistory.CustomerId = CustomerID
        rptServiceHistory.RegNo = regNo
    End Sub
End Class
