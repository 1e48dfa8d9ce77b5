''' <summary>
''' Displays a subject with its start and end times in three labels.
''' </summary>
Public Class frmWorkshopControllerAppFlyout
    Sub New(ByVal subject As String, ByVal start As Date, ByVal [end] As Date)
        InitializeComponent()
        Label1.Text = subject
        Label2.Text = start.ToString
        Label3.Text = [end].ToString
    End Sub
End Class
