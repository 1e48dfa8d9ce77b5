' Builds the vehicle and transaction criteria pickers for a marketing campaign and writes the
' chosen values into the dms "Mailshot" data. Each opener creates a child picker form, sets its
' captions and entry types, embeds it in panelSelection so it fills the panel, attaches a handler
' to its Add event and shows it. When the picker raises Add, the matching handler reads the
' picker's values, passes each one to dms.set_data at fixed numeric slots, disposes the picker and
' empties the panel. Every opener clears the panel first, so only one picker sits there at a time.
' Failures in either step are caught and logged through WriteDiagnostics, not re-thrown.
Imports DevExpress.Utils.DragDrop
Imports DevExpress.XtraBars.ToolbarForm
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports DevExpress.XtraScheduler.Drawing
Imports TalvoTia.TalvoTia
Imports DorleVo
Imports DorleVo.DmsNavigatorException
Imports DorleVo.Windows.Forms
Imports EvlaTo
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports DmsObjects.JalriToObjects
Imports DmsObjects.DmsEventObjects
Imports DmsObjects.QualaVelObjects
Imports PrideRel
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Extensions
Imports Navigator.Plugins.Finance
Imports NodaTime
Imports System.Net.NetworkInformation
Imports System.Windows.Markup
Imports System.Xml.Serialization
Imports WinFormHtmlEditor

Imports Stimulsoft.Report

Imports DevExpress.LookAndFeel.DesignService
Imports Navigator.Core.ApiClient.Dms
Imports Navigator.Component.ApiClient.Dms
Imports DmsObjects.DmsSalesObjects
Imports DmsObjects.DmsWorkShopObjects
Imports Navigator.Component.ApiClient.Marketing
Imports System.CodeDom
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Docking2010.Customization
Imports Navigator.Core.DateAndTime
Imports System.Windows
Imports DmsObjects.DmsFinanceObjects
Imports Navigator.Plugins.Finance.Base
Imports Navigator.Plugins.Finance.Forms
Imports Navigator.Packages.Authentication.Jwt
Imports DmsManufacturerInterfaces.DmsNotifyMail
Imports DmsManufacturerInterfaces.DmsViwmail

Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

#Region "Vehicle"
#Region "Warranty End Date"
    ''' <summary>
    ''' Applies the warranty-expiry range from its picker. A non-empty from date goes to slot (17,
    ''' 15, 0) and a non-empty to date goes to (17, 16, 0). A blank box writes nothing, so any value
    ''' already held at that slot stays, and emptying a box does not remove a criterion set earlier.
    ''' </summary>
    Private Sub Vehicle_WarrantyExpiry_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 15, 0, frm.Item(1))
            End If

            ' Get To Date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 16, 0, frm.Item(2))
            End If

            ' Disposal comes after the last read of frm.Item, so any new value read from the
            ' picker must be added above this line.
            frm.Dispose()

            ' Emptying the panel returns the selection area to blank, ready for the next opener to
            ' place its own picker.
            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            ' Only the message is logged. If a set_data call throws, writes made earlier in this
            ' handler remain, and the Dispose and panel clear are skipped, so the picker stays in
            ' the panel.
            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_WarrantyExpiry_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Mileage"
    ''' <summary>
    ''' Opens the mileage picker, the only one here whose first two boxes are set to whole numbers
    ''' only; the third box is set to a date. Vehicle_Mileage_Event handles the returned values.
    ''' </summary>
    Private Sub Vehicle_Mileage()

        Try

            ' A new picker instance is built on every call, and it is configured only by the
            ' Label_n and DataType_n pairs set below.
            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Mileage From"
            frm.DataType_1 = DmsTextBox.DataType.TypeIntegerOnly
            frm.Label_2 = "Mileage To"
            frm.DataType_2 = DmsTextBox.DataType.TypeIntegerOnly
            frm.Label_3 = "Date Mileage Last Updated Since"
            frm.DataType_3 = DmsTextBox.DataType.TypeDate


            'Display form in panel
            frm.TopLevel = False
            ' TopLevel was set to False just above because WinForms throws when a top-level Form
            ' is added to another control's Controls collection. Clearing first takes the previous
            ' picker out before this one goes in.
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            ' Fill docking sizes the picker to the whole panel and keeps it sized as the panel
            ' resizes.
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_Mileage_Event

            ' Show runs only after the Add handler is attached, so the event reaches
            ' Vehicle_Mileage_Event from the first moment the user can act on the picker.
            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Mileage - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Writes the mileage criteria. The from value uses its own slot, while the to value and the
    ''' last-updated date share position 10 with sub-positions 1 and 2. For example, from 10000 and
    ''' to 30000 with the date blank gives (17, 9, 0) = 10000 and (17, 10, 1) = 30000, and nothing
    ''' is written to (17, 10, 2).
    ''' </summary>
    Private Sub Vehicle_Mileage_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Mileage
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 9, 0, frm.Item(1))
            End If

            ' Get To Mileage
            If frm.Item(2) <> "" Then
                ' The to mileage sits at sub-position 1 of position 10, not 0, so it does not
                ' overwrite the last-updated date stored at sub-position 2 of the same position.
                Call dms.set_data("Mailshot", 17, 10, 1, frm.Item(2))
            End If

            ' Get Last Updated Since Date
            If frm.Item(3) <> "" Then
                ' The date is written as the picker's text without conversion here, so any
                ' checking of its form depends on the box's TypeDate setting.
                Call dms.set_data("Mailshot", 17, 10, 2, frm.Item(3))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Mileage_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Service Due Date"
    ''' <summary>
    ''' Opens a two-date picker for the next-service range. Label_3 is not set, unlike the mileage
    ''' and invoice pickers.
    ''' </summary>
    Private Sub Vehicle_ServiceDueDate()

        Try

            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Next Service Due Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Next Service Due Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_ServiceDueDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_ServiceDueDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends the service-due range to (17, 11, 0) and (17, 12, 0). Each bound is written on its
    ''' own, so a from date given alone leaves any earlier to date in place.
    ''' </summary>
    Private Sub Vehicle_ServiceDueDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 11, 0, frm.Item(1))
            End If

            ' Get To Date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 12, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_ServiceDueDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region


#Region "Vehicle Type"

    ''' <summary>
    ''' Opens the vehicle type picker, which is a different form class. Its Add event passes that
    ''' class, so the handler's parameter must be frmNewMarketingBuildVehicleTypeForm.
    ''' </summary>
    Private Sub Vehicle_VehicleType()
        Try
            Dim frm As New frmNewMarketingBuildVehicleTypeForm

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.add, AddressOf Vehicle_VehicleType_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleType - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stores the vehicle type selection returned in frm.txt.
    ''' </summary>
    Private Sub Vehicle_VehicleType_Event(frm As frmNewMarketingBuildVehicleTypeForm)

        Try

            ' Unlike the date handlers, this write has no empty check, so an empty txt still
            ' overwrites slot (17, 36, -1).
            Call dms.set_data("MailShot", 17, 36, -1, frm.txt)

            frm.Dispose()

            Me.panelSelection.Controls.Clear()


        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleType_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Vehicle New Used"

    ''' <summary>
    ''' Opens the new/used picker. Its Add event hands back frmNewMarketingBuildVehicleNewUsed,
    ''' which the handler below expects.
    ''' </summary>
    Private Sub Vehicle_NewUsed()
        Try
            Dim frm As New frmNewMarketingBuildVehicleNewUsed

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.add, AddressOf Vehicle_VehicleNewUsed_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_NewUsed - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stores the new/used choice from frm.txt.
    ''' </summary>
    Private Sub Vehicle_VehicleNewUsed_Event(frm As frmNewMarketingBuildVehicleNewUsed)

        Try

            ' The first number here is 26, not the 17 used by most handlers, and the value is
            ' written even when empty.
            Call dms.set_data("MailShot", 26, 1, 0, frm.txt)

            frm.Dispose()

            Me.panelSelection.Controls.Clear()


        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleNewUsed_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "MOT Due Date"
    ''' <summary>
    ''' Opens a two-date picker for the next-MOT range, handled by Vehicle_MotDueDate_Event.
    ''' </summary>
    Private Sub Vehicle_MOTDueDate()

        Try

            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Next MOT Due Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Next MOT Due Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_MotDueDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_MOTDueDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends the MOT range to (17, 13, 0) and (17, 14, 0). A blank box keeps whatever that slot
    ''' already held.
    ''' </summary>
    Private Sub Vehicle_MotDueDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 13, 0, frm.Item(1))
            End If

            ' Get To Date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 14, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_MotDueDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "PMI Due Date"
    '' PMI Due Date.
    Private Sub Vehicle_PMIDueDate()

        Try

            ' Uses the same two-date pattern as the other due-date pickers, with PMI captions.
            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Next PMI Due Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Next PMI Due Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_PmiDueDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_PmiDueDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends the PMI range to (17, 21, 0) and (17, 22, 0), skipping any blank bound.
    ''' </summary>
    Private Sub Vehicle_PmiDueDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 21, 0, frm.Item(1))
            End If

            ' Get To Date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 22, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_PmiDueDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "VOSA Due Date"
    '' VOSA Due Date.
    Private Sub Vehicle_VOSADueDate()

        Try

            ' Uses the same two-date pattern, with VOSA captions, returning through
            ' Vehicle_VosaDueDate_Event.
            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Next VOSA Due Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Next VOSA Due Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_VosaDueDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VosaDueDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends the VOSA range to (17, 23, 0) and (17, 24, 0), skipping any blank bound.
    ''' </summary>
    Private Sub Vehicle_VosaDueDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 23, 0, frm.Item(1))
            End If

            ' Get To Date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 24, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VosaDueDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Last Workshop Job Date"
    ''' <summary>
    ''' Opens a two-date picker for the last workshop job range.
    ''' </summary>
    Private Sub Vehicle_LastWorkshopJob()


        Try

            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Last Workshop Job Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Last Workshop Job Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Vehicle_LastWorkshopJob_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_LastWorkshopJob - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Writes to (17, 17, 0) and (17, 18, 0), the same slots that
    ''' Transactions_WorkshopInvoiceDate_Event uses. Whichever of the two handlers runs later
    ''' decides the values held there.
    ''' </summary>
    Private Sub Vehicle_LastWorkshopJob_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 17, 0, frm.Item(1))
            End If

            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 18, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_LastWorkshopJob_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region
#End Region

#Region "Transactions"
    ''' <summary>
    ''' Opens a two-date picker for the creation date range, handled by
    ''' Transactions_DateOfCreation_Event.
    ''' </summary>
    Private Sub Transactions_DateOfCreation()
        Try

            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Created Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Created Due Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Transactions_DateOfCreation_Event

            frm.Show()

        Catch ex As Exception
            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_DateOfCreation - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Writes the creation range under first number 24 at positions 1 and 2. Other transaction and
    ''' vehicle dates use 17.
    ''' </summary>
    Private Sub Transactions_DateOfCreation_Event(frm As frmNewMarketingBuildInputDataForm)
        Try

            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 24, 1, 0, frm.Item(1))
            End If

            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 24, 2, 0, frm.Item(2))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception
            Call WriteDiagnostics("JalriTo.frmNewMarketingBuildCampaign.Transactions_DateOfCreation_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#Region "Parts Invoice Date"
    ' Parts Invoice Date.
    Private Sub Transactions_PartsInvoiceDate()

        ' Builds a three-box picker: a from/to invoice range plus an alternative "no invoice
        ' since" date in the third box.
        Try

            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Parts Invoice Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Parts Invoice Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate
            frm.Label_3 = "or No Parts Invoice since"
            frm.DataType_3 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Transactions_PartsInvoiceDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_PartsInvoiceDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stores the parts invoice range at (17, 19, 0) and (17, 20, 0), or the since date at (17, 30,
    ''' 0) when the third box is filled.
    ''' </summary>
    Private Sub Transactions_PartsInvoiceDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Invoice date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 19, 0, frm.Item(1))
            End If

            ' Get To Invoice date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 20, 0, frm.Item(2))
            End If

            ' Get Since Invoice date
            If frm.Item(3) <> "" Then
                ' These resets run after the range writes above, so a filled since box wins over
                ' any range given with it. For example, from A, to B and since C end as (17, 19,
                ' 0) = 0, (17, 20, 0) = "" and (17, 30, 0) = C. The from slot is reset to the
                ' number 0, while the to slot gets an empty string.
                Call dms.set_data("Mailshot", 17, 19, 0, 0)
                Call dms.set_data("Mailshot", 17, 20, 0, "")

                Call dms.set_data("Mailshot", 17, 30, 0, frm.Item(3))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_PartsInvoiceDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Workshop Invoice Date"
    ' Workshop Invoice Date.
    Private Sub Transactions_WorkshopInvoiceDate()

        Try

            ' Uses the same three-box layout as the parts invoice picker, with workshop captions.
            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Workshop Invoice Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Workshop Invoice Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate
            frm.Label_3 = "or No Workshop Invoice since"
            frm.DataType_3 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Transactions_WorkshopInvoiceDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_WorkshopInvoiceDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stores the workshop invoice range at (17, 17, 0) and (17, 18, 0), or the since date at (17,
    ''' 29, 0). The range slots are the ones Vehicle_LastWorkshopJob_Event also writes.
    ''' </summary>
    Private Sub Transactions_WorkshopInvoiceDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try

            ' Get From Invoice date
            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 17, 0, frm.Item(1))
            End If

            ' Get To Invoice date
            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 18, 0, frm.Item(2))
            End If

            ' Get Since Invoice date
            If frm.Item(3) <> "" Then
                ' Because these resets follow the range writes, a filled since box zeroes the from
                ' slot and blanks the to slot. This also replaces any values left there by the
                ' last workshop job picker.
                Call dms.set_data("Mailshot", 17, 17, 0, 0)
                Call dms.set_data("Mailshot", 17, 18, 0, "")

                Call dms.set_data("Mailshot", 17, 29, 0, frm.Item(3))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_WorkshopInvoiceDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region

#Region "Last Sales Order Date"
    ' Last Sales Order Date.
    Private Sub Transactions_LastSalesOrderDate()

        Try

            ' Uses the three-box layout again: a sales order date range plus an alternative "no
            ' sales order since" date.
            Dim frm As New frmNewMarketingBuildInputDataForm

            'labels
            frm.Label_1 = "Sales Order Date From"
            frm.DataType_1 = DmsTextBox.DataType.TypeDate
            frm.Label_2 = "Sales Order Date To"
            frm.DataType_2 = DmsTextBox.DataType.TypeDate
            frm.Label_3 = "or No Sales Order since"
            frm.DataType_3 = DmsTextBox.DataType.TypeDate

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Transactions_LastSalesOrderDate_Event

            frm.Show()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderDate - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Keeps every sales order date under position 34 and tells them apart by the fourth argument:
    ''' 1 for from, 2 for to and 3 for since.
    ''' </summary>
    Private Sub Transactions_LastSalesOrderDate_Event(frm As frmNewMarketingBuildInputDataForm)

        Try


            If frm.Item(1) <> "" Then
                Call dms.set_data("Mailshot", 17, 34, 1, frm.Item(1))
            End If

            If frm.Item(2) <> "" Then
                Call dms.set_data("Mailshot", 17, 34, 2, frm.Item(2))
            End If

            If frm.Item(3) <> "" Then
                ' The since path blanks sub-position 0 and then writes sub-position 3;
                ' sub-positions 1 and 2 keep whatever was written above. With all three boxes
                ' filled, the result is (17, 34, 1) = from, (17, 34, 2) = to, (17, 34, 0) = "" and
                ' (17, 34, 3) = since.
                Call dms.set_data("Mailshot", 17, 34, 0, "")
                Call dms.set_data("Mailshot", 17, 34, 3, frm.Item(3))
            End If

            frm.Dispose()

            Me.panelSelection.Controls.Clear()

        Catch ex As Exception

            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderDate_Event - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Opens a lookup picker, not a free-entry one. The user chooses the last sales order type from
    ''' a list, not by typing.
    ''' </summary>
    Private Sub Transactions_LastSalesOrderType()

        Try

            Dim frm As New frmNewMarketingBuildLookupForm

            'labels
            frm.Label_1 = "Last Sales Order Type"

            ' The file and item names select the list the lookup form offers, and they are passed
            ' as literal strings.
            frm.LookupFileName = "TEXT"
            frm.LookupItemName = "NEWUSED"

            'Display form in panel
            frm.TopLevel = False
            Me.panelSelection.Controls.Clear()
            Me.panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            ' Get Return Values
            AddHandler frm.Add, AddressOf Transactions_LastSalesOrderType_Event

            ' As in the other openers, Show follows the AddHandler, so the lookup's Add event is
            ' wired before the user can choose.
            frm.Show()

        Catch ex As Exception

            ' Only failures while building or showing the lookup are caught here; failures in its
            ' Add handler are logged by that handler.
            Call WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderType - Error: " & ex.Message, Nothing)

        End Try
    End Sub
#End Region
#End Region
End Class
