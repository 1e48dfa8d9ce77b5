' Gives callers one parameterless method per setup or integration screen, so they can open a
' screen without referring to its form type. Each call builds a new form instance, shows it
' modally and then disposes it, so no form instance carries over between calls and the methods can
' be called in any order. The class has no fields, so any lasting effect comes from the forms
' themselves.
Imports DorleVo
Imports System.Data.Common
Imports Newtonsoft.Json.Linq
Imports Navigator.Core.Common
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports Navigator.Packages.Authentication.Jwt
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
''' <summary>
''' Each method opens one setup dialog modally and waits for it to close. The Using block disposes
''' the form afterwards, because a form shown with ShowDialog is hidden rather than disposed when it
''' closes.
''' </summary>
Public Class ShowInterfaces
    ''' <summary>
    ''' This method and ShowCapHpiSettings have no Try, so an exception from the dialog reaches the
    ''' caller.
    ''' </summary>
    Sub ShowManSettings()
        ' The form exists only for this call, and End Using disposes it even when ShowDialog
        ' throws.
        Using frmtmp As New FrmManSettings
            ' ShowDialog returns a DialogResult that is discarded here and in every other method,
            ' so a caller cannot tell whether the user confirmed or cancelled the dialog.
            frmtmp.ShowDialog()
        End Using
    End Sub
    Sub ShowCapHpiSettings()
        Using frmtmp As New FrmCapHpiSettings
            frmtmp.ShowDialog()
        End Using
    End Sub
    Sub ShowAutoTraderFeedSettings()
        ' From here on, the Catch rethrows, so an exception while creating or showing the dialog
        ' reaches the caller.
        Try
            Using frmtmp As New frmAutoTraderFeedSetup
                frmtmp.ShowDialog()
            End Using
        Catch
            ' A bare Throw rethrows the caught exception with its original stack trace, so this
            ' Try adds no handling and behaves the same as the unwrapped methods above.
            Throw
        End Try
    End Sub
    Sub ShowBumpertSettings()
        Try
            Using frmtmp As New frmBumperSettings
                frmtmp.ShowDialog()
            End Using
        Catch
            Throw
        End Try
    End Sub
    Sub ShowAutoTraderLeedsManagementSettings()
        Try
            Using frmtmp As New frmAutotraderLeadsAPI
                frmtmp.ShowDialog()
            End Using
        Catch
            Throw
        End Try
    End Sub
    Sub showAdyenSetup()
        Try
            Using frmtmp As New frmAdyenSetup
                frmtmp.ShowDialog()
            End Using
        Catch
            Throw
        End Try
    End Sub
    Sub ShowAutoTraderStockManagementSettings()
        Try
            Using frmtmp As New FrmAutoTraderStockManagementSettings
                frmtmp.ShowDialog()
            End Using
        Catch
            Throw
        End Try
    End Sub
    Sub ShowCapHpiNvdCostsSettings()
        Try
            Using frmtmp As New FrmCapNvdCostsTableSettings
                frmtmp.ShowDialog()
            End Using
        Catch
            Throw
        End Try
    End Sub
    Sub ShowMgLeadSettings()
        Try
            Using frmtmp As New frmMgleadsSetup
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            ' The exception is bound to ex, but the bare Throw still passes the same exception
            ' object and its original stack trace to the caller, not a new one.
            Throw
        End Try
    End Sub
    Sub ShowForce24()
        Try
            Using frmtmp As New frmForce24Setup
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Sub ShowShopify()
        Try
            Using frmtmp As New frmShopifySetup
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Sub ShowCarpata()
        Try
            Using frmtmp As New frmCarpataSetup
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Sub ShowSageManualResend()
        Try
            Using frmtmp As New frmSageManualResend
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Sub ShowJato()
        Try
            Using frmtmp As New frmJatoSetup
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Sub ShowSMSConfig()
        Try
            ' As in the other methods, a new form is created on each call, so field values held by
            ' an earlier instance are gone once that instance is disposed.
            Using frmtmp As New frmSMSConfig
                frmtmp.ShowDialog()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
