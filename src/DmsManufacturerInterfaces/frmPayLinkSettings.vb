' Edits payment-link settings for the current branch and company. On load it reads or creates the
' branch's web portal parameters and the portal address record. Each provider tab reads its
' company settings record only the first time it is selected. Saving either writes a record
' directly (portal, GlobalPay) or hands the settings to a setup program and closes only on a "1"
' result (Dojo, Stripe).
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmPayLinkSettings
    ''' <summary>
    ''' Each flag is set once its tab's settings record has been read, so reselecting a tab does not
    ''' reload it and discard unsaved edits.
    ''' </summary>
    Private _DojoRead As Boolean = False
    Private _StripeRead As Boolean = False
    Private _GlobalPayRead As Boolean = False


    ''' <summary>
    ''' Each record name is set up before it is read, and CreateIfNone is passed for a key that does
    ''' not exist yet.
    ''' </summary>
    Private Sub frmPayLinkSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("paymentSenseWebPortal")
        dms.createrecord("paymentSenseWebPortal", "PARAMETERS", "PAYMENTSENSE.WEBPORTAL.SETTINGS." & dmsuser.BranchNo, ReadAction.CreateIfNone)
        dms.CreateRecordOnly("paymentSenseWebPortalAddress")
        dms.createrecord("paymentSenseWebPortalAddress", "DMS.TEXT", "EMAIL.LINK.SETTINGS", ReadAction.CreateIfNone)
    End Sub


    ''' <summary>
    ''' Only the portal record is written here; provider tab records have their own save buttons.
    ''' </summary>
    Private Sub SaveButton_Click_1(sender As Object, e As EventArgs) Handles SaveButton.Click
        dms.WriteRecord("paymentSenseWebPortal")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The portal record is written first, then a URL is opened from the portal address, branch,
    ''' the server name up to its first dot (for example "shop.local" gives site=shop), a fixed
    ''' amount and an order id ending in today's date.
    ''' </summary>
    Private Sub TestButton1_Click_1(sender As Object, e As EventArgs) Handles TestButton1.Click
        dms.WriteRecord("paymentSenseWebPortal")
        System.Diagnostics.Process.Start(dms.data("paymentSenseWebPortalAddress") & "/?branch=" & dmsuser.BranchNo & "&site=" & dms.ServerName.Split(".")(0) & "&amount=50000&orderid=JOB_TEST_" & Date.Today)
    End Sub

    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click

    End Sub

    ''' <summary>
    ''' Lazy loading means a provider record is read only when its tab is first shown.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged

        If XtraTabControl1.SelectedTabPage Is tabDojo And _DojoRead = False Then
            dms.createrecord("DojoSettings", "PARAMETERS", "DOJO.SETTINGS." & dmsuser.CompanyNo, ReadAction.CreateIfNone)
            _DojoRead = True
        End If

        If XtraTabControl1.SelectedTabPage Is tabStripe And _StripeRead = False Then
            dms.createrecord("StripeSettings", "PARAMETERS", "STRIPE.SETTINGS." & dmsuser.CompanyNo, ReadAction.CreateIfNone)
            _StripeRead = True
        End If

        If XtraTabControl1.SelectedTabPage Is tabGlobalPay And _GlobalPayRead = False Then
            dms.createrecord("GlobalPaySettings", "PARAMETERS", "GLOBALPAY.SETTINGS." & dmsuser.CompanyNo, ReadAction.CreateIfNone)
            _GlobalPayRead = True
        End If
    End Sub

    ''' <summary>
    ''' Field 1 of tmp holds the company number and field 2 the first Dojo settings field. A result
    ''' of "1" closes the form; otherwise result field 2 is shown and the form stays open.
    ''' </summary>
    Private Sub btnDojoSave_Click(sender As Object, e As EventArgs) Handles btnDojoSave.Click
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dmsuser.CompanyNo
        dms.data("tmp", 2) = dms.data("DojoSettings", 1)
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.DOJO.SETUP", dms.record("tmp"))
        If dms.data("Result", 1) = "1" Then
            Me.Close()
        Else
            DorleVo.clsDmsData.DmsMsgbox(dms.data("Result", 2), MsgBoxStyle.Exclamation, "Error in Setup")
        End If
    End Sub

    ''' <summary>
    ''' Follows the Dojo flow, using the Stripe settings record and setup program.
    ''' </summary>
    Private Sub btnStripeSave_Click(sender As Object, e As EventArgs) Handles btnStripeSave.Click
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dmsuser.CompanyNo
        dms.data("tmp", 2) = dms.data("StripeSettings", 1)
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.STRIPE.SETUP", dms.record("tmp"))
        If dms.data("Result", 1) = "1" Then
            Me.Close()
        Else
            DorleVo.clsDmsData.DmsMsgbox(dms.data("Result", 2), MsgBoxStyle.Exclamation, "Error in Setup")
        End If

    End Sub

    ''' <summary>
    ''' GlobalPay settings are written directly rather than through a setup program.
    ''' </summary>
    Private Sub btnSaveGlobalPay_Click(sender As Object, e As EventArgs) Handles btnSaveGlobalPay.Click
        dms.WriteRecord("GlobalPaySettings")
        Me.Close()
    End Sub
End Class
