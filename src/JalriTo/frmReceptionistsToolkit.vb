''' <summary>
''' The receptionist's toolkit (Customer.ViewReceptionistToolkit): finds and shows a customer, makes
''' a new one, and takes a telephone message for a member of staff (frmCustomerTeleMessage, kept
''' open inside the toolkit as the managers' toolkits keep their windows).
''' </summary>
Public Class frmReceptionistsToolkit
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly tlbTools As New ToolStrip With {.Dock = DockStyle.Top}
    Private WithEvents btnFindCustomer As New ToolStripButton("Find Customer")
    Private WithEvents btnNewCustomer As New ToolStripButton("New Customer")
    Private WithEvents btnTelephoneMessage As New ToolStripButton("Telephone Message")

    Public Sub New()
        Text = "Receptionist's Toolkit"
        ClientSize = New Size(1000, 700)
        IsMdiContainer = True
        tlbTools.Items.AddRange(New ToolStripItem() {btnFindCustomer, btnNewCustomer, btnTelephoneMessage})
        Controls.Add(tlbTools)
    End Sub

    Private Sub frmReceptionistsToolkit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TelephoneMessage()
    End Sub

    ''' <summary>
    ''' One message window per toolkit: a click brings it forward, and a closed one is built anew.
    ''' </summary>
    Private Sub TelephoneMessage()
        Static frmMessage As frmCustomerTeleMessage
        Try
            If IsNothing(frmMessage) OrElse frmMessage.IsDisposed Then
                frmMessage = New frmCustomerTeleMessage
            End If
            frmMessage.MdiParent = Me
            frmMessage.WindowState = FormWindowState.Maximized
            frmMessage.Show()
            frmMessage.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmReceptionistsToolkit.TelephoneMessage - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnFindCustomer_Click(sender As Object, e As EventArgs) Handles btnFindCustomer.Click
        Dim cust As New Customer
        cust.ViewCustomer()
    End Sub

    Private Sub btnNewCustomer_Click(sender As Object, e As EventArgs) Handles btnNewCustomer.Click
        Dim cust As New Customer
        cust.CreateCustomer()
    End Sub

    Private Sub btnTelephoneMessage_Click(sender As Object, e As EventArgs) Handles btnTelephoneMessage.Click
        TelephoneMessage()
    End Sub
End Class
