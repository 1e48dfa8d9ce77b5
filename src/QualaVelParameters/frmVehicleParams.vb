Imports System.Data.SqlClient
Imports Navigator.Core.Common
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel

''' <summary>
''' MDI container for the vehicle parameter screens. Each ribbon button opens one maintenance screen
''' as a maximised child. Most screens are kept as a single reused instance in a Static local, which
''' lasts for the life of this form instance.
''' </summary>
Public Class frmVehicleParams : Inherits TalvoTia.frmDmsBase


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub maintFinanceCo()
        Try
            ' A Static local keeps its value between calls, so the same child form is shown again
            ' on later clicks instead of a new one being created. As New creates it the first time
            ' this line runs.
            Static frmFC As New frmMaintFinanceCo
            ' A child form that the user has closed is disposed, and calling Show on it would
            ' throw ObjectDisposedException. A fresh instance replaces it.
            If IsNothing(frmFC) Then
                frmFC = New frmMaintFinanceCo
            ElseIf frmFC.IsDisposed Then
                frmFC = New frmMaintFinanceCo
            End If

            ' Setting MdiParent before Show makes the form open inside this window rather than as
            ' a separate top-level window. Here it is also reapplied to a reused form on every
            ' call.
            frmFC.MdiParent = Me
            frmFC.WindowState = FormWindowState.Maximized
            ' For a form that is already open, this raises it above the other children. For a new
            ' one, Show then makes it visible.
            frmFC.BringToFront()
            frmFC.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintFinanceCo - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Same single-instance pattern as maintFinanceCo. Parent and window state are reapplied on
    ''' every call.
    ''' </summary>
    Private Sub maintAccessories()
        Try
            Static frmAccessories As New FrmMaintDealerOptions

            If IsNothing(frmAccessories) Then
                frmAccessories = New FrmMaintDealerOptions
            ElseIf frmAccessories.IsDisposed Then
                frmAccessories = New FrmMaintDealerOptions
            End If

            frmAccessories.MdiParent = Me
            frmAccessories.WindowState = FormWindowState.Maximized
            frmAccessories.BringToFront()
            frmAccessories.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintAccessories - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same single-instance pattern as maintFinanceCo.
    ''' </summary>
    Private Sub maintWarranties()
        Try
            Static frmWarranties As New frmMaintWarranty

            If IsNothing(frmWarranties) Then
                frmWarranties = New frmMaintWarranty
            ElseIf frmWarranties.IsDisposed Then
                frmWarranties = New frmMaintWarranty
            End If

            frmWarranties.MdiParent = Me
            frmWarranties.WindowState = FormWindowState.Maximized
            frmWarranties.BringToFront()
            frmWarranties.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintWarranties - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same single-instance pattern as maintFinanceCo.
    ''' </summary>
    Private Sub maintUsedSpecs()
        Try
            Static frmUsedSpecs As New frmMaintUsedCarSpecs

            If IsNothing(frmUsedSpecs) Then
                frmUsedSpecs = New frmMaintUsedCarSpecs
            ElseIf frmUsedSpecs.IsDisposed Then
                frmUsedSpecs = New frmMaintUsedCarSpecs
            End If

            frmUsedSpecs.MdiParent = Me
            frmUsedSpecs.WindowState = FormWindowState.Maximized
            frmUsedSpecs.BringToFront()
            frmUsedSpecs.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintUsedSpecs - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same single-instance pattern as maintFinanceCo.
    ''' </summary>
    Private Sub maintRFL()
        Try
            Static frmRFL As New frmMaintRFLTable
            If IsNothing(frmRFL) Then
                frmRFL = New frmMaintRFLTable
            ElseIf frmRFL.IsDisposed Then
                frmRFL = New frmMaintRFLTable
            End If
            frmRFL.MdiParent = Me
            frmRFL.WindowState = FormWindowState.Maximized
            frmRFL.BringToFront()
            frmRFL.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintRFL - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike maintFinanceCo, the parent and maximised state are set only when the form is created.
    ''' A reused form keeps whatever window state the user left it in.
    ''' </summary>
    Private Sub maintPriceList()
        Try
            ' Declared without New, so this is Nothing on the first call and the first branch
            ' creates the form.
            Static frmPriceList As VehiclePriceList
            If IsNothing(frmPriceList) Then
                frmPriceList = New VehiclePriceList
                frmPriceList.MdiParent = Me
                frmPriceList.WindowState = FormWindowState.Maximized
            ElseIf frmPriceList.IsDisposed Then
                frmPriceList = New VehiclePriceList
                frmPriceList.MdiParent = Me
                frmPriceList.WindowState = FormWindowState.Maximized
            End If

            frmPriceList.BringToFront()
            frmPriceList.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintPriceList - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same create-once pattern as maintPriceList.
    ''' </summary>
    Private Sub maintStockList()
        Try
            Static frmSL As frmMaintStockList
            If IsNothing(frmSL) Then
                frmSL = New frmMaintStockList
                frmSL.MdiParent = Me
                frmSL.WindowState = FormWindowState.Maximized
            ElseIf frmSL.IsDisposed Then
                frmSL = New frmMaintStockList
                frmSL.MdiParent = Me
                frmSL.WindowState = FormWindowState.Maximized
            End If

            frmSL.BringToFront()
            frmSL.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintStockList - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same create-once pattern as maintPriceList.
    ''' </summary>
    Private Sub maintUserDefined()
        Try
            Static frmUD As frmMaintUserDefined
            If IsNothing(frmUD) Then
                frmUD = New frmMaintUserDefined
                frmUD.MdiParent = Me
                frmUD.WindowState = FormWindowState.Maximized
            ElseIf frmUD.IsDisposed Then
                frmUD = New frmMaintUserDefined
                frmUD.MdiParent = Me
                frmUD.WindowState = FormWindowState.Maximized
            End If

            frmUD.BringToFront()
            frmUD.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintUserDefined - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Public, so other code can open this screen inside this window. Same create-once pattern as
    ''' maintPriceList.
    ''' </summary>
    Public Sub maintEnquiryManager()
        Try
            Static frmEnqManager As frmMaintEnqManager
            If IsNothing(frmEnqManager) Then
                frmEnqManager = New frmMaintEnqManager
                frmEnqManager.MdiParent = Me
                frmEnqManager.WindowState = FormWindowState.Maximized
            ElseIf frmEnqManager.IsDisposed Then
                frmEnqManager = New frmMaintEnqManager
                frmEnqManager.MdiParent = Me
                frmEnqManager.WindowState = FormWindowState.Maximized
            End If

            frmEnqManager.BringToFront()
            frmEnqManager.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintEnquiryManager - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The parameter has no type, so the Close call is late-bound. Any exception from it, including
    ''' a missing Close member, is ignored.
    ''' </summary>
    Private Sub CloseIndividualForm(Frm)
        Try
            Frm.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Public. Same create-once pattern as maintPriceList.
    ''' </summary>
    Public Sub maintBonuses()
        Try
            Static frmBonuses As frmMaintBonuses
            If IsNothing(frmBonuses) Then
                frmBonuses = New frmMaintBonuses
                frmBonuses.MdiParent = Me
                frmBonuses.WindowState = FormWindowState.Maximized
            ElseIf frmBonuses.IsDisposed Then
                frmBonuses = New frmMaintBonuses
                frmBonuses.MdiParent = Me
                frmBonuses.WindowState = FormWindowState.Maximized
            End If

            frmBonuses.BringToFront()
            frmBonuses.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.maintBonuses - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Public. Same create-once pattern as maintPriceList.
    ''' </summary>
    Public Sub receiptsNominal()
        Try
            Static frmReceiptsNominals As frmReceiptsNominal
            If IsNothing(frmReceiptsNominals) Then
                frmReceiptsNominals = New frmReceiptsNominal
                frmReceiptsNominals.MdiParent = Me
                frmReceiptsNominals.WindowState = FormWindowState.Maximized
            ElseIf frmReceiptsNominals.IsDisposed Then
                frmReceiptsNominals = New frmReceiptsNominal
                frmReceiptsNominals.MdiParent = Me
                frmReceiptsNominals.WindowState = FormWindowState.Maximized
            End If

            frmReceiptsNominals.BringToFront()
            frmReceiptsNominals.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.receiptsNominal - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Public. Same create-once pattern as maintPriceList.
    ''' </summary>
    Public Sub showAdditionalInvoicePages()
        Try
            Static frmAIP As frmAdditionalInvoicePages
            If IsNothing(frmAIP) Then
                frmAIP = New frmAdditionalInvoicePages
                frmAIP.MdiParent = Me
                frmAIP.WindowState = FormWindowState.Maximized
            ElseIf frmAIP.IsDisposed Then
                frmAIP = New frmAdditionalInvoicePages
                frmAIP.MdiParent = Me
                frmAIP.WindowState = FormWindowState.Maximized
            End If

            frmAIP.BringToFront()
            frmAIP.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.showAdditionalInvoicePages - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Public. Same create-once pattern as maintPriceList.
    ''' </summary>
    Public Sub showVehicleTypes()
        Try
            Static frmVT As frmVehicleTypes
            If IsNothing(frmVT) Then
                frmVT = New frmVehicleTypes
                frmVT.MdiParent = Me
                frmVT.WindowState = FormWindowState.Maximized
            ElseIf frmVT.IsDisposed Then
                frmVT = New frmVehicleTypes
                frmVT.MdiParent = Me
                frmVT.WindowState = FormWindowState.Maximized
            End If

            frmVT.BringToFront()
            frmVT.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.showVehicleTypes - Error: " & ex.Message, Nothing)
        End Try
    End Sub



    ''' <summary>
    ''' maintPriceList logs its own errors, so this catch only sees exceptions raised outside that
    ''' method's Try.
    ''' </summary>
    Private Sub btnPriceList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPriceList.ItemClick
        Try
            maintPriceList()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnPriceList_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAccessories_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAccessories.ItemClick
        Try
            maintAccessories()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnAccessories_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUsedSpecs_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUsedSpecs.ItemClick
        Try
            maintUsedSpecs()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnUsedSpecs_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnWarranties_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWarranties.ItemClick
        Try
            maintWarranties()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnWarranties_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRfl_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfl.ItemClick
        Try
            maintRFL()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnRfl_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnFinanceCo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFinanceCo.ItemClick
        Try
            maintFinanceCo()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnFinanceCo_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStockList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        Try
            maintStockList()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnStockList_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Dim iCount As Integer

            Dim Frm() As Form

            ' MdiChildren returns an array, so closing children inside the loop does not change
            ' the length or indexes being walked.
            Frm = Me.MdiChildren

            ' With no children open, the loop body never runs.
            For iCount = 0 To Frm.Length - 1
                Frm(iCount).Close()
            Next

            ' Runs after each child has been asked to close, even if a child did not actually
            ' close.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnClose_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUserDefined_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUserDefined.ItemClick
        Try
            maintUserDefined()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnUserDefined_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnEnquiryManager_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnquiryManager.ItemClick
        Try
            maintEnquiryManager()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnEnquiryManager_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnBonuses_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBonuses.ItemClick
        Try
            maintBonuses()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnBonuses_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReceiptsNominalCodes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReceiptsNominalCodes.ItemClick
        Try
            receiptsNominal()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnReceiptsNominalCodes_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnVehicleTypes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehicleTypes.ItemClick
        Try
            showVehicleTypes()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.btnVehicleTypes_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause. The button is a local variable in InitializeComponent,
    ''' not a WithEvents field, so it is wired there with AddHandler. Removing that line leaves the
    ''' button inert.
    ''' </summary>
    Private Sub btnAdditionalInvoicePages_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' No Try here. showAdditionalInvoicePages catches and logs its own errors.
        showAdditionalInvoicePages()
    End Sub

    Private Sub btnEmailTemplate_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailTemplate.ItemClick
        ' No Try here. showEmailTemplate catches and logs its own errors.
        showEmailTemplate()
    End Sub

    ''' <summary>
    ''' Same create-once pattern as maintPriceList, but the editor takes a constructor argument.
    ''' </summary>
    Private Sub showEmailTemplate()
        Try
            Static frmET As JalriTo.EmailTemplateEditor

            If IsNothing(frmET) Then
                ' Both branches pass the same argument, so a recreated editor opens the same way
                ' as the first one. Keep them in step if it changes.
                frmET = New JalriTo.EmailTemplateEditor("4")
                frmET.MdiParent = Me
                frmET.WindowState = FormWindowState.Maximized
            ElseIf frmET.IsDisposed Then
                frmET = New JalriTo.EmailTemplateEditor("4")
                frmET.MdiParent = Me
                frmET.WindowState = FormWindowState.Maximized
            End If

            frmET.BringToFront()
            frmET.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.showAdditionalInvoicePages - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ShowSetupLeadForm()
    End Sub

    ''' <summary>
    ''' Same create-once pattern as maintPriceList.
    ''' </summary>
    Private Sub ShowSetupLeadForm()
        Try
            Static FormFrmLeadSetup As frmLeadSetup

            If IsNothing(FormFrmLeadSetup) Then
                FormFrmLeadSetup = New frmLeadSetup
                FormFrmLeadSetup.MdiParent = Me
                FormFrmLeadSetup.WindowState = FormWindowState.Maximized
            ElseIf FormFrmLeadSetup.IsDisposed Then
                FormFrmLeadSetup = New frmLeadSetup
                FormFrmLeadSetup.MdiParent = Me
                FormFrmLeadSetup.WindowState = FormWindowState.Maximized
            End If

            FormFrmLeadSetup.BringToFront()
            FormFrmLeadSetup.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.showAdditionalInvoicePages - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub

    Private Sub BtnModelRemover_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnModelRemover.ItemClick
        Try
            ModelRemover()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.BtnModelRemover_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub ModelRemover()
        Try
            Static FormModelRemover As frmModelRemover
            ' The Static is overwritten on every call, so each click opens another copy of this
            ' screen. The variable only holds the most recent one.
            FormModelRemover = New frmModelRemover
            FormModelRemover.MdiParent = Me
            FormModelRemover.WindowState = FormWindowState.Maximized
            FormModelRemover.BringToFront()
            FormModelRemover.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.ModelRemover - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnPrepBoardSetup_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrepBoardSetup.ItemClick
        Try
            Static formPrepBoardSetup As frmPrepBoardSetup
            ' Each click creates a new form. Several copies can be open at once, and the Static
            ' keeps only the latest.
            formPrepBoardSetup = New frmPrepBoardSetup
            formPrepBoardSetup.MdiParent = Me
            formPrepBoardSetup.WindowState = FormWindowState.Maximized
            formPrepBoardSetup.BringToFront()
            formPrepBoardSetup.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.ModelRemover - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnPrepNominalConfig_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnPrepNominalConfig.ItemClick
        Try
            Static formPrepNominalConfig As frmPrepNominalConfig
            ' Each click creates a new form. Several copies can be open at once, and the Static
            ' keeps only the latest.
            formPrepNominalConfig = New frmPrepNominalConfig
            formPrepNominalConfig.MdiParent = Me
            formPrepNominalConfig.WindowState = FormWindowState.Maximized
            formPrepNominalConfig.BringToFront()
            formPrepNominalConfig.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmVehicleParams.PrepNominalConfig - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
