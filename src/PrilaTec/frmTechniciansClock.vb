''' <summary>
''' Hosts the technician clocking screens as MDI children inside this form. On load it opens the
''' technician touch clock screen maximized, and it enables the manual clock button only when the
''' current user holds privilege "991". Each toolbar button opens one child form, which is cached in
''' a field and created and parented only when that field is Nothing or disposed. The child is then
''' restored, shown and brought forward, so repeated clicks reuse the same window rather than
''' stacking copies. Errors are written through WriteDiagnostics instead of being raised to the
''' caller.
''' </summary>
Public Class frmTechniciansClock

    Private frmAttendance As frmAttendance
    Private frmTechsClock As frmJobClockTech
    Private hr As FrmTechClockScreen
    Private hs As frmTechniciansTouchScreen
    Private ht As frmTechniciansManualClock
    Private Sub frmTechniciansClock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The touch screen opens before the privilege check, and ShowTechsTouchScreen catches
            ' its own errors, so a failure opening it still lets the manual clock button be set.
            ShowTechsTouchScreen()

            '--- If user hasPrivilege enable the manual clock dialogue ---------------------
            btnManualClock.Enabled = dmsuser.HasPrivilege("991")
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_frmTechniciansClock_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub showAttendance()
        Try
            ' One attendance window is kept per screen and reused while open. MdiParent is set only
            ' when it is created, so later clicks just restore it and bring it forward.
            If IsNothing(frmAttendance) OrElse frmAttendance.IsDisposed Then
                frmAttendance = New frmAttendance
                frmAttendance.MdiParent = Me
            End If
            frmAttendance.WindowState = FormWindowState.Normal
            frmAttendance.Show()
            frmAttendance.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_showAttendance - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub showClockJob()
        Try
            ' Same reuse pattern as showAttendance: a new job clock form is made only when none
            ' exists or the previous one was closed and disposed.
            If IsNothing(frmTechsClock) OrElse frmTechsClock.IsDisposed Then
                frmTechsClock = New frmJobClockTech
                frmTechsClock.MdiParent = Me
            End If
            frmTechsClock.WindowState = FormWindowState.Normal
            frmTechsClock.Show()
            frmTechsClock.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_showClockJob - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub ShowTechsTouchScreen()
        Try
            If IsNothing(hr) OrElse hr.IsDisposed Then
                hr = New FrmTechClockScreen
                hr.MdiParent = Me
            End If
            ' Setting Normal and then Maximized leaves the child maximized in the host's client
            ' area, whether it was minimized or restored before.
            hr.WindowState = FormWindowState.Normal
            hr.WindowState = FormWindowState.Maximized
            hr.Show()
            hr.BringToFront()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_ShowTechsTouchScreen - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub showValetTouchScreen()
        Try
            If IsNothing(hs) OrElse hs.IsDisposed Then
                hs = New frmTechniciansTouchScreen
                hs.MdiParent = Me
            End If

            ' The valet flag is set on every call, not only on creation, so a reused instance is
            ' put into valet mode each time it is shown.
            hs.ValetersScreen = True

            hs.WindowState = FormWindowState.Normal
            hs.WindowState = FormWindowState.Maximized
            hs.Show()
            hs.BringToFront()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_showValetTouchScreen - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub showManualClock()
        Try
            If IsNothing(ht) OrElse ht.IsDisposed Then
                ht = New frmTechniciansManualClock
                ht.MdiParent = Me
            End If

            ht.WindowState = FormWindowState.Normal
            ht.WindowState = FormWindowState.Maximized
            ht.Show()
            ht.BringToFront()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_showManualClock - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnAttendance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAttendance.ItemClick
        Try
            showAttendance()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_btnAttendance_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnJob_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnJob.ItemClick
        ' Unlike the other handlers this one has no Try, since showClockJob already logs its own
        ' errors.
        showClockJob()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' Each child close has its own empty Catch, so a failure closing one form does not
            ' stop the next close or the host's own close.
            Try
                If Not IsNothing(frmAttendance) And Not frmAttendance.IsDisposed Then
                    frmAttendance.Close()
                End If
            Catch
            End Try
            Try
                If Not IsNothing(frmTechsClock) And Not frmTechsClock.IsDisposed Then
                    frmTechsClock.Close()
                End If
            Catch
            End Try
            '--- Now Close the Dialogue Box/Form ------------------------------------------------------
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_btnClose_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            ' This gives the same result as the load step and reopens the touch clock screen if
            ' the user closed it.
            ShowTechsTouchScreen()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_BarButtonItem3_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnValet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnValet.ItemClick
        Try
            showValetTouchScreen()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_btnValet_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnManualClock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManualClock.ItemClick
        Try
            ' This button can be clicked only when the load step enabled it for a user with
            ' privilege "991".
            showManualClock()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClock.vb_btnManualClock_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
