' Hosts the old-unit return screens as maximized MDI children inside this form. Most toolbar
' buttons open one child form through a method that keeps it in a Static local and builds a new
' one when that local is Nothing or disposed. Load first creates the "tmp" record and stores the
' user's branch number in it. The three surcharge reports share the SurchRep field and the
' old-unit list sets OldUnitRep, so Refresh reaches only the latest of each. Stock adjustment and
' the surcharge reports retry a failed open once through RetryOnce.
Imports TalvoTia.frmDmsBase

Public Class frmPartsReturnOldUnits

    ' Set while a failed open is tried once more, so that a second failure ends there instead
    ' of recursing until the stack overflows.
    Private _retrying As Boolean

    ''' <summary>
    ''' Opens a form once more after its first open failed; a failure during that retry ends there.
    ''' </summary>
    Private Sub RetryOnce(open As Action)
        ' A call made while a retry is running returns at once, so a nested open stops after one
        ' retry. The flag is cleared only when open returns normally; the shown callers catch
        ' their own errors, so it does return.
        If _retrying Then Exit Sub
        _retrying = True
        open()
        _retrying = False
    End Sub

    Private Sub frmPartsReturnOldUnits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Creates the "tmp" record before anything is written to it, since the next line
            ' stores into it.
            dms.CreateRecordOnly("tmp")
            ' Stores the current user's branch number at position (1,0,0) of the record just
            ' created; any failure is only logged, and the form still opens.
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_frmPartsReturnOldUnits_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows this form modally, so the caller waits until it is closed.
    ''' </summary>
    Public Sub DmsShowDialog()
        ShowDialog()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Close()
    End Sub

    Private Sub btnOldUnitStockist_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOldUnitStockist.ItemClick
        OldUnitList()
    End Sub

    ''' <summary>
    ''' Keeps the list form after the Static local is cleared, so the refresh button can still call
    ''' Populate on it.
    ''' </summary>
    Private OldUnitRep As frmPartsOldUnitsReport
    Private Sub OldUnitList()
        Try
            ' Static keeps rep across calls, but it is set to Nothing after each show, so every
            ' click builds a new list form.
            Static rep As New frmPartsOldUnitsReport
            If IsNothing(rep) OrElse rep.IsDisposed Then
                rep = New frmPartsOldUnitsReport
            End If
            OldUnitRep = rep
            With rep
                ' Layout is suspended while parent, window state and order change, then applied
                ' once by ResumeLayout.
                .SuspendLayout()
                ' Makes the report a child window of this form; this throws if this form is not an
                ' MDI container, and the catch then logs it.
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
            ' Clears the cached reference, which is why the IsNothing check always creates a new
            ' form on the next click.
            rep = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_OldUnitList - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReturnoldUnits_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturnoldUnits.ItemClick
        ReturnOldUnits()
    End Sub

    Private Sub ReturnOldUnits()
        Try
            ' Same flow as OldUnitList, but no field keeps the form, so Refresh never repopulates
            ' a returns note.
            Static rep As New frmPartsOldUnitReturnsNote
            If IsNothing(rep) OrElse rep.IsDisposed Then
                rep = New frmPartsOldUnitReturnsNote
            End If
            With rep
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
            rep = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_ReturnOldUnits - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStockAdj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockAdj.ItemClick
        Try
            StockAdj()
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_btnStockAdj_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub StockAdj()
        Try
            ' Unlike the two methods above, rep is not reset after showing, so a later click
            ' reuses the open form and builds a new one only after it has been closed and
            ' disposed.
            Static rep As New frmPartsOldUnitReturnsStockAdj
            Try
                If IsNothing(rep) OrElse rep.IsDisposed Then
                    rep = New frmPartsOldUnitReturnsStockAdj
                End If
                With rep
                    .SuspendLayout()
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch ex As Exception
                ' Drops the cached form so the retry starts from a new instance.
                rep = Nothing
                ' Trace: if Show throws on the first click, rep is cleared and StockAdj runs again
                ' inside RetryOnce; if that attempt throws too, its own RetryOnce call returns at
                ' once, and nothing is logged because the inner catch handled both errors.
                RetryOnce(AddressOf StockAdj)
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_StockAdj - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub barBtnParams_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnParams.ItemClick
        Try
            ' A new dialog each click; a form shown with ShowDialog is not disposed when closed,
            ' so Dispose releases it here.
            Dim rep = New frmPartsSurchargeParams
            rep.ShowDialog()
            rep.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_barBtnParams_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptSurchargeCustUnreturned()
        Try
            ' No As New here: the first call finds Nothing and builds the customer-unreturned
            ' report.
            Static rep As frmPartsSurchargeRep
            Try

                If IsNothing(rep) OrElse rep.IsDisposed Then
                    rep = New frmPartsSurchargeRep(SurchargeReportTypes.CustomerUnreturned)
                End If
                ' Whichever surcharge report was shown last becomes the one Refresh repopulates.
                SurchRep = rep
                With rep
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception
                rep = Nothing
                RetryOnce(AddressOf rptSurchargeCustUnreturned)
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_rptSurchargeCustUnreturned - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all three surcharge methods, each of which has its own Static, so up to three
    ''' report forms can be open while this field names only one.
    ''' </summary>
    Private SurchRep As frmPartsSurchargeRep
    Private Sub rptSurchargeReceived()
        Try
            Static rep As frmPartsSurchargeRep
            Try
                If IsNothing(rep) OrElse rep.IsDisposed Then
                    rep = New frmPartsSurchargeRep(SurchargeReportTypes.SupplierStocked)
                End If
                SurchRep = rep
                With rep
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception
                rep = Nothing
                RetryOnce(AddressOf rptSurchargeReceived)
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_rptSurchargeReceived - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptSurchargeReturned()
        Try
            Static rep As frmPartsSurchargeRep
            Try
                If IsNothing(rep) OrElse rep.IsDisposed Then
                    rep = New frmPartsSurchargeRep(SurchargeReportTypes.SupplierReturned)
                End If
                SurchRep = rep
                With rep
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception
                rep = Nothing
                RetryOnce(AddressOf rptSurchargeReturned)
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_rptSurchargeReturned - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the supplier-stocked surcharge report; that method logs its own errors, so this catch
    ''' sees only what escapes it.
    ''' </summary>
    Private Sub btnGoodsInReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoodsInReport.ItemClick
        Try
            rptSurchargeReceived()
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_btnGoodsInReport_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub barBtnCustomerOS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnCustomerOS.ItemClick
        Try
            rptSurchargeCustUnreturned()
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_barBtnCustomerOS_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub barBtnUnitsReturned_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnUnitsReturned.ItemClick
        Try
            rptSurchargeReturned()
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_barBtnUnitsReturned_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub barBtnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnRefresh.ItemClick
        Try
            ' Trace: after opening customer-unreturned and then supplier-returned, only
            ' supplier-returned is repopulated. An error in this first call skips the old-unit
            ' list refresh below.
            If Not IsNothing(SurchRep) Then
                SurchRep.PopulateReport()
            End If
            If Not IsNothing(OldUnitRep) Then
                OldUnitRep.Populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsReturnOldUnits_barBtnRefresh_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
