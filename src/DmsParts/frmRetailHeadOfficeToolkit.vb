''' <summary>
''' Written here (its own file is not in the tree): the retail head office's workspace that
''' Retail.ShowHeadOfficeToolkit opens. Like frmRetailShopManagersToolkit, each button opens one
''' screen as a modal dialog: the head-office order and product screens of the part.
''' </summary>
Public Class frmRetailHeadOfficeToolkit
    Inherits TalvoTia.frmDmsBase

    Private _buttons As Integer

    Public Sub New()
        MyBase.New()
        AddButton("Head Office Orders", Function() New frmRetailHeadOfficeOrder)
        AddButton("Create New Group Order", Function() New frmRetailGroupNewOrder)
        AddButton("Master Product Setup", Function() New frmRetailMasterSetup)
        AddButton("Price List", Function() New frmRetailPriceList)
        AddButton("Import Price Changes", Function() New frmRetailImportPriceChange)
        AddButton("Kits Maintenance", Function() New frmRetailKitsMaintenance)
        AddButton("Link Suppliers to Purchase Ledger", Function() New frmRetailSupplierLink)
        Me.ClientSize = New System.Drawing.Size(260, 20 + 32 * _buttons)
        Me.Name = "frmRetailHeadOfficeToolkit"
        Me.Text = "Retail Head Office Toolkit"
    End Sub

    Private Sub AddButton(ByVal caption As String, ByVal create As Func(Of Form))
        Dim btn As New System.Windows.Forms.Button With {.Text = caption, .Width = 240, .Location = New System.Drawing.Point(10, 10 + 32 * _buttons)}
        AddHandler btn.Click, Sub()
                                  Try
                                      Using frm As Form = create()
                                          frm.ShowDialog(Me)
                                      End Using
                                  Catch ex As Exception
                                      WriteDiagnostics("frmRetailHeadOfficeToolkit_" & caption & " - Error: " & ex.Message, Nothing)
                                  End Try
                              End Sub
        Me.Controls.Add(btn)
        _buttons += 1
    End Sub

End Class
