''' <summary>
''' Ribbon menu that hosts each contracts window as a maximised MDI child, keeping one instance of
''' each open at a time.
''' </summary>
Public Class frmContractsMenu
  
#Region " Events - Form "

#End Region

#Region " Events - Bar Code Intercept "

  Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
    Me.Close()
  End Sub

  Private Sub btnCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomer.ItemClick
    Call SearchCustomer()
  End Sub
  ''' <summary>
  ''' The Static form outlives each call, so repeated clicks reuse the same window. Its initialiser
  ''' runs only on the first call.
  ''' </summary>
  Private Sub SearchCustomer()

    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsCustomerSearch = New DmsAssets.frmContractsCustomerSearch(True)
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsCustomerSearch(True)
      End If
      With MyForm
        .SuspendLayout()
        ' Setting the parent on every call keeps a freshly created form inside this menu rather
        ' than as a separate top-level window.
        .MdiParent = Me
        ' Hiding and showing again brings an already open window back to the front, maximised,
        ' instead of leaving it behind the other children.
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      ' Clearing the cached form makes the next call build a new instance instead of
      ' reusing the one that failed.
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ SearchCustomer - Error: " + ex.Message, Nothing)
    End Try
  End Sub
  ''' <summary>
  ''' Same reuse pattern as SearchCustomer, for the contract search window.
  ''' </summary>
  Private Sub SearchContract()
    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsSearchContract = New DmsAssets.frmContractsSearchContract()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsSearchContract()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ SearchContract - Error: " + ex.Message, Nothing)
    End Try
  End Sub
  ''' <summary>
  ''' Same reuse pattern, for the invoicing window.
  ''' </summary>
  Private Sub Invoicing()
    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsInvoicing = New DmsAssets.frmContractsInvoicing()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsInvoicing()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ Invoicing - Error: " + ex.Message, Nothing)
    End Try
  End Sub
  ''' <summary>
  ''' Same reuse pattern, for the monthly accounting window.
  ''' </summary>
  Private Sub MonthlyAccounting()
    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsAccounting = New DmsAssets.frmContractsAccounting()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsAccounting()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ MonthlyAccounting - Error: " + ex.Message, Nothing)
    End Try
  End Sub


  ''' <summary>
  ''' Same reuse pattern, for the accounting schedule window.
  ''' </summary>
  Private Sub ContractsSchedule()
    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsSchedule = New DmsAssets.frmContractsSchedule()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsSchedule()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ ContractsSchedule - Error: " + ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Same reuse pattern, for the expiry report window.
  ''' </summary>
  Private Sub ContractsExpiry()
    ' Open, or show if not yet created
    Static MyForm As DmsAssets.frmContractsExpiry = New DmsAssets.frmContractsExpiry()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsExpiry()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ ContractsExpiry - Error: " + ex.Message, Nothing)
    End Try
  End Sub

  Private Sub ShowForm()
    Dim bsa As New DmsAssets.frmContractsContractMaintenance()
    bsa.ShowDialog()
  End Sub

  Private Sub btnContract_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContract.ItemClick

    ' Maintenance window kept in its own Static, so it is reused across clicks like the other
    ' windows.
    Static MyForm As DmsAssets.frmContractsContractMaintenance = New DmsAssets.frmContractsContractMaintenance()
    Try
      If IsNothing(MyForm) OrElse MyForm.IsDisposed Then  ' Create the form if its doesn't exist or has been disposed
        MyForm = New DmsAssets.frmContractsContractMaintenance()
      End If
      With MyForm
        .SuspendLayout()
        .MdiParent = Me
        .Hide()
        .WindowState = FormWindowState.Maximized
        .BringToFront()
        .Show()
        .ResumeLayout()
      End With
    Catch ex As Exception
      ' On failure this handler does not retry. It logs the error, and the next click creates a
      ' new form.
      MyForm = Nothing
      Me.WriteDiagnostics("frmContractsMenu.vb_ btnContract_ItemClick - Error: " + ex.Message, Nothing)
    End Try
  End Sub

  Private Sub btnSearchContract_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearchContract.ItemClick
    SearchContract()
  End Sub

  Private Sub btnInvoicing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoicing.ItemClick
    Invoicing()
  End Sub

  Private Sub btnMonthlyAccounting_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMonthlyAccounting.ItemClick
    MonthlyAccounting()
  End Sub

  Private Sub btnContractsSchedule_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContractsSchedule.ItemClick
    ContractsSchedule()
  End Sub

  Private Sub btnContractsExpiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContractsExpiry.ItemClick
    ContractsExpiry()
  End Sub

#End Region

End Class
